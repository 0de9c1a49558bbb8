' Event handlers for the ANA form, each routing a menu, button, grid or paint event through helper
' calls on ElleFen. Most handlers test a condition first, then either show a message through
' ElleFen.PartitionTable.SplitMenu or open another form from My.Forms through
' ElleFen.ActivityTable.SplitMenu or ElleFen.StoreEventArgsPartitionSettings.SplitMenu. Before
' opening the next form, NavigateConfig, CloneActivator and UnregisterBookmark write shared fields
' on ElleFen.SymbolService or ElleFen.PartitionType, so those writes must stay ahead of the open
' call. Form-level fields dmh, dmi, dlx, dlv and dmj carry state between handlers; DisableSolution
' writes dmi, and both GIDERLER_HAREKET_EKLE handlers copy it.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports FirebirdSql.Data.FirebirdClient
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Data
Namespace TorvoRio
Partial Public Class ANA
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens CEK_SENET_HAREKET_EKLE for the value held in dmh, but only after a chain of lookups
    ''' and checks. Each rejection ends in Exit Sub, some silently and some after a message box, so
    ''' the form is filled and shown only when every check passes.
    ''' </summary>
    Private Sub NavigateConfig(e As Object, m As EventArgs)
        ' Two values of dmh end the handler before any lookup runs. VB's Or evaluates both
        ' comparisons; use OrElse if either side ever gains side effects.
        If dmh = ElleFen.IconSet.SplitMenu(356240) Or dmh = ElleFen.IconSet.SplitMenu(356244) Then
            Exit Sub
        End If
        Dim td As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The lookup key is built from three pieces with dmh in the middle, passed through
        ' DeviceResolver.
        td = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(529762), ElleFen.DeviceResolver.SplitMenu(dmh), ElleFen.NodeService.SplitMenu(2067)))
        ElleFen.SymbolService.bzd = dmh
        Dim tdx As DataSet = ElleFen.SymbolScope.SplitMenu()
        tdx = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(220890), ElleFen.DeviceResolver.SplitMenu(ElleFen.SymbolService.bzd), ElleFen.NodeService.SplitMenu(220386)))
        Dim rm As DataRowCollection = ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tdx), ElleFen.IconSet.SplitMenu(356248)))
        Dim ci1, ci2 As Int64
        ' ci1 is read out of tdx by a fixed chain of accessors and conversions. Only ci2, derived
        ' from it below, drives the branching.
        ci1 = ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(tdx), ElleFen.IconSet.SplitMenu(356252))), ElleFen.IconSet.SplitMenu(356256)), ElleFen.NodeService.SplitMenu(61000))))

        ' The Select Case branches on this difference, not on ci1 itself. For example, if ci1
        ' exceeds the subtracted amount by 12, the Case 12 branch shows its message and the
        ' handler stops.
        ci2 = ci1 - ElleFen.IconSet.SplitMenu(356260)


        ' VB cases never fall into each other. The empty cases 0, 2, 18 and 19, and any value not
        ' listed, skip the whole block and continue to the checks below. Every other listed value
        ' shows a message and exits.
        Select Case ci2
            Case 00
            ' The message branches differ only in their two text arguments. All of them pass the
            ' same third argument and end the handler.
            Case 04, 08
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481737), ElleFen.IconSet.SplitMenu(356268), ElleFen.FormCollectionPartitionSettings.nextVersion)

                Exit Sub
            Case 12
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481828), ElleFen.IconSet.SplitMenu(356272), ElleFen.FormCollectionPartitionSettings.nextVersion)

                Exit Sub
            Case 14
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481901), ElleFen.IconSet.SplitMenu(356276), ElleFen.FormCollectionPartitionSettings.nextVersion)

                Exit Sub
            Case 18
            Case 01, 05, 09, 15
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481984), ElleFen.IconSet.SplitMenu(356280), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 02
            Case 06, 10
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(482035), ElleFen.IconSet.SplitMenu(356284), ElleFen.FormCollectionPartitionSettings.nextVersion)

                Exit Sub

            Case 13
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(482130), ElleFen.IconSet.SplitMenu(356288), ElleFen.FormCollectionPartitionSettings.nextVersion)

                Exit Sub
            Case 16
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(482207), ElleFen.IconSet.SplitMenu(356292), ElleFen.FormCollectionPartitionSettings.nextVersion)

                Exit Sub
            Case 19
            Case 03, 07, 11, 17
                Dim dfs As New MsgBoxResult
                dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(482294), ElleFen.IconSet.SplitMenu(356296), ElleFen.FormCollectionPartitionSettings.nextVersion)

                Exit Sub
        End Select
        rm = ElleFen.OptionsSerializerPartitionSettings.nextVersion
        td = ElleFen.SymbolScope.SplitMenu()
        td = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(481434), ElleFen.DeviceResolver.SplitMenu(ElleFen.SymbolService.bzd), ElleFen.NodeService.SplitMenu(2067)))
        If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356300))), ElleFen.IconSet.SplitMenu(356304)), ElleFen.NodeService.SplitMenu(223240))), ElleFen.NodeService.SplitMenu(8740), CBool(ElleFen.IconSet.SplitMenu(356308))) = ElleFen.IconSet.SplitMenu(356312) Then
            If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356316))), ElleFen.IconSet.SplitMenu(356320)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(60229), CBool(ElleFen.IconSet.SplitMenu(356324))) = ElleFen.IconSet.SplitMenu(356328) Then
                ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356332)
            Else
                ' When the branch's second test fails, a third test decides between leaving
                ' silently and leaving after a message.
                If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356336))), ElleFen.IconSet.SplitMenu(356340)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(59816), CBool(ElleFen.IconSet.SplitMenu(356344))) = ElleFen.IconSet.SplitMenu(356348) Then
                    Exit Sub
                End If
                Dim eii As New MsgBoxResult
                eii = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(236452), ElleFen.IconSet.SplitMenu(356352), ElleFen.NodeService.SplitMenu(236598))
                Exit Sub

            End If
        Else
            ' When this check fails, the method exits without assigning bzb, so the two
            ' comparisons further down never act on a value held from before.
            If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356356))), ElleFen.IconSet.SplitMenu(356360)), ElleFen.NodeService.SplitMenu(223240))), ElleFen.NodeService.SplitMenu(68824), CBool(ElleFen.IconSet.SplitMenu(356364))) = ElleFen.IconSet.SplitMenu(356368) Then
                If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356372))), ElleFen.IconSet.SplitMenu(356376)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(60250), CBool(ElleFen.IconSet.SplitMenu(356380))) = ElleFen.IconSet.SplitMenu(356384) Then
                    ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356388)
                Else
                    If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356392))), ElleFen.IconSet.SplitMenu(356396)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(60148), CBool(ElleFen.IconSet.SplitMenu(356400))) = ElleFen.IconSet.SplitMenu(356404) Then
                        Exit Sub
                    End If
                    Dim egh As New MsgBoxResult
                    egh = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(236452), ElleFen.IconSet.SplitMenu(356408), ElleFen.NodeService.SplitMenu(236598))
                    Exit Sub

                End If

            Else
                ' Neither outer test matched, so the handler ends without a message and without
                ' touching bzb.
                Exit Sub
            End If
        End If

        Dim Formm As CEK_SENET_HAREKET_EKLE = My.Forms.CEK_SENET_HAREKET_EKLE
        ElleFen.PartitionScope.SplitMenu(ElleFen.ToolboxType.SplitMenu(Formm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356412))), ElleFen.IconSet.SplitMenu(356416)), ElleFen.NodeService.SplitMenu(90632))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.StreamManager.SplitMenu(Formm), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356420))), ElleFen.IconSet.SplitMenu(356424)), ElleFen.NodeService.SplitMenu(71659))), ElleFen.IconSet.SplitMenu(356428)))
        ElleFen.PartitionScope.SplitMenu(ElleFen.BuilderQueue.SplitMenu(Formm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356432))), ElleFen.IconSet.SplitMenu(356436)), ElleFen.NodeService.SplitMenu(71700))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorLoader.SplitMenu(Formm), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(td), ElleFen.IconSet.SplitMenu(356440))), ElleFen.IconSet.SplitMenu(356444)), ElleFen.NodeService.SplitMenu(90877))))

        ' This value is built from a property read back off My.Forms.CEK_SENET_HAREKET_EKLE, the
        ' same instance as Formm, then reshaped with four constant arguments.
        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorLoader.SplitMenu(Formm), ElleFen.DiskResolver.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.ActivatorLoader.SplitMenu(My.Forms.CEK_SENET_HAREKET_EKLE)), ElleFen.IconSet.SplitMenu(356448), ElleFen.IconSet.SplitMenu(356452), ElleFen.IconSet.SplitMenu(356456), ElleFen.IconSet.SplitMenu(356460)))
        ' The two comparisons on bzb choose which IslemAdiGetir result is applied to the form. If
        ' bzb matches neither, that step is skipped and the form opens without it.
        If ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356464) Then
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.SolutionCollection.SplitMenu(Formm), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(356468)))

        End If

        If ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356472) Then
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.SolutionCollection.SplitMenu(Formm), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(356476)))
        End If
        Formm = ElleFen.GroupServicePartitionSettings.nextVersion
        ElleFen.SymbolService.bze = ElleFen.IconSet.SplitMenu(356480)

        ElleFen.SymbolService.bzf = ElleFen.IconSet.SplitMenu(356484)
        ElleFen.SymbolService.bzd = dmh


        Dim xgt As DialogResult

        xgt = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_HAREKET_EKLE)

    End Sub

    ''' <summary>
    ''' Calls PaneManagerPartitionSettings with dlx, then uses a flag from SelectionLoader.dof to
    ''' choose between a message and opening RAPORLAR_ANA.
    ''' </summary>
    Private Sub UncheckImage(e As Object, m As EventArgs)
        ElleFen.PaneManagerPartitionSettings.SplitMenu(dlx)
        ' The inner If turns the Boolean into 1 or 0 so it can be compared with the numeric
        ' constant.
        If If(ElleFen.ActivitySettingsPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(356488) Then
            Dim dfs As New MsgBoxResult
            dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(529557), ElleFen.IconSet.SplitMenu(356492), ElleFen.FormCollectionPartitionSettings.nextVersion)

        Else
            Dim im As DialogResult
            im = ElleFen.ActivityTable.SplitMenu(My.Forms.RAPORLAR_ANA)
        End If
    End Sub
    ''' <summary>
    ''' Compares a value read from the PaneStream control with two constants. A match on the first
    ''' sets it and applies IconHelper. A match on the second first resets each of three other
    ''' controls that holds its own constant, then sets PaneStream and applies
    ''' PackageSetPartitionSettings. Any other value leaves everything unchanged.
    ''' </summary>
    Private Sub ListPage(e As Object, m As EventArgs)

        If ElleFen.DriveHelper.SplitMenu(ElleFen.PaneStream.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(356496) Then
            ElleFen.ProcessTree.SplitMenu(ElleFen.PaneStream.SplitMenu(Me), ElleFen.IconSet.SplitMenu(356500))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConditionEditor.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
        ElseIf ElleFen.DriveHelper.SplitMenu(ElleFen.PaneStream.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(356504) Then
            ' Each of these three checks runs independently, so any combination of the three
            ' controls can be reset in one call.
            If ElleFen.DriveHelper.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(356508) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.OutlineFactory.SplitMenu(Me), ElleFen.IconSet.SplitMenu(356512))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConnectionSerializer.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(356516) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.GroupLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(356520))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.TreeNodeQueue.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            If ElleFen.DriveHelper.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(356524) Then
                ElleFen.ProcessTree.SplitMenu(ElleFen.StreamSerializer.SplitMenu(Me), ElleFen.IconSet.SplitMenu(356528))
                ElleFen.DeploymentConverter.SplitMenu(ElleFen.PaneInfo.SplitMenu(Me), ElleFen.IconHelper.SplitMenu())
            End If
            ElleFen.ProcessTree.SplitMenu(ElleFen.PaneStream.SplitMenu(Me), ElleFen.IconSet.SplitMenu(356532))
            ElleFen.DeploymentConverter.SplitMenu(ElleFen.ConditionEditor.SplitMenu(Me), ElleFen.PackageSetPartitionSettings.SplitMenu())
        Else

        End If

    End Sub

    ''' <summary>
    ''' Opens GIDERLER_HAREKET_EKLE unless the flag from SelectionLoader.dof matches, in which case
    ''' only a message is shown. UnregisterBookmark runs the same steps with a different set of
    ''' constants.
    ''' </summary>
    Private Sub CloneActivator(e As Object, m As EventArgs)
        If If(ElleFen.PackageQueueConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(356536) Then
            Dim dfs As New MsgBoxResult
            dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(347133), ElleFen.IconSet.SplitMenu(356540), ElleFen.FormCollectionPartitionSettings.nextVersion)

        Else
            Dim im As GIDERLER_HAREKET_EKLE
            im = My.Forms.GIDERLER_HAREKET_EKLE
            ' The operation name is set on the form before it opens.
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.PackageTable.SplitMenu(im), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(356544)))
            ElleFen.PartitionType.cal = ElleFen.IconSet.SplitMenu(356548)
            ElleFen.PartitionType.cap = ElleFen.IconSet.SplitMenu(356552)
            ElleFen.PartitionType.nextVersion = dmi
            ElleFen.PartitionType.cak = ElleFen.IconSet.SplitMenu(356556)
            im = ElleFen.SolutionTreePartitionSettings.nextVersion
            Dim xgt As DialogResult
            xgt = ElleFen.ActivityTable.SplitMenu(My.Forms.GIDERLER_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Same flow as CloneActivator: flag check, message or field setup, then open
    ''' GIDERLER_HAREKET_EKLE. Only the constants differ, so changes to one handler usually belong
    ''' in both.
    ''' </summary>
    Private Sub UnregisterBookmark(e As Object, m As EventArgs)
        If If(ElleFen.PackageQueueConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(356560) Then
            Dim dfs As New MsgBoxResult
            dfs = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(347133), ElleFen.IconSet.SplitMenu(356564), ElleFen.FormCollectionPartitionSettings.nextVersion)

        Else
            Dim im As GIDERLER_HAREKET_EKLE
            im = My.Forms.GIDERLER_HAREKET_EKLE
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.PackageTable.SplitMenu(im), ElleFen.SelectionLoader.IslemAdiGetir(ElleFen.IconSet.SplitMenu(356568)))
            ElleFen.PartitionType.cal = ElleFen.IconSet.SplitMenu(356572)
            ElleFen.PartitionType.cap = ElleFen.IconSet.SplitMenu(356576)
            ' dmi is whatever DisableSolution last stored, or its reset constant if that handler's
            ' checks failed.
            ElleFen.PartitionType.nextVersion = dmi
            ElleFen.PartitionType.cak = ElleFen.IconSet.SplitMenu(356580)
            im = ElleFen.SolutionTreePartitionSettings.nextVersion
            Dim xgt As DialogResult
            xgt = ElleFen.ActivityTable.SplitMenu(My.Forms.GIDERLER_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Mouse handler for a grid cell. It shows a context menu at the click point and records a
    ''' value from the grid's current row in dmi.
    ''' </summary>
    Private Sub DisableSolution(e As Object, m As DataGridViewCellMouseEventArgs)
        ' dmi is reset first, so a click that fails either check below leaves dmi at this constant
        ' rather than at an earlier row's value.
        dmi = ElleFen.IconSet.SplitMenu(356584)
        If ElleFen.AspectConditionTable.SplitMenu(m) = ElleFen.IconSet.SplitMenu(356588) Then

            ' Two tests must pass: one on the event args, then a comparison between a value from m
            ' and a value from the grid.
            If If(ElleFen.ActivityDictionaryPartitionSettings.SplitMenu(m) = ElleFen.PcitureType.SplitMenu(ElleFen.DeploymentConverterPartitionSettings.SplitMenu(Me)), 1, 0) = ElleFen.IconSet.SplitMenu(356592) Then
                Dim rowMenu As ContextMenuStrip = ElleFen.ClientHelperPartitionSettings.SplitMenu(Me)
                Dim grid As System.Windows.Forms.DataGridView = ElleFen.DeploymentConverterPartitionSettings.SplitMenu(Me)
                ' The display rectangle is requested for the cell identified by two values taken
                ' from m.
                Dim cellDisplayRectangle As Rectangle = ElleFen.ComponentDesignerPartitionSettings.SplitMenu(ElleFen.DeploymentConverterPartitionSettings.SplitMenu(Me), ElleFen.ContextTreePartitionSettings.SplitMenu(m), ElleFen.ActivityDictionaryPartitionSettings.SplitMenu(m), CBool(ElleFen.IconSet.SplitMenu(356596)))
                ' The menu position is the cell rectangle's corner offset by a location taken from
                ' m, which places it where the mouse was clicked.
                ElleFen.ActionResolverConditionTable.SplitMenu(rowMenu, grid, ElleFen.SymbolEditorPartitionSettings.SplitMenu(ElleFen.VectorSettingsPartitionSettings.SplitMenu(cellDisplayRectangle), ElleFen.NodeInvokerPartitionSettings.SplitMenu(ElleFen.ImageServiceToolboxLayout.SplitMenu(m))))
                ' Reads a cell from a row of the grid and converts it, so the expense-form
                ' handlers can pass it on through PartitionType.nextVersion.
                dmi = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.DeploymentConverterPartitionSettings.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(356600))))
            End If
        End If


    End Sub

    ''' <summary>
    ''' Sets a Boolean state on one control of the form; ConnectFile ends with the same call.
    ''' </summary>
    Private Sub GenerateReference(e As Object, m As EventArgs)
        ElleFen.DeploymentHelper.SplitMenu(ElleFen.ConditionProviderPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356604)))
    End Sub

    ''' <summary>
    ''' Runs up to four independent checks on dlx. Each passing check updates the same control and
    ''' adds its step to count, and the total decides whether a second control changes.
    ''' </summary>
    Private Sub ConnectFile(e As Object, m As EventArgs)
        Dim count As Integer = ElleFen.IconSet.SplitMenu(356608)
        If ElleFen.OptionsTypePartitionSettings.SplitMenu(dlx) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.MenuItemSerializerPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356612)))
            count += ElleFen.IconSet.SplitMenu(356616)
        End If
        If ElleFen.DirectoryDesignerPartitionSettings.SplitMenu(dlx) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.MenuItemSerializerPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356620)))
            count += ElleFen.IconSet.SplitMenu(356624)
        End If
        If ElleFen.ComponentSerializerPartitionSettings.SplitMenu(dlx) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.MenuItemSerializerPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356628)))
            count += ElleFen.IconSet.SplitMenu(356632)
        End If
        If ElleFen.TextFileListPartitionSettings.SplitMenu(dlx) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.MenuItemSerializerPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356636)))
            count += ElleFen.IconSet.SplitMenu(356640)
        End If
        If count = ElleFen.IconSet.SplitMenu(356644) Then
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.IconHelperPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356648)))
        End If
        If ElleFen.DeviceProviderPartitionSettings.SplitMenu(dlx) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.MenuItemSerializerPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356652)))
        End If
        ' Runs on every path, after all the checks above.
        ElleFen.DeploymentHelper.SplitMenu(ElleFen.ConditionProviderPartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356656)))

    End Sub

    Private Sub CleanStream(e As Object, m As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens DESTEK_TALEP; the dialog result is not examined.
    ''' </summary>
    Private Sub SelectRegistry(e As Object, m As EventArgs)
        Dim im As DialogResult
        im = ElleFen.ActivityTable.SplitMenu(My.Forms.DESTEK_TALEP)
    End Sub
    ''' <summary>
    ''' dmj is compared with a fixed value at the top. Once it matches, the handler only updates a
    ''' control and returns; until then it may run BuildActivator and advance dmj.
    ''' </summary>
    Private Sub DisableToolbox(e As Object, m As EventArgs)
        ' Stops here once dmj equals the constant, before BuildActivator or the random step can
        ' run.
        If dmj = ElleFen.IconSet.SplitMenu(356660) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.ActivatorQueuePartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356664)))
            Exit Sub
        End If
        If ElleFen.BuilderScope.SplitMenu(ElleFen.ToolboxSite.SplitMenu(ElleFen.ComponentDictionary.SplitMenu)) Then
            If If(ElleFen.ResourceEditorPartitionSettings.SplitMenu(dlv, ElleFen.SelectionLoader.uriCollection), 1, 0) = ElleFen.IconSet.SplitMenu(356668) Then
                ' Calls the other handler directly with EventArgs.Empty, so its work finishes
                ' before dlv is read below.
                BuildActivator(Me, EventArgs.Empty)
            End If
        End If


        ' Only when dlv gives the expected value does the random branch run and dmj advance.
        ' Otherwise the control is updated and the handler returns with dmj unchanged.
        If ElleFen.ConnectionStreamPartitionSettings.SplitMenu(dlv) = ElleFen.IconSet.SplitMenu(356672) Then
            Dim rnd As Random = ElleFen.StoreScope.SplitMenu()

            ' The value applied to the control is drawn from rnd between two constant bounds.
            ElleFen.AddinConverterToolboxLayout.SplitMenu(ElleFen.ActivatorQueuePartitionSettings.SplitMenu(Me), ElleFen.StubProvider.SplitMenu(rnd, ElleFen.IconSet.SplitMenu(356676), ElleFen.IconSet.SplitMenu(356680)))
            dmj += ElleFen.IconSet.SplitMenu(356684)
        Else
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.ActivatorQueuePartitionSettings.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356688)))
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Passes one control of the form to a single helper call.
    ''' </summary>
    Private Sub OrderDirectory(e As Object, m As EventArgs)
        ElleFen.AssemblySettings.SplitMenu(ElleFen.ServerScopePartitionSettings.SplitMenu(Me))

    End Sub

    Private Sub ANA_Paint(e As Object, m As System.Windows.Forms.PaintEventArgs)
    End Sub

    ''' <summary>
    ''' If the condition from ComponentDictionary matches the constant, only the VectorManager
    ''' control is updated and the handler stops. Otherwise dox and doy are processed before that
    ''' control is changed.
    ''' </summary>
    Private Sub UncheckNode(e As Object, m As EventArgs)
        If If(ElleFen.BuilderScope.SplitMenu(ElleFen.ToolboxSite.SplitMenu(ElleFen.ComponentDictionary.SplitMenu)), 1, 0) = ElleFen.IconSet.SplitMenu(356692) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.VectorManager.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356696)))
            Exit Sub
        End If
        ElleFen.EditorListToolboxLayout.SplitMenu(ElleFen.SelectionLoader.dox)

        ElleFen.ActionInfoToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doy)
        ElleFen.BookmarkTree.SplitMenu(ElleFen.VectorManager.SplitMenu(Me))
        ElleFen.DeploymentHelper.SplitMenu(ElleFen.VectorManager.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356700)))

    End Sub

    ''' <summary>
    ''' Unlike UncheckNode, there is no early exit here: the first check only adjusts the control,
    ''' and the handler still processes dox and opens FORM_DUYURU.
    ''' </summary>
    Private Sub EnableFile(e As Object, m As EventArgs)
        If If(ElleFen.BuilderScope.SplitMenu(ElleFen.ToolboxSite.SplitMenu(ElleFen.ComponentDictionary.SplitMenu)), 1, 0) = ElleFen.IconSet.SplitMenu(356704) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.VectorManager.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356708)))
        End If
        ElleFen.EditorListToolboxLayout.SplitMenu(ElleFen.SelectionLoader.dox)
        Dim im As DialogResult
        ' Passes this form along with FORM_DUYURU to the helper that shows it.
        im = ElleFen.StoreEventArgsPartitionSettings.SplitMenu(My.Forms.FORM_DUYURU, Me)

    End Sub

    ''' <summary>
    ''' Same first check as EnableFile, but processes doy instead of dox and opens FORM_MESAJ.
    ''' </summary>
    Private Sub NavigatePage(e As Object, m As EventArgs)

        If If(ElleFen.BuilderScope.SplitMenu(ElleFen.ToolboxSite.SplitMenu(ElleFen.ComponentDictionary.SplitMenu)), 1, 0) = ElleFen.IconSet.SplitMenu(356712) Then
            ElleFen.DeploymentHelper.SplitMenu(ElleFen.VectorManager.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(356716)))
        End If
        ElleFen.ActionInfoToolboxLayout.SplitMenu(ElleFen.SelectionLoader.doy)
        Dim im As DialogResult
        im = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_MESAJ)

    End Sub

End Class
End Namespace
