' Handles a group choice on the ANA form by reading data keyed by dmh, turning it away in several
' cases, and otherwise filling in and showing the CEK_SENET_HAREKET_EKLE window. The value of dmh
' is first copied into the shared SymbolService.bzd, which then keys a second lookup whose rows
' decide, through a Select Case, whether to stop. A further lookup keyed by bzd picks a
' Cls_CekSenet.Cek_Senet_Hareket_Tipi value for SymbolService.bzb, and bzb later chooses the text
' written through SolutionCollection into the window. Before the window is shown, bzd, bze and bzf
' are set on SymbolService, so that shared state holds these values during the show call.
Namespace TorvoRio
Partial Public Class ANA
    Inherits System.Windows.Forms.Form
    Private Sub SelectGroup(e As Object, m As EventArgs)
        ' Two values of dmh are turned away before any lookup and before any write to
        ' SymbolService, so nothing shared changes for them.
        If dmh = ElleFen.IconSet.SplitMenu(355948) Or dmh = ElleFen.IconSet.SplitMenu(355952) Then Exit Sub
        Dim DsGrupData As DataSet = ElleFen.SymbolScope.SplitMenu()
        DsGrupData = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(529762), ElleFen.DeviceResolver.SplitMenu(dmh), ElleFen.NodeService.SplitMenu(2067)))
        ElleFen.SymbolService.bzd = dmh
        Dim DSCBGRP2 As DataSet = ElleFen.SymbolScope.SplitMenu()
        DSCBGRP2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(220890), ElleFen.DeviceResolver.SplitMenu(ElleFen.SymbolService.bzd), ElleFen.NodeService.SplitMenu(220386)))
        ' Checks a value drawn from a table of DSCBGRP2. On a match, the MsgBoxResult-returning
        ' call runs and the handler stops before the Select Case below reads the same table.
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DSCBGRP2), ElleFen.IconSet.SplitMenu(355956)))) = ElleFen.IconSet.SplitMenu(355960) Then
            Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(480472), CType(ElleFen.IconSet.SplitMenu(355964), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If
        Dim D As DataRowCollection
        D = ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DSCBGRP2), ElleFen.IconSet.SplitMenu(355968)))
        ' gn is a Long taken from one field of the same table that D holds the rows of, passed
        ' through ResourceResolver and then BitmapSite.
        Dim gn As Long = ElleFen.BitmapSite.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DSCBGRP2), ElleFen.IconSet.SplitMenu(355972))), ElleFen.IconSet.SplitMenu(355976)), ElleFen.NodeService.SplitMenu(61000))))
        Select Case gn - ElleFen.IconSet.SplitMenu(355980)
            Case 0
            Case 4, 8
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(480588), CType(ElleFen.IconSet.SplitMenu(355988), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 12
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(480669), CType(ElleFen.IconSet.SplitMenu(355992), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 14, 18
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(480756), CType(ElleFen.IconSet.SplitMenu(355996), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 1
            Case 5, 9
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(480843), CType(ElleFen.IconSet.SplitMenu(356000), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 15
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(480918), CType(ElleFen.IconSet.SplitMenu(356004), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 2
            Case 6, 10
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481003), CType(ElleFen.IconSet.SplitMenu(356008), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 13
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481088), CType(ElleFen.IconSet.SplitMenu(356012), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 16, 19
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481179), CType(ElleFen.IconSet.SplitMenu(356016), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 3
            Case 7, 11
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481270), CType(ElleFen.IconSet.SplitMenu(356020), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
            Case 17
                Dim msg143 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(481349), CType(ElleFen.IconSet.SplitMenu(356024), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                Exit Sub
        End Select
        D = ElleFen.OptionsSerializerPartitionSettings.nextVersion
        DsGrupData = ElleFen.SymbolScope.SplitMenu()
        DsGrupData = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(481434), ElleFen.DeviceResolver.SplitMenu(ElleFen.SymbolService.bzd), ElleFen.NodeService.SplitMenu(2067)))
        ' This is a two-level choice. The outer test compares one field of DsGrupData against two
        ' alternatives, and the inner one compares a second field. Each of the four inner matches
        ' gives bzb its own Cek_Senet_Hareket_Tipi value. An inner miss makes the
        ' MsgBoxResult-returning call and exits. The outer If has no Else, so when neither outer
        ' test matches, bzb keeps whatever it held before and the method goes on to open the
        ' window.
        If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356028))), ElleFen.IconSet.SplitMenu(356032)), ElleFen.NodeService.SplitMenu(223240))), ElleFen.NodeService.SplitMenu(8740), ElleFen.IconSet.SplitMenu(356036) <> 0) = ElleFen.IconSet.SplitMenu(356040) Then
            If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356044))), ElleFen.IconSet.SplitMenu(356048)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(60229), ElleFen.IconSet.SplitMenu(356052) <> 0) = ElleFen.IconSet.SplitMenu(356056) Then
                ElleFen.SymbolService.bzb = CType(ElleFen.IconSet.SplitMenu(356060), Cls_CekSenet.Cek_Senet_Hareket_Tipi)
            ElseIf ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356064))), ElleFen.IconSet.SplitMenu(356068)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(59816), ElleFen.IconSet.SplitMenu(356072) <> 0) = ElleFen.IconSet.SplitMenu(356076) Then
                ElleFen.SymbolService.bzb = CType(ElleFen.IconSet.SplitMenu(356080), Cls_CekSenet.Cek_Senet_Hareket_Tipi)
            Else
                Dim msg As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(236452), CType(ElleFen.IconSet.SplitMenu(356084), MsgBoxStyle), ElleFen.NodeService.SplitMenu(236598))
                Exit Sub
            End If
        ElseIf ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356088))), ElleFen.IconSet.SplitMenu(356092)), ElleFen.NodeService.SplitMenu(223240))), ElleFen.NodeService.SplitMenu(68824), ElleFen.IconSet.SplitMenu(356096) <> 0) = ElleFen.IconSet.SplitMenu(356100) Then
            If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356104))), ElleFen.IconSet.SplitMenu(356108)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(60250), ElleFen.IconSet.SplitMenu(356112) <> 0) = ElleFen.IconSet.SplitMenu(356116) Then
                ElleFen.SymbolService.bzb = CType(ElleFen.IconSet.SplitMenu(356120), Cls_CekSenet.Cek_Senet_Hareket_Tipi)
            ElseIf ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356124))), ElleFen.IconSet.SplitMenu(356128)), ElleFen.NodeService.SplitMenu(90739))), ElleFen.NodeService.SplitMenu(60148), ElleFen.IconSet.SplitMenu(356132) <> 0) = ElleFen.IconSet.SplitMenu(356136) Then
                ElleFen.SymbolService.bzb = CType(ElleFen.IconSet.SplitMenu(356140), Cls_CekSenet.Cek_Senet_Hareket_Tipi)
            Else
                Dim msg As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(236452), CType(ElleFen.IconSet.SplitMenu(356144), MsgBoxStyle), ElleFen.NodeService.SplitMenu(236598))
                Exit Sub
            End If
        End If
        Dim FKrd As CEK_SENET_HAREKET_EKLE
        ' The window is taken from My.Forms.CEK_SENET_HAREKET_EKLE, and that same
        ' expression is shown at the end. The values set through FKrd reach the dialog only if the
        ' expression yields the same instance each time.
        FKrd = My.Forms.CEK_SENET_HAREKET_EKLE
        ElleFen.PartitionScope.SplitMenu(ElleFen.ToolboxType.SplitMenu(FKrd), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356148))), ElleFen.IconSet.SplitMenu(356152)), ElleFen.NodeService.SplitMenu(90632))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.StreamManager.SplitMenu(FKrd), ElleFen.ContextStack.SplitMenu(ElleFen.ServerInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356156))), ElleFen.IconSet.SplitMenu(356160)), ElleFen.NodeService.SplitMenu(71659))), CType(ElleFen.IconSet.SplitMenu(356164), DateFormat)))
        ElleFen.PartitionScope.SplitMenu(ElleFen.BuilderQueue.SplitMenu(FKrd), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356168))), ElleFen.IconSet.SplitMenu(356172)), ElleFen.NodeService.SplitMenu(71700))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorLoader.SplitMenu(FKrd), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DsGrupData), ElleFen.IconSet.SplitMenu(356176))), ElleFen.IconSet.SplitMenu(356180)), ElleFen.NodeService.SplitMenu(90877))))
        ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorLoader.SplitMenu(FKrd), ElleFen.DiskResolver.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.ActivatorLoader.SplitMenu(My.Forms.CEK_SENET_HAREKET_EKLE)), ElleFen.IconSet.SplitMenu(356184), CType(ElleFen.IconSet.SplitMenu(356188), TriState), CType(ElleFen.IconSet.SplitMenu(356192), TriState), CType(ElleFen.IconSet.SplitMenu(356196), TriState)))
        ' The four tests are separate Ifs, not an ElseIf chain. If bzb matches none of them, the
        ' text reached through SolutionCollection is not set here. If two compared values were
        ' equal, the later test's text would overwrite the earlier one.
        If ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356200) Then ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.SolutionCollection.SplitMenu(FKrd), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(356204), Class_KayitGoster.ISLEM_BILGI_ID)))
        If ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356208) Then ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.SolutionCollection.SplitMenu(FKrd), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(356212), Class_KayitGoster.ISLEM_BILGI_ID)))
        If ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356216) Then ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.SolutionCollection.SplitMenu(FKrd), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(356220), Class_KayitGoster.ISLEM_BILGI_ID)))
        If ElleFen.SymbolService.bzb = ElleFen.IconSet.SplitMenu(356224) Then ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.SolutionCollection.SplitMenu(FKrd), ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(356228), Class_KayitGoster.ISLEM_BILGI_ID)))
        ' From here on the window is reached only through My.Forms, not through FKrd.
        FKrd = ElleFen.GroupServicePartitionSettings.nextVersion
        ElleFen.SymbolService.bze = CByte(ElleFen.IconSet.SplitMenu(356232))
        ElleFen.SymbolService.bzf = CType(ElleFen.IconSet.SplitMenu(356236), ElleFen.SymbolService.ProcessList)
        ElleFen.SymbolService.bzd = dmh
        ' The DialogResult is kept in a local that is not read afterwards, so the handler's work
        ' ends when the show call returns.
        Dim Scen601819 As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CEK_SENET_HAREKET_EKLE)
    End Sub
End Class
End Namespace
