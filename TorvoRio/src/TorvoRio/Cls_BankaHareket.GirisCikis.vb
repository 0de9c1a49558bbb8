' Records banking-movement operations against shared SelectionLoader state, using values read from
' the default instance of the BANKA_HAREKET_EKLE form. Each procedure runs in the same order. It
' logs the operation through SelectionLoader.IslemKaydet, builds a DataSet from a string put
' together with LineManager or StubList, and hands SelectionLoader.dok plus form values to a
' routine. It then passes the resulting Class_SQL_Banka to a final routine with a combined date
' string and values read out of the DataSet. DisposeOptions makes two such passes from form values
' alone, while SplitMenu and ClearContext work from a record key and first fill
' SelectionLoader.dpd. All text and numeric constants come from NodeService.SplitMenu and
' IconSet.SplitMenu lookups by integer.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_BankaHareket

    ''' <summary>
    ''' Runs two passes that need no record key. The first uses the form value from MethodList and
    ''' ends in ConnectionSite; the second uses the value from GroupSite and ends in
    ''' TemplateCollection.
    ''' </summary>
    Friend Sub DisposeOptions()
        ' My.Forms yields the project's default instance, so every value below is read from that
        ' shared form object.
        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        Dim operationText As String = NodeService.SplitMenu(203497)
        Dim moduleText As String = NodeService.SplitMenu(202886)
        ' These three IconSet numbers are the info id, view kind and record id given to
        ' IslemKaydet; the first two are cast to its enum types there.
        Dim infoId As Integer = IconSet.SplitMenu(63632)
        Dim viewKind As Integer = IconSet.SplitMenu(63636)
        Dim recordId As Long = IconSet.SplitMenu(63640)
        Dim data As DataSet
        ' The date comes from the form through ActionEditor and PageStack. dateText is one
        ' formatting of it, and the last IslemKaydet argument is another, made through
        ' TextFileTable.
        Dim entryDate As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        Dim dateText As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(entryDate))
        entryDate = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        ' Logging comes before any data work, so the entry is already written if a later step
        ' throws.
        SelectionLoader.IslemKaydet(operationText, moduleText, CType(infoId, Class_KayitGoster.ISLEM_BILGI_ID), CType(viewKind, SelectionLoader.ViewSerializer), recordId, dateText, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(entryDate)))
        data = SymbolScope.SplitMenu()
        ' The string joins a NodeService text, the MethodList value taken through MenuSite, and a
        ' closing text with two LineManager calls. BuilderSettings turns it into the DataSet.
        data = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NodeService.SplitMenu(2067))))
        ' The last argument is True only when the IconSet number is non-zero. The value before it
        ' combines nextVersion with a form value through RegistryQueue.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), IconSet.SplitMenu(63644) <> 0)
        ' dok is copied only after the call that received it, so bankSql holds the object as that
        ' call left it.
        Dim bankSql As Class_SQL_Banka = SelectionLoader.dok
        entryDate = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        ' dateValue is built from the ActionEditor date. entryDate is then switched to the
        ' ConnectionService date before StubList. The combined string is therefore the
        ' ActionEditor date, joinText, then the ConnectionService date, and reordering these lines
        ' would move the dates.
        Dim dateValue As String = DriveEditor.SplitMenu(FileManager.SplitMenu(entryDate))
        Dim joinText As String = NodeService.SplitMenu(1259)
        entryDate = PageStack.SplitMenu(ConnectionService.SplitMenu(editor))
        ' Each of the last three arguments reads one value from data. The chain picks a position
        ' with two IconSet numbers and a field with a NodeService text, then converts the value
        ' with NetworkQueue or Selection.
        ConnectionSite.SplitMenu(bankSql, StubList.SplitMenu(dateValue, joinText, EditorInfo.SplitMenu(entryDate)), SelectionLoader.firstCaption, NodeService.SplitMenu(203472), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), IconSet.SplitMenu(63648))), IconSet.SplitMenu(63652)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), IconSet.SplitMenu(63656))), IconSet.SplitMenu(63660)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), IconSet.SplitMenu(63664))), IconSet.SplitMenu(63668)), NodeService.SplitMenu(4328))))
        data = SymbolScope.SplitMenu()
        ' The second pass repeats the first with the GroupSite value in place of MethodList. It
        ' uses Registry and TemplateCollection where the first pass used StreamTable and
        ' ConnectionSite.
        data = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(GroupSite.SplitMenu(editor))), NodeService.SplitMenu(2067))))
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(GroupSite.SplitMenu(editor))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), IconSet.SplitMenu(63672) <> 0)
        ' Captured after Registry for the same reason as bankSql.
        Dim groupSql As Class_SQL_Banka = SelectionLoader.dok
        entryDate = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        Dim groupDateValue As String = DriveEditor.SplitMenu(FileManager.SplitMenu(entryDate))
        Dim groupJoinText As String = NodeService.SplitMenu(1259)
        ' The same date switch as in the first pass supplies the second date of the combined
        ' string.
        entryDate = PageStack.SplitMenu(ConnectionService.SplitMenu(editor))
        TemplateCollection.SplitMenu(groupSql, StubList.SplitMenu(groupDateValue, groupJoinText, EditorInfo.SplitMenu(entryDate)), SelectionLoader.firstCaption, NodeService.SplitMenu(203447), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), IconSet.SplitMenu(63676))), IconSet.SplitMenu(63680)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), IconSet.SplitMenu(63684))), IconSet.SplitMenu(63688)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(data), IconSet.SplitMenu(63692))), IconSet.SplitMenu(63696)), NodeService.SplitMenu(4328))))
        editor = FormFactoryPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Handles one movement record given by recordKey. It derives a number from the key and logs
    ''' the operation under it, loads the movement's DataSet, runs a line pass from the form, and
    ''' calls OptionsAttribute with an id read from the movement data.
    ''' </summary>
    Friend Sub SplitMenu(ByVal recordKey As Long)

        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' SonNumaraGetir receives the key and two NodeService texts. Its result goes into the
        ' shared dpd field first because dgv copies it below, and IslemKaydet logs that number
        ' rather than recordKey.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(recordKey, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))
        Dim operationText As String = NodeService.SplitMenu(203556)
        Dim moduleText As String = NodeService.SplitMenu(202886)
        Dim infoId As Integer = IconSet.SplitMenu(63700)
        Dim viewKind As Integer = IconSet.SplitMenu(63704)
        Dim dgv As Long = SelectionLoader.dpd
        Dim movementData, lineData As DataSet
        Dim entryDate As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        Dim dateText As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(entryDate))
        entryDate = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        SelectionLoader.IslemKaydet(operationText, moduleText, CType(infoId, Class_KayitGoster.ISLEM_BILGI_ID), CType(viewKind, SelectionLoader.ViewSerializer), dgv, dateText, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(entryDate)))
        movementData = SymbolScope.SplitMenu()
        ' StubList joins a NodeService text, recordKey converted by DeviceResolver, and a closing
        ' text. The movement DataSet therefore depends on the key, not on the form.
        movementData = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(203593), DeviceResolver.SplitMenu(recordKey), NodeService.SplitMenu(2067)))
        ' Registry receives two different fields of movementData here instead of form values; the
        ' second one is combined with nextVersion through RegistryQueue.
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(movementData), IconSet.SplitMenu(63708))), IconSet.SplitMenu(63712)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(Me.nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(movementData), IconSet.SplitMenu(63716))), IconSet.SplitMenu(63720)), NodeService.SplitMenu(89165)))), IconSet.SplitMenu(63724) <> 0)
        lineData = SymbolScope.SplitMenu()
        ' This pass follows DisposeOptions' first pass but has its own leading text. Its result is
        ' kept in lineData so that movementData is still available for foundId.
        lineData = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(203328), MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NodeService.SplitMenu(2067))))
        Registry.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), IconSet.SplitMenu(63728) <> 0)
        Dim bankSql As Class_SQL_Banka = SelectionLoader.dok
        ' foundId is read from movementData with the same NodeService text that becomes keyField
        ' and that was passed to SonNumaraGetir, so the id and its field name reach
        ' OptionsAttribute together.
        Dim foundId As Long = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(movementData), IconSet.SplitMenu(63732))), IconSet.SplitMenu(63736)), NodeService.SplitMenu(61559)))
        Dim keyField As String = NodeService.SplitMenu(61559)
        entryDate = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        Dim dateValue As String = DriveEditor.SplitMenu(FileManager.SplitMenu(entryDate))
        Dim joinText As String = NodeService.SplitMenu(1259)
        entryDate = PageStack.SplitMenu(ConnectionService.SplitMenu(editor))
        ' OptionsAttribute receives the Class_SQL_Banka from the line pass, the id and key pair,
        ' the combined date string, SelectionLoader.firstCaption, and three values read from
        ' lineData.
        OptionsAttribute.SplitMenu(bankSql, foundId, keyField, StubList.SplitMenu(dateValue, joinText, EditorInfo.SplitMenu(entryDate)), SelectionLoader.firstCaption, NodeService.SplitMenu(202897), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(lineData), IconSet.SplitMenu(63740))), IconSet.SplitMenu(63744)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(lineData), IconSet.SplitMenu(63748))), IconSet.SplitMenu(63752)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(lineData), IconSet.SplitMenu(63756))), IconSet.SplitMenu(63760)), NodeService.SplitMenu(4328))))

        editor = FormFactoryPartitionSettings.nextVersion
    End Sub

    ''' <summary>
    ''' Follows SplitMenu's steps for a record key, with these differences. Both data calls use
    ''' StreamTable instead of Registry, and the RegistryQueue argument reads a different
    ''' movementData field. The line query uses the same leading text as DisposeOptions, and the
    ''' procedure ends in TextFileLayout.
    ''' </summary>
    Friend Sub ClearContext(ByVal recordKey As Long)

        Dim editor As BANKA_HAREKET_EKLE = My.Forms.BANKA_HAREKET_EKLE
        ' As in SplitMenu, dpd must be set here before dgv copies it for the log entry.
        SelectionLoader.dpd = SelectionLoader.SonNumaraGetir(recordKey, NodeService.SplitMenu(61559), NodeService.SplitMenu(165074))
        Dim operationText As String = NodeService.SplitMenu(203733)
        Dim moduleText As String = NodeService.SplitMenu(202886)
        Dim infoId As Integer = IconSet.SplitMenu(63764)
        Dim viewKind As Integer = IconSet.SplitMenu(63768)
        Dim dgv As Long = SelectionLoader.dpd
        Dim movementData, lineData As DataSet
        Dim entryDate As DateTime = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        Dim dateText As String = FunctionInvoker.SplitMenu(OptionsLoader.SplitMenu(entryDate))
        entryDate = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        SelectionLoader.IslemKaydet(operationText, moduleText, CType(infoId, Class_KayitGoster.ISLEM_BILGI_ID), CType(viewKind, SelectionLoader.ViewSerializer), dgv, dateText, FunctionInvoker.SplitMenu(TextFileTable.SplitMenu(entryDate)))
        movementData = SymbolScope.SplitMenu()
        movementData = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(203593), DeviceResolver.SplitMenu(recordKey), NodeService.SplitMenu(2067)))
        ' The movement values go to StreamTable. The flag is again True only for a non-zero
        ' IconSet number.
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(movementData), IconSet.SplitMenu(63772))), IconSet.SplitMenu(63776)), NodeService.SplitMenu(61463))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(Me.nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(movementData), IconSet.SplitMenu(63780))), IconSet.SplitMenu(63784)), NodeService.SplitMenu(61508)))), IconSet.SplitMenu(63788) <> 0)
        lineData = SymbolScope.SplitMenu()
        lineData = BuilderSettings.SplitMenu(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(4093), MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NodeService.SplitMenu(2067))))
        StreamTable.SplitMenu(SelectionLoader.dok, NetworkQueue.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(editor))), NodeService.SplitMenu(4257), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), IconSet.SplitMenu(63792) <> 0)
        Dim bankSql As Class_SQL_Banka = SelectionLoader.dok
        ' foundId must come from movementData, not lineData, so that it matches keyField and the
        ' key given to SonNumaraGetir.
        Dim foundId As Long = NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(movementData), IconSet.SplitMenu(63796))), IconSet.SplitMenu(63800)), NodeService.SplitMenu(61559)))
        Dim keyField As String = NodeService.SplitMenu(61559)
        entryDate = PageStack.SplitMenu(ActionEditor.SplitMenu(editor))
        Dim dateValue As String = DriveEditor.SplitMenu(FileManager.SplitMenu(entryDate))
        Dim joinText As String = NodeService.SplitMenu(1259)
        entryDate = PageStack.SplitMenu(ConnectionService.SplitMenu(editor))
        ' TextFileLayout takes the same argument layout as OptionsAttribute in SplitMenu, with its
        ' own NodeService text.
        TextFileLayout.SplitMenu(bankSql, foundId, keyField, StubList.SplitMenu(dateValue, joinText, EditorInfo.SplitMenu(entryDate)), SelectionLoader.firstCaption, NodeService.SplitMenu(202941), AssemblyInfo.SplitMenu(TextFileManager.SplitMenu(editor)), RegistryQueue.SplitMenu(Me.nextVersion, AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(editor))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(lineData), IconSet.SplitMenu(63804))), IconSet.SplitMenu(63808)), NodeService.SplitMenu(4257))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(lineData), IconSet.SplitMenu(63812))), IconSet.SplitMenu(63816)), NodeService.SplitMenu(4274))), Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(lineData), IconSet.SplitMenu(63820))), IconSet.SplitMenu(63824)), NodeService.SplitMenu(4328))))
        editor = FormFactoryPartitionSettings.nextVersion
    End Sub

End Class
End Namespace
