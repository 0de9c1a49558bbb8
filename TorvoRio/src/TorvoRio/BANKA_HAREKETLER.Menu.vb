' Event handlers for the BANKA_HAREKETLER form's menus and buttons, all working through helpers
' under ElleFen and the shared fields on ElleFen.ConfigOptions and ElleFen.SelectionLoader. Two
' sort-order menu items store a Class_Query.BANKA_HAREKETLER_SIRALAMA value and then call
' ClearContext. BTN_MENU and BTN_EKLE pass Me-derived values and a computed Point to
' ActionResolverConditionTable. Eight add handlers each build a DataSet from
' ConfigOptions.queryList, test a value read from it, and either show a message or set
' ConfigOptions fields before opening the shared My.Forms.BANKA_HAREKET_EKLE instance. The
' FormClosing-shaped SplitMenu resets queryList and the dpi search and sort fields that these
' handlers and later instances depend on.
Imports FirebirdSql.Data.FirebirdClient
Imports FastReport
Imports FastReport.Data
Imports System.Data

Namespace TorvoRio
Partial Public Class BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Bileşen Tasarımcısı tarafından gerekli

    Private Sub DeployDialog(e As Object, m As EventArgs) Handles ÖnceEnEskiKaydedilenToolStripMenuItem.Click
        ' In every handler here the first parameter e is the sender and m is the event args, so e
        ' is the clicked menu item. The IconSet result is cast to
        ' Class_Query.BANKA_HAREKETLER_SIRALAMA and kept on SelectionLoader.dpb, where it outlives
        ' this form instance.
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_HAREKET_SECILEN_SIRALAMA = CType(ElleFen.IconSet.SplitMenu(109224), Class_Query.BANKA_HAREKETLER_SIRALAMA)
        ' The sender e is passed into ReferenceLoader.SplitMenu along with text-like values and
        ' nextVersion. The nested result is wrapped by Selection.SplitMenu and handed to
        ' PageServiceConditionTable together with gt and a value taken from Me.
        ElleFen.PageServiceConditionTable.SplitMenu(gt, ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(109228)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ' Runs after the new sort value has been stored, so anything ClearContext reads from
        ' BANKA___BANKA_HAREKET_SECILEN_SIRALAMA already sees the new choice.
        ClearContext()
    End Sub

    ''' <summary>
    ''' Same three steps as DeployDialog, in the same order. Only the IconSet keys differ, so a
    ''' different sort enum value and a different argument reach ReferenceLoader.
    ''' </summary>
    Private Sub CloneView(e As Object, m As EventArgs) Handles ÖnceEnYeniKaydedilenlerToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.BANKA___BANKA_HAREKET_SECILEN_SIRALAMA = CType(ElleFen.IconSet.SplitMenu(109232), Class_Query.BANKA_HAREKETLER_SIRALAMA)
        ElleFen.PageServiceConditionTable.SplitMenu(gt, ElleFen.TreeNodeDictionaryConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(109236)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ClearContext()
    End Sub

    ''' <summary>
    ''' Handles BTN_MENU.Click and computes a screen position relative to the form instead of using
    ''' the click location.
    ''' </summary>
    Private Sub RemoveXmlFile(e As Object, m As EventArgs) Handles BTN_MENU.Click
        ' Two values are derived from Me. The Point's X is ActionConverter of the second minus
        ' ActionConverter of the first, and its Y is DriveHelper of the second. For example,
        ' results of 300 and 120 give X = 180.
        ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.ClientSetConditionTable.SplitMenu(Me), ElleFen.AssemblySetConditionTable.SplitMenu(Me), New Point(ElleFen.ActionConverter.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me)) - ElleFen.ActionConverter.SplitMenu(ElleFen.ClientSetConditionTable.SplitMenu(Me)), ElleFen.DriveHelper.SplitMenu(ElleFen.AssemblySetConditionTable.SplitMenu(Me))))
    End Sub

    ''' <summary>
    ''' Handles BTN_EKLE.Click and takes one of two branches depending on the state read from
    ''' SelectionLoader.dof.
    ''' </summary>
    Private Sub OpenToolbar(e As Object, m As EventArgs) Handles BTN_EKLE.Click
        ' The Boolean from VectorAttributeConditionTable is turned into 1 or 0 so it can be
        ' compared numerically with the IconSet value. A True result compared with a value of 1
        ' takes the message branch.
        If If(ElleFen.VectorAttributeConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(109240) Then
            ' The message branch only shows a message. Nothing is positioned and no ConfigOptions
            ' field changes.
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325151), CType(ElleFen.IconSet.SplitMenu(109244), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            ' X is SolutionSerializer of the second Me-derived value minus a fixed IconSet amount.
            ' Y subtracts left to right: with DriveHelper results of 40 for the second value and
            ' 25 for the first, Y = 40 - 25 - 40 = -25.
            ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.DeviceInfoConditionTable.SplitMenu(Me), ElleFen.ConditionHelperConditionTable.SplitMenu(Me), New Point(ElleFen.SolutionSerializer.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me)) - ElleFen.IconSet.SplitMenu(109248), ElleFen.DriveHelper.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me)) - ElleFen.DriveHelper.SplitMenu(ElleFen.DeviceInfoConditionTable.SplitMenu(Me)) - ElleFen.DriveHelper.SplitMenu(ElleFen.ConditionHelperConditionTable.SplitMenu(Me))))
            ' The shared selection fields are written only after the positioning call has
            ' returned.
            ElleFen.ConfigOptions.SeciliTreeNodeContext = CType(ElleFen.IconSet.SplitMenu(109252), ElleFen.ConfigOptions.TreeNodeContext)
            ' CByte throws OverflowException when the IconSet value falls outside 0 to 255, so
            ' that value must fit in a byte.
            ElleFen.ConfigOptions.SeciliNodeDesigner = CByte(ElleFen.IconSet.SplitMenu(109256))
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_GenelGelirEkle.Click. The seven handlers below follow the same pattern:
    ''' query, check, then either a message or setting ConfigOptions fields and opening
    ''' BANKA_HAREKET_EKLE. Only the IconSet keys differ, plus the query key in ClearActivator.
    ''' </summary>
    Private Sub IncreaseEmulator(e As Object, m As EventArgs) Handles MenuButton_GenelGelirEkle.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The query is assembled by StubList from a NodeService value, DeviceResolver applied to
        ' the current ConfigOptions.queryList, and a second NodeService value. BuilderSettings
        ' runs it, so the result depends on whatever queryList held at click time.
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(209200), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        ' A field is read from dr through OptionsManager, DirectoryContext with an IconSet key,
        ' FileStream and ClientType, then compared. The 1/0 result of that comparison is matched
        ' against another IconSet value to pick the branch.
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109260)))) = ElleFen.IconSet.SplitMenu(109264), 1, 0) = ElleFen.IconSet.SplitMenu(109268) Then
            ' Taking this branch leaves ConfigOptions untouched and never opens
            ' BANKA_HAREKET_EKLE.
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109272), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ' ConfigOptions.bym is filled from the same dr path with a different key, converted
            ' through PartitionInvoker, PcitureQueue and Selection before it is stored.
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109276))), ElleFen.IconSet.SplitMenu(109280)), ElleFen.NodeService.SplitMenu(4257)))
            ' The enum value goes into shared ConfigOptions and is not passed to the form
            ' directly, so it must be set before the form is shown.
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109284), Cls_BankaHareket.Banka_Hareket_Tipi)
            ' My.Forms.BANKA_HAREKET_EKLE is the default instance, created on first access and
            ' shared across callers. IslemAdiGetir receives an ISLEM_BILGI_ID value cast from
            ' IconSet.
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109288), Class_KayitGoster.ISLEM_BILGI_ID)))
            ' Opening the form comes last, after bym, SeciliBankaHareketTipi and the form setup
            ' are in place.
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_GenelGiderEkle.Click and follows the same steps as IncreaseEmulator in
    ''' the same order. Only the IconSet keys differ, which pick a different column, check value,
    ''' movement type and operation ID.
    ''' </summary>
    Private Sub OpenStream(e As Object, m As EventArgs) Handles MenuButton_GenelGiderEkle.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(209200), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109292)))) = ElleFen.IconSet.SplitMenu(109296), 1, 0) = ElleFen.IconSet.SplitMenu(109300) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109304), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109308))), ElleFen.IconSet.SplitMenu(109312)), ElleFen.NodeService.SplitMenu(4257)))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109316), Cls_BankaHareket.Banka_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109320), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_KasaBankayaYatirilan.Click with the IncreaseEmulator sequence. Its own
    ''' IconSet keys decide the movement type and operation ID.
    ''' </summary>
    Private Sub DisableCommand(e As Object, m As EventArgs) Handles MenuButton_KasaBankayaYatirilan.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(209200), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109324)))) = ElleFen.IconSet.SplitMenu(109328), 1, 0) = ElleFen.IconSet.SplitMenu(109332) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109336), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109340))), ElleFen.IconSet.SplitMenu(109344)), ElleFen.NodeService.SplitMenu(4257)))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109348), Cls_BankaHareket.Banka_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109352), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_KasaBankadanCekilen.Click. This is the only add handler whose query
    ''' starts from NodeService key 4093 instead of 209200.
    ''' </summary>
    Private Sub ClearActivator(e As Object, m As EventArgs) Handles MenuButton_KasaBankadanCekilen.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' Only the first StubList argument differs from the other handlers. The queryList and
        ' second NodeService arguments are the same.
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(4093), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109356)))) = ElleFen.IconSet.SplitMenu(109360), 1, 0) = ElleFen.IconSet.SplitMenu(109364) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109368), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109372))), ElleFen.IconSet.SplitMenu(109376)), ElleFen.NodeService.SplitMenu(4257)))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109380), Cls_BankaHareket.Banka_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109384), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_CariGelenHavale.Click with the IncreaseEmulator sequence and its own
    ''' IconSet keys.
    ''' </summary>
    Private Sub JoinMenu(e As Object, m As EventArgs) Handles MenuButton_CariGelenHavale.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(209200), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109388)))) = ElleFen.IconSet.SplitMenu(109392), 1, 0) = ElleFen.IconSet.SplitMenu(109396) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109400), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109404))), ElleFen.IconSet.SplitMenu(109408)), ElleFen.NodeService.SplitMenu(4257)))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109412), Cls_BankaHareket.Banka_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109416), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_CariGonderilenHavale.Click with the IncreaseEmulator sequence and its own
    ''' IconSet keys.
    ''' </summary>
    Private Sub ListRegistry(e As Object, m As EventArgs) Handles MenuButton_CariGonderilenHavale.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(209200), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109420)))) = ElleFen.IconSet.SplitMenu(109424), 1, 0) = ElleFen.IconSet.SplitMenu(109428) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109432), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109436))), ElleFen.IconSet.SplitMenu(109440)), ElleFen.NodeService.SplitMenu(4257)))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109444), Cls_BankaHareket.Banka_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109448), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_VirmanGiris.Click with the IncreaseEmulator sequence and its own IconSet
    ''' keys.
    ''' </summary>
    Private Sub BuildWindow(e As Object, m As EventArgs) Handles MenuButton_VirmanGiris.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(209200), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109452)))) = ElleFen.IconSet.SplitMenu(109456), 1, 0) = ElleFen.IconSet.SplitMenu(109460) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109464), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109468))), ElleFen.IconSet.SplitMenu(109472)), ElleFen.NodeService.SplitMenu(4257)))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109476), Cls_BankaHareket.Banka_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109480), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Handles MenuButton_VirmanCikis.Click with the IncreaseEmulator sequence and its own IconSet
    ''' keys.
    ''' </summary>
    Private Sub ViewIcon(e As Object, m As EventArgs) Handles MenuButton_VirmanCikis.Click
        Dim dr As DataSet = ElleFen.SymbolScope.SplitMenu()
        dr = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(209200), ElleFen.DeviceResolver.SplitMenu(ElleFen.ConfigOptions.queryList), ElleFen.NodeService.SplitMenu(2067)))
        If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109484)))) = ElleFen.IconSet.SplitMenu(109488), 1, 0) = ElleFen.IconSet.SplitMenu(109492) Then
            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325220), CType(ElleFen.IconSet.SplitMenu(109496), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
        Else
            ElleFen.ConfigOptions.bym = ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(dr), ElleFen.IconSet.SplitMenu(109500))), ElleFen.IconSet.SplitMenu(109504)), ElleFen.NodeService.SplitMenu(4257)))
            ElleFen.ConfigOptions.SeciliBankaHareketTipi = CType(ElleFen.IconSet.SplitMenu(109508), Cls_BankaHareket.Banka_Hareket_Tipi)
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MenuItemManager.SplitMenu(My.Forms.BANKA_HAREKET_EKLE), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(109512), Class_KayitGoster.ISLEM_BILGI_ID)))
            Dim r As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_HAREKET_EKLE)
        End If
    End Sub

    ''' <summary>
    ''' Has a FormClosing signature but no Handles clause, so it runs only when attached with
    ''' AddHandler or called directly. The calls inside are qualified with ElleFen, so they do not
    ''' resolve to this method.
    ''' </summary>
    Private Sub SplitMenu(e As Object, m As FormClosingEventArgs)
        ' Resetting queryList here changes the query that every add handler builds on its next
        ' click.
        ElleFen.ConfigOptions.queryList = ElleFen.IconSet.SplitMenu(109516)
        ' MenuItemFactoryConditionTable and then ActivatorResolverConditionTable both receive
        ' SelectionLoader.dor and this form, in that order.
        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.PartitionQueueConditionTable.SplitMenu(Me))
        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ' The three ProcessFactory calls act on the dpi search value, search query and date-range
        ' fields. The bank ID and sort fields are assigned directly in between.
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.BANKA_HAREKET_LISTESI_ARAMA___DEGER)
        ' Overwriting the selected bank ID means a later BANKA_HAREKETLER instance does not
        ' inherit the one chosen in this session.
        ElleFen.SelectionLoader.dpi.BANKA_HAREKET_SECILEN_BANKA_ID = ElleFen.IconSet.SplitMenu(109520)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.BANKA_HAREKET_LISTESI_ARAMA___SORGU)
        ' The list sort goes back to ProjectTypePartitionSettings.nextVersion, independent of the
        ' dpb sort value that the two sort menu items set.
        ElleFen.SelectionLoader.dpi.BANKA_HAREKET_LISTESI_SIRALAMA = ElleFen.ProjectTypePartitionSettings.nextVersion
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.BANKA_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN)
        ' The IconSet value is turned into a Boolean by comparing it with zero: any nonzero value
        ' passes True and zero passes False.
        ElleFen.ProcessTokenConditionTable.SplitMenu(Me, ElleFen.IconSet.SplitMenu(109524) <> 0)
    End Sub
End Class
End Namespace
