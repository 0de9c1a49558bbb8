' Runs one routine, ResolveMenu, that takes three record numbers and a Fatura_Hareket_Tipi value.
' It logs an action through SelectionLoader.IslemKaydet, then loads four DataSets keyed by those
' numbers. Values read from them are pushed into SelectionLoader's shared members: doi or dok,
' then doj and dol. SelectionLoader.dpd is set from SonNumaraGetir before the Select Case, and
' each branch copies it into the log call, so that assignment must stay first. The two handled
' types follow the same sequence and differ in keys, in the target of the first DataSet's values,
' and in the last key used to load Byy.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_Fatura

    Friend Sub SplitMenu(e As Long, m As String, o As Fatura_Hareket_Tipi)

    End Sub

    ''' <summary>
    ''' e keys SonNumaraGetir, Byy, do1 and the closing DomainDesigner call, m keys y, and o keys
    ''' as1. For any x matching neither case, only SelectionLoader.dpd changes.
    ''' </summary>
    Friend Sub ResolveMenu(e As Long, m As Long, o As Long, x As Fatura_Hareket_Tipi)

        ' Each starts from SymbolScope.SplitMenu(). Both branches reassign all four, so the
        ' initial values survive only when x matches no case.
        Dim y As DataSet = SymbolScope.SplitMenu(), as1 As DataSet = SymbolScope.SplitMenu(), Byy As DataSet = SymbolScope.SplitMenu(), do1 As DataSet = SymbolScope.SplitMenu()

        ' This is shared state on SelectionLoader rather than a local, so whatever it held before
        ' this call is overwritten even when no branch runs.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(e, NodeService.SplitMenu(46091), NodeService.SplitMenu(59291))

        ' Cases are tested in order. If IconSet.SplitMenu(78732) returns the same value as
        ' ALIS_FATURA, the first branch always wins and the second never runs.
        Select Case x
            Case Fatura_Hareket_Tipi.ALIS_FATURA
                Dim label As String = NodeService.SplitMenu(232388)
                Dim text As String = NodeService.SplitMenu(59291)
                Dim imageIndex As Integer = IconSet.SplitMenu(78736)
                Dim selectedImageIndex As Integer = IconSet.SplitMenu(78740)
                Dim dpd As Long = SelectionLoader.dpd
                ' BitmapEditor.SplitMenu() is called here and again two lines down, so the two
                ' timestamps are separate reads. Each passes through a different converter before
                ' FunctionInvoker.
                Dim mtarih As DateTime = BitmapEditor.SplitMenu()
                Dim aciklama As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(mtarih))
                Dim tarih As DateTime = BitmapEditor.SplitMenu()
                ' CType from Integer to an enum in VB does not check that the value is a defined
                ' member, so any integer returned by IconSet passes through.
                SelectionLoader.IslemKaydet(label, text, CType(imageIndex, Class_KayitGoster.ISLEM_BILGI_ID), CType(selectedImageIndex, SelectionLoader.ViewSerializer), dpd, aciklama, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(tarih)))
                ' y is keyed by m, built by StubList and wrapped by BuilderSettings.
                y = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(231166), DeviceResolver.SplitMenu(m), NodeService.SplitMenu(2067)))
                ' Two values are read from y through the same nested chain with different indexes.
                ' The first goes through NetworkQueue; the second goes through Selection and then
                ' into RegistryQueue with nextVersion. The last argument is an integer compared
                ' with 0, so any nonzero value becomes True.
                DockingPaneList.SplitMenu(SelectionLoader.doi, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(y), IconSet.SplitMenu(78744))), IconSet.SplitMenu(78748)), NodeService.SplitMenu(61190))), NodeService.SplitMenu(26465), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(y), IconSet.SplitMenu(78752))), IconSet.SplitMenu(78756)), NodeService.SplitMenu(61231)))), IconSet.SplitMenu(78760) <> 0)
                ' A third read from y goes to NodeLoader, which receives the same key twice, once
                ' for the read and once as its own argument.
                NodeLoader.SplitMenu(SelectionLoader.doi, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(y), IconSet.SplitMenu(78764))), IconSet.SplitMenu(78768)), NodeService.SplitMenu(61268))), NodeService.SplitMenu(61268))
                ' as1 is keyed by o. The doj calls below use the same members in both branches;
                ' only the IconSet indexes and the load key change.
                as1 = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(230584), DeviceResolver.SplitMenu(o), NodeService.SplitMenu(2067)))
                AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(as1), IconSet.SplitMenu(78772))), IconSet.SplitMenu(78776)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(as1), IconSet.SplitMenu(78780))), IconSet.SplitMenu(78784)), NodeService.SplitMenu(62207)))), IconSet.SplitMenu(78788) <> 0)
                ActionType.SplitMenu(SelectionLoader.doj, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(as1), IconSet.SplitMenu(78792))), IconSet.SplitMenu(78796)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254))
                ' Byy is keyed by e. Its third key is the only load argument besides the first
                ' that differs between the two branches.
                Byy = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(231438), DeviceResolver.SplitMenu(e), NodeService.SplitMenu(232459)))
                ComponentLayout.SplitMenu(SelectionLoader.dol, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Byy), IconSet.SplitMenu(78800))), IconSet.SplitMenu(78804)), NodeService.SplitMenu(62285))), NodeService.SplitMenu(62285))
                ' do1 is built by PageInvoker with two arguments, unlike the three-argument
                ' StubList loads above.
                do1 = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(59304), DeviceResolver.SplitMenu(e)))
                ' Runs after dol has received Byy's value, so moving it above ComponentLayout
                ' changes what dol holds when it is passed.
                DomainDesigner.SplitMenu(SelectionLoader.dol, e)
            ' The case value is computed at run time and cast to Fatura_Hareket_Tipi rather than
            ' named.
            Case CType(IconSet.SplitMenu(78732), Fatura_Hareket_Tipi)
                Dim label2 As String = NodeService.SplitMenu(232506)
                Dim text2 As String = NodeService.SplitMenu(59291)
                Dim imageIndex2 As Integer = IconSet.SplitMenu(78808)
                Dim selectedImageIndex2 As Integer = IconSet.SplitMenu(78812)
                Dim dpd2 As Long = SelectionLoader.dpd
                Dim mtarih2 As DateTime = BitmapEditor.SplitMenu()
                Dim aciklama2 As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(mtarih2))
                Dim dateTime2 As DateTime = BitmapEditor.SplitMenu()
                SelectionLoader.IslemKaydet(label2, text2, CType(imageIndex2, Class_KayitGoster.ISLEM_BILGI_ID), CType(selectedImageIndex2, SelectionLoader.ViewSerializer), dpd2, aciklama2, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(dateTime2)))
                y = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(232579), DeviceResolver.SplitMenu(m), NodeService.SplitMenu(2067)))
                ' Here the values read from y go to SelectionLoader.dok through StreamTable and
                ' PaneInvoker, not to doi as in the first branch.
                StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(y), IconSet.SplitMenu(78816))), IconSet.SplitMenu(78820)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(y), IconSet.SplitMenu(78824))), IconSet.SplitMenu(78828)), NodeService.SplitMenu(61508)))), IconSet.SplitMenu(78832) <> 0)
                PaneInvoker.SplitMenu(SelectionLoader.dok, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(y), IconSet.SplitMenu(78836))), IconSet.SplitMenu(78840)), NodeService.SplitMenu(61559))), NodeService.SplitMenu(61559))
                as1 = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(231302), DeviceResolver.SplitMenu(o), NodeService.SplitMenu(2067)))
                AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(as1), IconSet.SplitMenu(78844))), IconSet.SplitMenu(78848)), NodeService.SplitMenu(62166))), NodeService.SplitMenu(8725), RegistryQueue.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(as1), IconSet.SplitMenu(78852))), IconSet.SplitMenu(78856)), NodeService.SplitMenu(62207)))), IconSet.SplitMenu(78860) <> 0)
                ActionType.SplitMenu(SelectionLoader.doj, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(as1), IconSet.SplitMenu(78864))), IconSet.SplitMenu(78868)), NodeService.SplitMenu(62254))), NodeService.SplitMenu(62254))
                ' Same first key as the first branch, so only the third key changes what Byy
                ' holds.
                Byy = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(231438), DeviceResolver.SplitMenu(e), NodeService.SplitMenu(230843)))
                ComponentLayout.SplitMenu(SelectionLoader.dol, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Byy), IconSet.SplitMenu(78872))), IconSet.SplitMenu(78876)), NodeService.SplitMenu(62285))), NodeService.SplitMenu(62285))
                do1 = BuilderSettings.SplitMenu(PageInvoker.SplitMenu(NodeService.SplitMenu(59304), DeviceResolver.SplitMenu(e)))
                ' Ends the branch the same way as the first, with dol and e.
                DomainDesigner.SplitMenu(SelectionLoader.dol, e)
        End Select
    End Sub
End Class
End Namespace
