Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_Fatura_OdemeTahsilat
    Inherits Cls_Fatura

    ''' <summary>
    ''' Reads the invoice by faturaID, posts one kind of entry depending on its type, then posts
    ''' cheque entries and finishes with ComponentLayout. Cases 2 and 3 can return early and skip
    ''' everything after the Select.
    ''' </summary>
    Friend Function SplitMenu(ByVal faturaID As Long, ByVal deger As String) As Boolean
        ' deger is rewritten here first, so every query below gets the rewritten value, not the
        ' one the caller passed.
        deger = RegistryQueue.SplitMenu(nextVersion, deger)

        Dim sDt As DataSet = SymbolScope.SplitMenu()

        ' faturaID is a Long, so only digits reach the query text around it.
        sDt = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(60679), DeviceResolver.SplitMenu(faturaID), NodeService.SplitMenu(60780)))
        ' islemTipi, cariAdi and storeID are all read from sDt, so they describe the same invoice
        ' record.
        Dim islemTipi As Long = BitmapSite.SplitMenu(ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(sDt), IconSet.SplitMenu(11532))), IconSet.SplitMenu(11536)), NodeService.SplitMenu(61000))))
        Dim cariAdi As String = ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(sDt), IconSet.SplitMenu(11540))), IconSet.SplitMenu(11544)), NodeService.SplitMenu(61021)))

        Dim yeniDt As DataSet = SymbolScope.SplitMenu()

        Dim storeID As Long = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(sDt), IconSet.SplitMenu(11548))), IconSet.SplitMenu(11552)), NodeService.SplitMenu(57727)))

        ' The type is shifted by a fixed offset so the cases run from 0 to 3. Any other value
        ' skips the type-specific posting but still runs the cheque step and ComponentLayout
        ' below.
        Select Case islemTipi - IconSet.SplitMenu(11556)

            Case 0
                Dim MalzemeDt As DataSet = SymbolScope.SplitMenu()
                ' The slots are filled by index, with storeID and deger in their own slots between
                ' fixed pieces. Reordering these assignments changes the query text.
                Dim mk As String() = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(11564))
                mk(IconSet.SplitMenu(11568)) = NodeService.SplitMenu(61042)
                mk(IconSet.SplitMenu(11572)) = DeviceResolver.SplitMenu(storeID)
                mk(IconSet.SplitMenu(11576)) = NodeService.SplitMenu(61137)
                mk(IconSet.SplitMenu(11580)) = deger
                mk(IconSet.SplitMenu(11584)) = NodeService.SplitMenu(2067)
                MalzemeDt = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(mk))
                ' Both calls read from MalzemeDt. This one posts on SelectionLoader.doi, and the
                ' next one passes the same value for both of its text arguments.
                DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(MalzemeDt), IconSet.SplitMenu(11588))), IconSet.SplitMenu(11592)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(MalzemeDt), IconSet.SplitMenu(11596))), IconSet.SplitMenu(11600)), NodeService.SplitMenu(61231))), IconSet.SplitMenu(11604) <> 0)
                NodeLoader.SplitMenu(SelectionLoader.doi, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(MalzemeDt), IconSet.SplitMenu(11608))), IconSet.SplitMenu(11612)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268))

            Case 1
                Dim MalzemeDt As DataSet = SymbolScope.SplitMenu()
                ' Same layout as case 0 with other fixed pieces; the entries are posted on
                ' SelectionLoader.dok.
                Dim mk As String() = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(11616))
                mk(IconSet.SplitMenu(11620)) = NodeService.SplitMenu(61299)
                mk(IconSet.SplitMenu(11624)) = DeviceResolver.SplitMenu(storeID)
                mk(IconSet.SplitMenu(11628)) = NodeService.SplitMenu(61396)
                mk(IconSet.SplitMenu(11632)) = deger
                mk(IconSet.SplitMenu(11636)) = NodeService.SplitMenu(2067)
                MalzemeDt = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(mk))
                StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(MalzemeDt), IconSet.SplitMenu(11640))), IconSet.SplitMenu(11644)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(MalzemeDt), IconSet.SplitMenu(11648))), IconSet.SplitMenu(11652)), NodeService.SplitMenu(61508))), IconSet.SplitMenu(11656) <> 0)
                PaneInvoker.SplitMenu(SelectionLoader.dok, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(MalzemeDt), IconSet.SplitMenu(11660))), IconSet.SplitMenu(11664)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559))


            Case 2
                Dim VirmanDt As DataSet = SymbolScope.SplitMenu()
                ' The transfer record is found through a value read from sDt, not through
                ' faturaID.
                VirmanDt = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(61592), PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(sDt), IconSet.SplitMenu(11668))), IconSet.SplitMenu(11672)), NodeService.SplitMenu(61679)))))
                Dim virmanTutar As Long = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(VirmanDt), IconSet.SplitMenu(11676))), IconSet.SplitMenu(11680)), NodeService.SplitMenu(40773)))

                Dim c As Cls_CekSenet = FileType.SplitMenu()
                ' When this check on c and virmanTutar passes, a message is shown and the function
                ' returns. Nothing is posted then, not even the cheque step or ComponentLayout.
                If TemplateStack.SplitMenu(c, virmanTutar) Then
                    Dim mt As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(61712), IconSet.SplitMenu(11684), FormCollectionPartitionSettings.nextVersion)

                    Return IconSet.SplitMenu(11688) <> 0
                Else

                    ' Reached only when the check fails; it posts virmanTutar on
                    ' SelectionLoader.doo.
                    AspectQueue.SplitMenu(SelectionLoader.doo, virmanTutar, NodeService.SplitMenu(40773), IconSet.SplitMenu(11692) <> 0)
                End If

            Case 3
                Dim VirmanDt As DataSet = SymbolScope.SplitMenu()
                ' Same steps as case 2 with a different message. Keep both branches in step when
                ' changing one.
                VirmanDt = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(61592), PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(sDt), IconSet.SplitMenu(11696))), IconSet.SplitMenu(11700)), NodeService.SplitMenu(61679)))))
                Dim virmanTutar As Long = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(VirmanDt), IconSet.SplitMenu(11704))), IconSet.SplitMenu(11708)), NodeService.SplitMenu(40773)))

                Dim c As Cls_CekSenet = FileType.SplitMenu()
                If TemplateStack.SplitMenu(c, virmanTutar) Then
                    Dim mt As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(61856), IconSet.SplitMenu(11712), FormCollectionPartitionSettings.nextVersion)

                    Return IconSet.SplitMenu(11716) <> 0
                Else

                    AspectQueue.SplitMenu(SelectionLoader.doo, virmanTutar, NodeService.SplitMenu(40773), IconSet.SplitMenu(11720) <> 0)
                End If


        End Select

        ' Runs for every invoice type that did not return early above.
        Dim CekSenetDt As DataSet = SymbolScope.SplitMenu()

        Dim cs As String() = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(11724))
        cs(IconSet.SplitMenu(11728)) = NodeService.SplitMenu(62008)
        cs(IconSet.SplitMenu(11732)) = DeviceResolver.SplitMenu(storeID)
        cs(IconSet.SplitMenu(11736)) = NodeService.SplitMenu(62103)
        cs(IconSet.SplitMenu(11740)) = deger
        cs(IconSet.SplitMenu(11744)) = NodeService.SplitMenu(2067)
        CekSenetDt = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(cs))
        AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CekSenetDt), IconSet.SplitMenu(11748))), IconSet.SplitMenu(11752)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CekSenetDt), IconSet.SplitMenu(11756))), IconSet.SplitMenu(11760)), NodeService.SplitMenu(62207))), IconSet.SplitMenu(11764) <> 0)
        ActionType.SplitMenu(SelectionLoader.doj, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(CekSenetDt), IconSet.SplitMenu(11768))), IconSet.SplitMenu(11772)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254))

        ' Last step, after all entries above are posted. faturaID is passed directly rather than
        ' read from sDt.
        ComponentLayout.SplitMenu(SelectionLoader.dol, faturaID, NodeService.SplitMenu(62285))

        Return IconSet.SplitMenu(11776) <> 0

    End Function

End Class
End Namespace
