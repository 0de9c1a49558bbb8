Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' Saves a new incoming transfer: the bank chosen on the form (MethodList) takes the amount in
    ''' and the account chosen on it (ClientAttribute) is credited, with the postings of an edited
    ''' incoming transfer (ShowDialog) as new rows and without reversing old ones.
    ''' </summary>
    Friend Sub AddPage()
        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        LogEntry(editor, NodeService.SplitMenu(204331), IconSet.SplitMenu(64068), IconSet.SplitMenu(64072), 0)
        TransferSide(editor, MethodList.SplitMenu(editor), True, NodeService.SplitMenu(60204), IconSet.SplitMenu(64116) <> 0)
        AccountSide(editor, NodeService.SplitMenu(204542), True, NodeService.SplitMenu(60204), IconSet.SplitMenu(64152) <> 0)
    End Sub

    ''' <summary>
    ''' Saves a new outgoing transfer from the bank chosen on the form to the account chosen on it,
    ''' with the postings of an edited outgoing transfer (ExtractCommand) as new rows.
    ''' </summary>
    Friend Sub ResolveMenu()
        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        LogEntry(editor, NodeService.SplitMenu(204655), IconSet.SplitMenu(64188), IconSet.SplitMenu(64192), 0)
        TransferSide(editor, MethodList.SplitMenu(editor), False, NodeService.SplitMenu(59762), IconSet.SplitMenu(64236) <> 0)
        AccountSide(editor, NodeService.SplitMenu(204716), False, NodeService.SplitMenu(59762), IconSet.SplitMenu(64272) <> 0)
    End Sub

    ''' <summary>
    ''' Saves a new bank-to-bank transfer into the form's first bank (MethodList) from its second
    ''' (GroupSite): the mirror of DisposeOptions, which moves money the other way.
    ''' </summary>
    Friend Sub SplitMemory()
        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        LogEntry(editor, NodeService.SplitMenu(203497), IconSet.SplitMenu(63632), IconSet.SplitMenu(63636), IconSet.SplitMenu(63640))
        TransferSide(editor, MethodList.SplitMenu(editor), True, NodeService.SplitMenu(203447), IconSet.SplitMenu(63672) <> 0)
        TransferSide(editor, GroupSite.SplitMenu(editor), False, NodeService.SplitMenu(203472), IconSet.SplitMenu(63644) <> 0)
    End Sub

    Private Sub LogEntry(ByVal editor As BANKA_HAREKET_EKLE, ByVal text As String, ByVal infoId As Integer, ByVal viewKind As Integer, ByVal recordId As Long)
        Dim entryDate As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        SelectionLoader.IslemKaydet(text, NodeService.SplitMenu(202886), CType(infoId, Class_KayitGoster.ISLEM_BILGI_ID), CType(viewKind, SelectionLoader.ViewSerializer), recordId, FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(entryDate)), FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(entryDate)))
    End Sub

    ''' <summary>
    ''' The date and time stamp of a posting, as the other saves build it from the form.
    ''' </summary>
    Private Function Stamp(ByVal editor As BANKA_HAREKET_EKLE) As String
        Return StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(PageStack.SplitMenu(ActionEditor.SplitMenu(editor)))), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(PageStack.SplitMenu(ConnectionService.SplitMenu(editor))))
    End Function

    ''' <summary>
    ''' One bank side of a transfer: updates the bank's totals and posts its movement, a deposit
    ''' (Registry, TemplateCollection) or a withdrawal (StreamTable, ConnectionSite).
    ''' </summary>
    Private Sub TransferSide(ByVal editor As BANKA_HAREKET_EKLE, ByVal bank As DC_COMBO, ByVal deposit As Boolean, ByVal text As String, ByVal add As Boolean)
        Dim data As DataSet = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(bank)), NodeService.SplitMenu(2067))))
        Dim amount As Object = RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor)))
        If deposit Then
            Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(bank)), NodeService.SplitMenu(4257), amount, add)
        Else
            StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(bank)), NodeService.SplitMenu(4257), amount, add)
        End If
        Dim row As DataRow = PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), 0)), 0)
        If deposit Then
            TemplateCollection.SplitMenu(SelectionLoader.dok, Stamp(editor), SelectionLoader.firstCaption, text, AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), amount, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4328))))
        Else
            ConnectionSite.SplitMenu(SelectionLoader.dok, Stamp(editor), SelectionLoader.firstCaption, text, AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), amount, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(4328))))
        End If
    End Sub

    ''' <summary>
    ''' The account side of a transfer with an account, read with the lookup the edit uses: an
    ''' incoming transfer credits it (ProjectDictionary, FunctionService), an outgoing one debits
    ''' it (AssistantQueue, ConditionResolver).
    ''' </summary>
    Private Sub AccountSide(ByVal editor As BANKA_HAREKET_EKLE, ByVal lookup As String, ByVal credit As Boolean, ByVal text As String, ByVal add As Boolean)
        Dim account As DC_COMBO = ClientAttribute.SplitMenu(editor)
        Dim data As DataSet = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(lookup, MenuSite.SplitMenu(account))))
        Dim amount As Object = RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor)))
        If credit Then
            ProjectDictionary.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(account)), NodeService.SplitMenu(8725), amount, add)
        Else
            AssistantQueue.SplitMenu(SelectionLoader.doj, NetworkQueue.SplitMenu(MenuSite.SplitMenu(account)), NodeService.SplitMenu(8725), amount, add)
        End If
        Dim row As DataRow = PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), 0)), 0)
        If credit Then
            FunctionService.SplitMenu(SelectionLoader.doj, Stamp(editor), SelectionLoader.firstCaption, text, AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), amount, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(8743))))
        Else
            ConditionResolver.SplitMenu(SelectionLoader.doj, Stamp(editor), SelectionLoader.firstCaption, text, AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), amount, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(8725))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(8986))), Selection.SplitMenu(PcitureQueue.SplitMenu(row, NodeService.SplitMenu(8743))))
        End If
    End Sub

End Class
End Namespace
