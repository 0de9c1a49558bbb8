Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' Saves a new incoming transfer: the account chosen on the form pays into the bank chosen on
    ''' it, through the same postings as an edited incoming transfer (ShowDialog).
    ''' </summary>
    Friend Sub AddPage()
        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ShowDialog(NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NetworkQueue.SplitMenu(MenuSite.SplitMenu(ClientAttribute.SplitMenu(editor))))
    End Sub

    ''' <summary>
    ''' Saves a new outgoing transfer from the bank chosen on the form to the account chosen on it,
    ''' through the same postings as an edited outgoing transfer (ExtractCommand).
    ''' </summary>
    Friend Sub ResolveMenu()
        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ExtractCommand(NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NetworkQueue.SplitMenu(MenuSite.SplitMenu(ClientAttribute.SplitMenu(editor))))
    End Sub

    ''' <summary>
    ''' Saves a new bank-to-bank transfer into the form's first bank (MethodList) from its second
    ''' (GroupSite): the mirror of DisposeOptions, which moves money the other way.
    ''' </summary>
    Friend Sub SplitMemory()
        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        Dim entryDate As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        SelectionLoader.IslemKaydet(NodeService.SplitMenu(203497), NodeService.SplitMenu(202886), CType(IconSet.SplitMenu(63632), Class_KayitGoster.ISLEM_BILGI_ID), CType(IconSet.SplitMenu(63636), SelectionLoader.ViewSerializer), IconSet.SplitMenu(63640), FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(entryDate)), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(entryDate)))
        TransferSide(editor, MethodList.SplitMenu(editor), True)
        TransferSide(editor, GroupSite.SplitMenu(editor), False)
    End Sub

    ''' <summary>
    ''' One side of a bank-to-bank transfer: updates the bank's totals and posts its movement, a
    ''' deposit (Registry, TemplateCollection) or a withdrawal (StreamTable, ConnectionSite).
    ''' </summary>
    Private Sub TransferSide(ByVal editor As BANKA_HAREKET_EKLE, ByVal bank As Object, ByVal deposit As Boolean)
        Dim data As DataSet = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(bank)), NodeService.SplitMenu(2067))))
        Dim amount As Object = RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor)))
        If deposit Then
            Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(bank)), NodeService.SplitMenu(4257), amount, IconSet.SplitMenu(63672) <> 0)
        Else
            StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(bank)), NodeService.SplitMenu(4257), amount, IconSet.SplitMenu(63644) <> 0)
        End If
        Dim stamp As String = StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(editor)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(editor))))
        Dim row As DataRow = PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), 0)), 0)
        If deposit Then
            TemplateCollection.SplitMenu(SelectionLoader.dok, stamp, SelectionLoader.firstCaption, NodeService.SplitMenu(203447), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), amount, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4328))))
        Else
            ConnectionSite.SplitMenu(SelectionLoader.dok, stamp, SelectionLoader.firstCaption, NodeService.SplitMenu(203472), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), amount, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4328))))
        End If
    End Sub

End Class
End Namespace
