' Writes a padded text file built from selected rows of a loaded DataSet. TaraziDosyasinaYaz
' copies three columns of each qualifying row into a new DataTable and then hands that table to
' DegerleriAta. DegerleriAta derives the file path, opens a writer on it and appends padded fields
' per row to a StringBuilder. Along the way it runs the name columns through TaraziDegerHazirla
' and writes one builder per row.
Imports System.IO
Imports System.Text
Imports ElleFen

Namespace TorvoRio
Public Class Class_Terazi

    Dim Terazi As New Class1

    ''' <summary>
    ''' Makes thirteen NodeTable.SplitMenu calls in sequence, each taking the previous result, so
    ''' order matters: a later pair sees text produced by earlier ones. The first pair runs again
    ''' after four others. The result is returned and also written back through ByRef, and with no
    ''' As clause the return type is Object.
    ''' </summary>
    Private Function TaraziDegerHazirla(ByRef DonusturulecekDeger As String)

        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160540), NodeService.SplitMenu(145110))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160543), NodeService.SplitMenu(145092))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160546), NodeService.SplitMenu(145104))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160549), NodeService.SplitMenu(145143))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160552), NodeService.SplitMenu(145128))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160540), NodeService.SplitMenu(145110))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160555), NodeService.SplitMenu(145137))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160558), NodeService.SplitMenu(160561))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160564), NodeService.SplitMenu(160567))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160570), NodeService.SplitMenu(160573))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160576), NodeService.SplitMenu(160579))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160582), NodeService.SplitMenu(160585))
        DonusturulecekDeger = NodeTable.SplitMenu(DonusturulecekDeger, NodeService.SplitMenu(160588), NodeService.SplitMenu(160591))

        Return DonusturulecekDeger

    End Function

    Friend Sub TaraziDosyasinaYaz()

        Dim dSet As DataSet = SymbolScope.SplitMenu()
        dSet = BuilderSettings.SplitMenu(NodeService.SplitMenu(160594))
        Dim dTable As DataTable = OptionsStack.SplitMenu()

        ' The new columns are named with the same three NodeService values that are used to read
        ' the source rows, so each copied value lands in the column with that name.
        Dim BarkodAktarimColumn As DataColumn = TextFileAttribute.SplitMenu(DirectoryDictionary.SplitMenu(dTable), NodeService.SplitMenu(75440), StoreInfo.SplitMenu(VectorInfoPartitionSettings.SplitMenu()))
        Dim IsmiColumn As DataColumn = TextFileAttribute.SplitMenu(DirectoryDictionary.SplitMenu(dTable), NodeService.SplitMenu(50178), StoreInfo.SplitMenu(VectorInfoPartitionSettings.SplitMenu()))
        Dim VKODColumn As DataColumn = TextFileAttribute.SplitMenu(DirectoryDictionary.SplitMenu(dTable), NodeService.SplitMenu(75851), StoreInfo.SplitMenu(VectorInfoPartitionSettings.SplitMenu()))

        ' This becomes the inclusive upper bound of the For loop. If it falls below the start
        ' value, the body never runs and an empty table is passed on.
        Dim RowCount As Integer = ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dSet), IconSet.SplitMenu(58096)))) - IconSet.SplitMenu(58100)

        For RowIndex As Integer = IconSet.SplitMenu(58104) To RowCount Step IconSet.SplitMenu(58156)
            ' A value derived from the row's NodeService 75440 column is checked against
            ' SelectionLoader.dog.STOK_TERAZI_BAYRAK_KODU, and only rows that pass are copied. The
            ' source table is looked up again on every access.
            If DomainStack.SplitMenu(SymbolSerializer.SplitMenu(ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dSet), IconSet.SplitMenu(58108))), RowIndex), NodeService.SplitMenu(75440))), IconSet.SplitMenu(58112), IconSet.SplitMenu(58116)), SelectionLoader.dog.STOK_TERAZI_BAYRAK_KODU, IconSet.SplitMenu(58120) <> 0) = IconSet.SplitMenu(58124) Then

                Dim Satirlar As DataRowCollection = ElleFen.FileStream.SplitMenu(dTable)
                Dim Degerler As Object() = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(58128))
                Degerler(IconSet.SplitMenu(58132)) = ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dSet), IconSet.SplitMenu(58136))), RowIndex), NodeService.SplitMenu(75440)))
                Degerler(IconSet.SplitMenu(58140)) = ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dSet), IconSet.SplitMenu(58144))), RowIndex), NodeService.SplitMenu(50178)))
                Degerler(IconSet.SplitMenu(58148)) = ResourceResolver.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(dSet), IconSet.SplitMenu(58152))), RowIndex), NodeService.SplitMenu(75851)))
                Dim YeniSatir As DataRow = MemoryInfo.SplitMenu(Satirlar, Degerler)

            End If

        Next


        ' This runs whatever the number of matched rows, so the writer is opened even for an empty
        ' table.
        DegerleriAta(dTable)

    End Sub

    Private Sub DegerleriAta(ByVal dTable As DataTable)

        Dim TaraziPath As String = PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(160758))
        ' The step on the path runs only when this check is true, and always before the writer
        ' opens that path.
        If SymbolSet.SplitMenu(TaraziPath) Then
            PageTable.SplitMenu(TaraziPath)
        End If

        Dim filtrelendi As EnumerableRowCollection(Of DataRow) = FormEditor.SplitMenu(dTable)
        ' The projection returns each row unchanged, so gv yields exactly the rows that
        ' FormEditor.SplitMenu produced.
        Dim gv As EnumerableRowCollection(Of DataRow) = filtrelendi.Select(Function(Satir As DataRow) Satir)

        Dim SBTarazi As StringBuilder = BuilderSite.SplitMenu()
        Using DosyaTarazi As StreamWriter = BitmapSet.SplitMenu(TaraziPath)
            For Each Tarazi As DataRow In gv
                ' The pad count is the fixed IconSet width minus the length of the column at
                ' 58168, while the appended text comes from the column at 58160.
                DriveSettings.SplitMenu(SBTarazi, NodeService.SplitMenu(160791), LineManager.SplitMenu(ClientScope.SplitMenu(Tarazi, IconSet.SplitMenu(58160)), FormLoader.SplitMenu(IconSet.SplitMenu(58164) - CommandSite.SplitMenu(ResourceResolver.SplitMenu(ClientScope.SplitMenu(Tarazi, IconSet.SplitMenu(58168)))))))

                Dim Isim As String = Selection.SplitMenu(ClientScope.SplitMenu(Tarazi, IconSet.SplitMenu(58172)))
                ' Because the argument is ByRef, Isim also holds the converted text afterwards,
                ' and the next line stores that text into the row.
                Dim IsimSonuc As Object = TaraziDegerHazirla(Isim)
                DirectoryManager.SplitMenu(Tarazi, IconSet.SplitMenu(58176), Isim)
                Dim IsimSol As String = NodeContext.SplitMenu(Selection.SplitMenu(IsimSonuc), IconSet.SplitMenu(58180))
                Dim IsimUzunluk As Integer = IconSet.SplitMenu(58184)
                Isim = Selection.SplitMenu(ClientScope.SplitMenu(Tarazi, IconSet.SplitMenu(58188)))
                IsimSonuc = TaraziDegerHazirla(Isim)
                DirectoryManager.SplitMenu(Tarazi, IconSet.SplitMenu(58192), Isim)
                ' The text appended is IsimSol from the first name, but the pad count is
                ' IsimUzunluk minus a length taken from the second name's result.
                DriveSettings.SplitMenu(SBTarazi, NodeService.SplitMenu(160791), PageInvoker.SplitMenu(IsimSol, FormLoader.SplitMenu(IsimUzunluk - CommandSite.SplitMenu(MenuStack.SplitMenu(NodeContext.SplitMenu(Selection.SplitMenu(IsimSonuc), IconSet.SplitMenu(58196)))))))

                ' The pad here comes from the length of the formatted value, so number
                ' formatting that adds digits or separators keeps this field at its width.
                Dim FiyatMetni As String = DirectoryResolver.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(Tarazi, IconSet.SplitMenu(58200))), IconSet.SplitMenu(58204), CType(IconSet.SplitMenu(58208), TriState), CType(IconSet.SplitMenu(58212), TriState), CType(IconSet.SplitMenu(58216), TriState))
                DriveSettings.SplitMenu(SBTarazi, NodeService.SplitMenu(160791), PageInvoker.SplitMenu(FiyatMetni, FormLoader.SplitMenu(IconSet.SplitMenu(58220) - CommandSite.SplitMenu(FiyatMetni))))

                IconType.SplitMenu(DosyaTarazi, SBTarazi)
                ' A fresh builder for each row means each write carries only that row's fields.
                ' The Using block closes the writer even if a row throws.
                SBTarazi = BuilderSite.SplitMenu()
            Next
        End Using

    End Sub

End Class

End Namespace
