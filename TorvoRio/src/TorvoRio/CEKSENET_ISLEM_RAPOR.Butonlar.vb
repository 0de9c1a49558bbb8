' Handles the events of the CEKSENET_ISLEM_RAPOR form: it reads filter controls into a query and
' lists the resulting DataSet, resets those filters, opens selection forms, prints, and runs an
' action on the record picked in the control returned by MethodEditorProjectScope. Most of the
' work goes through shared ElleFen helpers. The form's own state is arn (the DataSet that
' DisposeOptions prints), aro, and arp, the Cls_CekSenet object that ResolveMenu and ShowDialog
' use both to get the record number rsm and to carry out the change. Several handlers hand values
' to other forms through static fields that are set just before the form is shown. SplitMemory
' writes to the same controls that ClearContext reads, so running it first sends the reset values
' to the query.
Namespace TorvoRio
Partial Public Class CEKSENET_ISLEM_RAPOR
    Inherits Form

    Private nextVersion As System.ComponentModel.IContainer

#Region "CLASSES"

    ''' <summary>
    ''' DisposeOptions prints this DataSet as is. That handler stops early when arn is the very
    ''' object held in ElleFen.LineAttributePartitionSettings.nextVersion, or when a number taken
    ''' from it equals a configured constant.
    ''' </summary>
    Private arn As DataSet
    ''' <summary>
    ''' Created with the form. DisposeOptions passes it to ElleFen.DirectoryStack together with four
    ''' control values to produce four of the strings it prints.
    ''' </summary>
    Private aro As New Class1

    ''' <summary>
    ''' ResolveMenu and ShowDialog pass this object to QueueLayout to turn the selected value into
    ''' the Long record number rsm. ShowDialog also gates on TemplateStack(arp, rsm) and then calls
    ''' one of arp's four methods to perform the chosen action.
    ''' </summary>
    Private arp As Cls_CekSenet

#End Region

    ''' <summary>
    ''' Collects two date strings and three text filters, locks the form, runs the query and hands
    ''' the result to LISTELE, then calls FormKilitle again. Every value starts from the shared
    ''' default ProjectTypePartitionSettings.nextVersion and is replaced only when its own check
    ''' passes.
    ''' </summary>
    Private Sub ClearContext(ByVal e As Object, ByVal m As System.EventArgs)

        Dim ell As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        Dim FIRMA As String = ElleFen.ProjectTypePartitionSettings.nextVersion
        Dim eyl, bkt, ahr As String
        Dim rl As DataSet

        ' Both dates are taken from the two date controls only when this check on the AddinLoader
        ' control is True. Otherwise the query receives the default value for both.
        If ElleFen.PcitureContext.SplitMenu(ElleFen.AddinLoaderProjectScope.SplitMenu(Me)) Then
            ' erl is reused. It first holds the value of one date control, then of the other, and
            ' each value is converted the same way through FileManager and DriveEditor into ell
            ' and FIRMA.
            Dim erl As Date = ElleFen.PageStack.SplitMenu(ElleFen.XmlFileDictionaryProjectScope.SplitMenu(Me))
            ell = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(erl))
            erl = ElleFen.PageStack.SplitMenu(ElleFen.FormProviderProjectScope.SplitMenu(Me))
            FIRMA = ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(erl))
        End If

        eyl = ElleFen.ProjectTypePartitionSettings.nextVersion
        ' eyl, bkt and ahr follow one pattern. The control's value is tested by PathManager
        ' against a constant and a flag, and the result goes through EditorSettings and
        ' WindowToken. Only a True outcome copies the control's value in, so an unmatched control
        ' leaves the default.
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.PathManager.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ProjectStreamProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(193896), CBool(ElleFen.IconSet.SplitMenu(193900))))) Then eyl = ElleFen.Selection.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ProjectStreamProjectScope.SplitMenu(Me)))

        bkt = ElleFen.ProjectTypePartitionSettings.nextVersion
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.PathManager.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.OutlineInvokerProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(193904), CBool(ElleFen.IconSet.SplitMenu(193908))))) Then bkt = ElleFen.Selection.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.OutlineInvokerProjectScope.SplitMenu(Me)))

        ahr = ElleFen.ProjectTypePartitionSettings.nextVersion
        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.PathManager.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ControlConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(193912), CBool(ElleFen.IconSet.SplitMenu(193916))))) Then ahr = ElleFen.Selection.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ControlConditionTable.SplitMenu(Me)))

        rl = ElleFen.SymbolScope.SplitMenu()
        ' No Try block surrounds the query and LISTELE. An exception in either one skips the
        ' second FormKilitle call below.
        ElleFen.SelectionLoader.FormKilitle(Me, CBool(ElleFen.IconSet.SplitMenu(193920)))

        ' The callee expects its arguments in this order: SelectionLoader.dpb, the two dates, one
        ' AssemblyInfo value, two ClientLayout values, the three filters, then two more
        ' AssemblyInfo values. Reordering them changes which filter the callee applies to which
        ' value.
        rl = ElleFen.StoreFactoryProjectScope.SplitMenu(ElleFen.SelectionLoader.dpb, ell, FIRMA, ElleFen.AssemblyInfo.SplitMenu(ElleFen.FormManagerProjectScope.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.ClientSettingsProjectScope.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.TemplateScopeProjectScope.SplitMenu(Me)), eyl, bkt, ahr, ElleFen.AssemblyInfo.SplitMenu(ElleFen.MenuContextProjectScope.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ActivatorStreamProjectScope.SplitMenu(Me)))

        LISTELE(rl)

        ElleFen.SelectionLoader.FormKilitle(Me, CBool(ElleFen.IconSet.SplitMenu(193924)))

    End Sub

    ''' <summary>
    ''' The static StoreFactory.SeciliDockingPaneSettings is assigned before CARI_SEC is shown
    ''' through ActivityTable, so the value is already in place while that form is open.
    ''' </summary>
    Private Sub BuildActivator(ByVal e As Object, ByVal m As System.EventArgs)

        ElleFen.StoreFactory.SeciliDockingPaneSettings = ElleFen.IconSet.SplitMenu(193928)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)

    End Sub
    ''' <summary>
    ''' Follows the same pattern as BuildActivator, but the static field is ToolboxProvider.cav and
    ''' the form shown is KASAKARTI_SEC.
    ''' </summary>
    Private Sub DisableSolution(ByVal e As Object, ByVal m As System.EventArgs)


        ElleFen.ToolboxProvider.cav = ElleFen.IconSet.SplitMenu(193932)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KASAKARTI_SEC)
    End Sub
    ''' <summary>
    ''' Follows the same pattern again, with ConfigOptions.SeciliProcessQueue set before BANKA_SEC
    ''' is shown.
    ''' </summary>
    Private Sub AddPage(ByVal e As Object, ByVal m As System.EventArgs)


        ElleFen.ConfigOptions.SeciliProcessQueue = ElleFen.IconSet.SplitMenu(193936)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_SEC)

    End Sub

    ''' <summary>
    ''' Acts on the record selected in the control from MethodEditorProjectScope. After the guards
    ''' it looks up the record by rsm, maps a numeric field onto one of four constants and passes
    ''' that constant to ServerHelper along with arp and rsm.
    ''' </summary>
    Private Sub ResolveMenu(ByVal e As Object, ByVal m As System.EventArgs)


        ' The first three guards end the handler without a message. Two compare values read from
        ' the control with constants, and the third is a ConnectionInfo test on the value read at
        ' a constant index.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(193940) Then Exit Sub

        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(193944) Then Exit Sub

        If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(193948))), Nothing, CBool(ElleFen.IconSet.SplitMenu(193952))) Then Exit Sub

        ' If(..., 1, 0) turns the Boolean from ActionSiteProjectScope into 0 or 1 before it is
        ' compared with the constant. A match shows a message through PartitionTable and stops.
        If If(ElleFen.ActionSiteProjectScope.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(193956) Then
            Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(382850), ElleFen.IconSet.SplitMenu(193960), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If

        ' rsm starts at a constant and is overwritten by QueueLayout from arp and the selected
        ' value converted by NetworkQueue. It keys both the lookup below and the ServerHelper
        ' call.
        Dim rsm As Long = ElleFen.IconSet.SplitMenu(193964)
        rsm = ElleFen.QueueLayout.SplitMenu(arp, ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(193968)))))


        Dim rl As DataSet
        rl = ElleFen.SymbolScope.SplitMenu()
        ' StubList builds the lookup from a leading string, rsm converted by DeviceResolver, and a
        ' trailing string. BuilderSettings turns the result into the DataSet rl.
        rl = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(382929), ElleFen.DeviceResolver.SplitMenu(rsm), ElleFen.NodeService.SplitMenu(383285)))


        ' When the number derived from rl equals the constant, a message is shown and nothing
        ' reaches ServerHelper.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rl), ElleFen.IconSet.SplitMenu(193972)))) = ElleFen.IconSet.SplitMenu(193976) Then
            Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), ElleFen.IconSet.SplitMenu(193980), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If

        ' sn12 is sn1 minus a constant, which shifts sn1 onto the cases 0 to 3. For example, if
        ' sn1 is that constant plus 2, Case 2 runs. Any other difference, negative ones included,
        ' goes to Case Else.
        Dim sn1 As Long = ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rl), ElleFen.IconSet.SplitMenu(193984))), ElleFen.IconSet.SplitMenu(193988)), ElleFen.NodeService.SplitMenu(61000))))
        Dim sn12 As Long = sn1 - ElleFen.IconSet.SplitMenu(193992)
        ' Each of the cases 0 to 3 stores its own constant in the static SymbolService.nextVersion
        ' and passes that same field to ServerHelper. The value stays in the static field after
        ' the handler returns.
        Select Case sn12
            Case 0
                ElleFen.SymbolService.nextVersion = ElleFen.IconSet.SplitMenu(194000)
                ElleFen.ServerHelper.SplitMenu(arp, rsm, ElleFen.SymbolService.nextVersion)


            Case 1
                ElleFen.SymbolService.nextVersion = ElleFen.IconSet.SplitMenu(194004)
                ElleFen.ServerHelper.SplitMenu(arp, rsm, ElleFen.SymbolService.nextVersion)

            Case 2
                ElleFen.SymbolService.nextVersion = ElleFen.IconSet.SplitMenu(194008)
                ElleFen.ServerHelper.SplitMenu(arp, rsm, ElleFen.SymbolService.nextVersion)

            Case 3
                ElleFen.SymbolService.nextVersion = ElleFen.IconSet.SplitMenu(194012)
                ElleFen.ServerHelper.SplitMenu(arp, rsm, ElleFen.SymbolService.nextVersion)

            Case Else
                ' An unmatched value shows a message and exits, so ServerHelper is not called.
                Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(236452), ElleFen.IconSet.SplitMenu(194016), ElleFen.NodeService.SplitMenu(236598))
                Exit Sub

        End Select


    End Sub


    ''' <summary>
    ''' Resets every filter that ClearContext reads. Both date controls get the date from
    ''' BitmapEditor, the AddinLoader control gets a constant flag, three controls get the shared
    ''' default text, and five controls get a constant through Line followed by the default through
    ''' ClientEventArgs.
    ''' </summary>
    Private Sub SplitMemory(ByVal e As Object, ByVal m As System.EventArgs)
        ' baslangic ve bit tarihleri ataninca kayitlari gosteriyor.
        ElleFen.DialogEditor.SplitMenu(ElleFen.XmlFileDictionaryProjectScope.SplitMenu(Me), ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
        ElleFen.DialogEditor.SplitMenu(ElleFen.FormProviderProjectScope.SplitMenu(Me), ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))

        ElleFen.OptionsQueue.SplitMenu(ElleFen.AddinLoaderProjectScope.SplitMenu(Me), CBool(ElleFen.IconSet.SplitMenu(194020)))
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ActivatorStreamProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)

        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.FormManagerProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' For each of the five paired controls, Line runs before ClientEventArgs. Keep that order
        ' if more controls are added.
        ElleFen.Line.SplitMenu(ElleFen.TemplateScopeProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(194024))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.TemplateScopeProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)

        ElleFen.Line.SplitMenu(ElleFen.ClientSettingsProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(194028))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ClientSettingsProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)

        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuContextProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)

        ElleFen.Line.SplitMenu(ElleFen.ProjectStreamProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(194032))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ProjectStreamProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)

        ElleFen.Line.SplitMenu(ElleFen.OutlineInvokerProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(194036))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.OutlineInvokerProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)

        ElleFen.Line.SplitMenu(ElleFen.ControlConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(194040))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ControlConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)

    End Sub

    ''' <summary>
    ''' Builds a list of nine strings in a fixed order and sends it, with arn and the print settings
    ''' from SelectionLoader.dog, to SelectionLoader.doq. The position of each string in blk is what
    ''' the print call receives.
    ''' </summary>
    Private Sub DisposeOptions(ByVal e As Object, ByVal m As System.EventArgs)

        If arn Is ElleFen.LineAttributePartitionSettings.nextVersion Then Exit Sub

        ' This second guard stops the print when the number derived from arn equals the constant.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(arn), ElleFen.IconSet.SplitMenu(194044)))) = ElleFen.IconSet.SplitMenu(194048) Then Exit Sub

        Dim blk As List(Of String)
        blk = ElleFen.LineResolver.SplitMenu()

        ' The first entry comes from the selected value in the control from
        ' MethodEditorProjectScope. The next four are control values read through OptionsTable.
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)))))
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.OptionsTable.SplitMenu(ElleFen.SolutionSettingsProjectScope.SplitMenu(Me)))
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.OptionsTable.SplitMenu(ElleFen.MemoryContextProjectScope.SplitMenu(Me)))
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.OptionsTable.SplitMenu(ElleFen.MethodLayoutProjectScope.SplitMenu(Me)))
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.OptionsTable.SplitMenu(ElleFen.SelectionServiceProjectScope.SplitMenu(Me)))
        ' The last four entries are control values that DirectoryStack converts using aro and a
        ' constant each, and Selection then turns into strings.
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(aro, ElleFen.OptionsTable.SplitMenu(ElleFen.QueueHelperProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(194052))))
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(aro, ElleFen.OptionsTable.SplitMenu(ElleFen.MemoryQueueProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(194056))))
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(aro, ElleFen.OptionsTable.SplitMenu(ElleFen.SolutionHelperProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(194060))))
        ElleFen.StreamDictionary.SplitMenu(blk, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(aro, ElleFen.OptionsTable.SplitMenu(ElleFen.OptionsTokenProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(194064))))
        ' The print call receives arn, two strings, a value combining QueueContext() with a
        ' string, blk, another string, and the dog settings ISLEMLER_YAZICI, ISLEMLER_KOPYASAYISI
        ' and ISLEMLER_YAZDIRMA_TERCIH. CInt throws if the copy count cannot become an Integer.
        ElleFen.SelectionLoader.doq.SplitMenu(arn, ElleFen.NodeService.SplitMenu(383366), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(383409)), blk, ElleFen.NodeService.SplitMenu(383488) _
        , ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, ElleFen.WindowSetPartitionSettings.nextVersion)

    End Sub
    ''' <summary>
    ''' Runs while the form closes and makes two calls with SelectionLoader.dor, the first also
    ''' given the control from MethodEditorProjectScope. m.Cancel is not set here, so closing
    ''' continues.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.Windows.Forms.FormClosingEventArgs)

        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.MethodEditorProjectScope.SplitMenu(Me))

        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)

    End Sub

    ''' <summary>
    ''' The sender is passed as an untyped Object to ReferenceLoader, together with a name string
    ''' and an argument array that has one slot filled at a constant index. The object returned is
    ''' then the target of a second call with another name and an array holding one Boolean.
    ''' </summary>
    Private Sub JoinToolbox(ByVal e As Object, ByVal m As System.EventArgs)
        Dim btn As Object = e

        Dim memberName As String = ElleFen.NodeService.SplitMenu(327129)
        Dim memberArgs As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(194068))
        memberArgs(ElleFen.IconSet.SplitMenu(194072)) = ElleFen.IconSet.SplitMenu(194076)
        Dim OK As Object = ElleFen.ReferenceLoader.SplitMenu(btn, Nothing, memberName, memberArgs, Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)
        Dim callName As String = ElleFen.NodeService.SplitMenu(327146)
        Dim callArgs As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(194080))
        callArgs(ElleFen.IconSet.SplitMenu(194084)) = CBool(ElleFen.IconSet.SplitMenu(194088))
        ElleFen.TextFileEventArgsConditionTable.SplitMenu(OK, Nothing, callName, callArgs, Nothing, Nothing, CBool(ElleFen.IconSet.SplitMenu(194092)), CBool(ElleFen.IconSet.SplitMenu(194096)))


    End Sub

    ''' <summary>
    ''' The Integer that VectorStackConditionTable derives from the mouse arguments picks one of two
    ''' strings for ServerStackConditionTable. Other values pick none, but the Dialog call after the
    ''' Select always runs.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.Windows.Forms.MouseEventArgs)
        Dim rw As Integer = ElleFen.VectorStackConditionTable.SplitMenu(m)
        Select Case rw
            Case ElleFen.IconSet.SplitMenu(194100)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
            Case ElleFen.IconSet.SplitMenu(194104)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))

        End Select
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(194108)), CBool(ElleFen.IconSet.SplitMenu(194112)))
    End Sub


    ''' <summary>
    ''' Sets the static ConditionScope.nextVersion before FORM_GRID_DIZAYN is shown, following the
    ''' same pattern as BuildActivator.
    ''' </summary>
    Private Sub CleanClient(ByVal e As Object, ByVal m As System.EventArgs)
        ElleFen.ConditionScope.nextVersion = ElleFen.IconSet.SplitMenu(194116)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

    ''' <summary>
    ''' Performs the action on the selected record. It runs the same guards as ResolveMenu, loads
    ''' the record and its two related lookups, confirms with the user where needed, then calls one
    ''' arp method picked by a text field of the record.
    ''' </summary>
    Private Sub ShowDialog(ByVal e As Object, ByVal m As System.EventArgs)


        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(194120) Then Exit Sub

        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(194124) Then Exit Sub

        If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(194128))), Nothing, CBool(ElleFen.IconSet.SplitMenu(194132))) Then Exit Sub

        ' This flag comes from SymbolServiceProjectScope, whereas ResolveMenu uses
        ' ActionSiteProjectScope. A match shows a message and stops.
        If If(ElleFen.SymbolServiceProjectScope.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(194136) Then
            Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(383551), ElleFen.IconSet.SplitMenu(194140), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If

        Dim rl As DataSet
        rl = ElleFen.SymbolScope.SplitMenu()

        Dim rlAcilis As DataSet
        rlAcilis = ElleFen.SymbolScope.SplitMenu()
        Dim rlTahsil As DataSet
        rlTahsil = ElleFen.SymbolScope.SplitMenu()
        Dim rlTediye As DataSet
        rlTediye = ElleFen.SymbolScope.SplitMenu()

        Dim rsm As Long = ElleFen.IconSet.SplitMenu(194144)
        rsm = ElleFen.QueueLayout.SplitMenu(arp, ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.MethodEditorProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(194148)))))


        ' fhh is read only by the GroupTree check on the Tahsil value further down.
        Dim fhh As Cls_Fatura = ElleFen.ProcessListProjectScope.SplitMenu()


        ''A) HAREKET DOSYALARINI OLUSTUR.
        rl = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(212725), ElleFen.DeviceResolver.SplitMenu(rsm), ElleFen.NodeService.SplitMenu(2067)))

        ' The count test is first mapped to 1 or 0, and that number is compared with the constant.
        ' The branch therefore depends on both the test and the constant.
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rl), ElleFen.IconSet.SplitMenu(194152)))) = ElleFen.IconSet.SplitMenu(194156), 1, 0) = ElleFen.IconSet.SplitMenu(194160) Then

            Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(383630), ElleFen.IconSet.SplitMenu(194164), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub

        End If


        ' rlTahsilat keeps this starting constant whenever the Else branch below is taken and the
        ' user continues. The arp method then receives that constant.
        Dim rslem As Long = ElleFen.IconSet.SplitMenu(194168)
        Dim rlTahsilat As Long = ElleFen.IconSet.SplitMenu(194172)
        Dim rlTediyat As Long = ElleFen.IconSet.SplitMenu(194176)

        ' When TemplateStack reports True for arp and rsm, a message is shown and the handler
        ' stops before either related lookup runs.
        If ElleFen.TemplateStack.SplitMenu(arp, rsm) Then

            Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134227), ElleFen.IconSet.SplitMenu(194180), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If


        ' The query text nests LineManager twice: a leading string joined with the field read from
        ' rl, then the same trailing string used for rl. rlTahsil is built from that same field,
        ' so both lookups key on one value of rl.
        rlTediye = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(383663), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rl), ElleFen.IconSet.SplitMenu(194184))), ElleFen.IconSet.SplitMenu(194188)), ElleFen.NodeService.SplitMenu(61021))), ElleFen.NodeService.SplitMenu(2067))))

        ' An rlTediye result whose derived number equals the constant stops the handler with a
        ' message.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rlTediye), ElleFen.IconSet.SplitMenu(194192)))) = ElleFen.IconSet.SplitMenu(194196) Then
            Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), ElleFen.IconSet.SplitMenu(194200), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If


        ' rlTediyat is the Long taken from rlTediye through ClientScope with a constant argument.
        ' It is read differently from rlTahsilat, which goes through PcitureQueue.
        rlTediyat = ElleFen.NetworkQueue.SplitMenu(ElleFen.ClientScope.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rlTediye), ElleFen.IconSet.SplitMenu(194204))), ElleFen.IconSet.SplitMenu(194208)), ElleFen.IconSet.SplitMenu(194212)))
        rlTahsil = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(383782), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rl), ElleFen.IconSet.SplitMenu(194216))), ElleFen.IconSet.SplitMenu(194220)), ElleFen.NodeService.SplitMenu(61021))), ElleFen.NodeService.SplitMenu(2067))))

        ' This test uses > instead of =. Only a number above the constant reads rlTahsilat and
        ' runs the GroupTree check.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rlTahsil), ElleFen.IconSet.SplitMenu(194224)))) > ElleFen.IconSet.SplitMenu(194228) Then
            rlTahsilat = ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rlTahsil), ElleFen.IconSet.SplitMenu(194232))), ElleFen.IconSet.SplitMenu(194236)), ElleFen.NodeService.SplitMenu(46091)))
            ' The argument to GroupTree repeats the chain that produced rlTahsilat just above.
            ' Change both together so the check and the value passed on stay the same.
            If ElleFen.GroupTree.SplitMenu(fhh, ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rlTahsil), ElleFen.IconSet.SplitMenu(194232))), ElleFen.IconSet.SplitMenu(194236)), ElleFen.NodeService.SplitMenu(46091)))) Then
                ' When the answer returned by PartitionTable equals the constant, the handler
                ' exits before the Try, so no arp method runs.
                If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134312), ElleFen.IconSet.SplitMenu(194240), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(194244) Then Exit Sub
            End If
        Else
            ' This branch runs when rlTahsil has nothing above the limit. It asks with a different
            ' message, and a matching answer stops the handler.
            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), ElleFen.IconSet.SplitMenu(194248), ElleFen.NodeService.SplitMenu(239105)) = ElleFen.IconSet.SplitMenu(194252) Then Exit Sub
        End If


        ' Any exception in this block shows its message, ends the method and skips the
        ' AssemblySettings call after it. The success message and SelectionLoader.ResolveMenu run
        ' only when the chosen arp method returns normally.
        Try


            ' rlIslemSekli is the text field of rl that selects which arp method runs below.
            Dim rlIslemSekli As String = ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(rl), ElleFen.IconSet.SplitMenu(194256))), ElleFen.IconSet.SplitMenu(194260)), ElleFen.NodeService.SplitMenu(90739)))

            ' The checks run in order and the first DomainStack result equal to 0 wins. Each arp
            ' method gets rsm, rlTediyat and rlTahsilat in the same order.
            If ElleFen.DomainStack.SplitMenu(rlIslemSekli, ElleFen.NodeService.SplitMenu(60229), CBool(ElleFen.IconSet.SplitMenu(194264))) = 0 Then
                arp.SplitMenu(rsm, rlTediyat, rlTahsilat)
            ElseIf ElleFen.DomainStack.SplitMenu(rlIslemSekli, ElleFen.NodeService.SplitMenu(59816), CBool(ElleFen.IconSet.SplitMenu(194268))) = 0 Then
                arp.ClearContext(rsm, rlTediyat, rlTahsilat)
            ElseIf ElleFen.DomainStack.SplitMenu(rlIslemSekli, ElleFen.NodeService.SplitMenu(60250), CBool(ElleFen.IconSet.SplitMenu(194272))) = 0 Then
                arp.AddPage(rsm, rlTediyat, rlTahsilat)
            ElseIf ElleFen.DomainStack.SplitMenu(rlIslemSekli, ElleFen.NodeService.SplitMenu(60148), CBool(ElleFen.IconSet.SplitMenu(194276))) = 0 Then
                arp.SplitMemory(rsm, rlTediyat, rlTahsilat)
            Else
                ' An unmatched rlIslemSekli shows a message and leaves through Exit Sub inside the
                ' Try. This also skips the success message, TahsilatMod and AssemblySettings.
                Dim sonuc = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(383877), ElleFen.IconSet.SplitMenu(194280), ElleFen.NodeService.SplitMenu(236598))
                Exit Sub
            End If


            ' These two calls run only after one of the four arp methods has returned without an
            ' exception.
            Dim sonuc2 = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134569), ElleFen.IconSet.SplitMenu(194284), ElleFen.FormCollectionPartitionSettings.nextVersion)
            ElleFen.SelectionLoader.TahsilatMod()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        'İşlem bitti...Bilgi Verebiliriz.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.ResourceTableProjectScope.SplitMenu(Me))

    End Sub

End Class
End Namespace
