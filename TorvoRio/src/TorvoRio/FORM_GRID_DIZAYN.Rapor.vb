Namespace TorvoRio
Partial Public Class FORM_GRID_DIZAYN

    ''' <summary>
    ''' The stored layouts of the lists (read at start-up into ConditionScope), shown in the design grid: one row per
    ''' stored column (its name and caption) in its stored order.
    ''' </summary>
    Private NotInheritable Class GRID_AYARLARI

        Friend Shared Sub FATURA_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.bzh, TEMIZLE)
        End Sub

        Friend Shared Sub STOK_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.firstCaption, TEMIZLE)
        End Sub

        Friend Shared Sub STOK_SECIM_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.queryList, TEMIZLE)
        End Sub

        Friend Shared Sub CARI_ANA_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.messageID, TEMIZLE)
        End Sub

        Friend Shared Sub CARI_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.firstSession, TEMIZLE)
        End Sub

        Friend Shared Sub KASA_ANA_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.rootCancel, TEMIZLE)
        End Sub

        Friend Shared Sub BANKA_ANA_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.previousPath, TEMIZLE)
        End Sub

        Friend Shared Sub BANKA_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.dataEnabled, TEMIZLE)
        End Sub

        Friend Shared Sub CEK_SENET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.versionLength, TEMIZLE)
        End Sub

        Friend Shared Sub FATURA_ANA_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.keywordsDisposed, TEMIZLE)
        End Sub

        Friend Shared Sub GIDER_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.windowList, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_BANKA_BAKIYE_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.nextLine, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_BANKA_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.parentQuery, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_CARI_BAKIYE_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.colorMap, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_CARI_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.idCount, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_STOK_ENVANTER_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.uriCollection, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_STOK_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.message, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_KASA_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.cancelAvailable, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_CEK_SENET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.nodeCount, TEMIZLE)
        End Sub

        Friend Shared Sub RAPOR_FATURA_HAREKET_DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal TEMIZLE As Boolean)
            DIZAYN_UYGULA(DGV, ElleFen.ConditionScope.queryInstance, TEMIZLE)
        End Sub

        ''' <summary>A layout kept in LISTE_DIZAYN_BILGILERI: F3 the column, F4 its caption, F5 its place; other layouts show no rows.</summary>
        Private Shared Sub DIZAYN_UYGULA(ByVal DGV As DataGridView, ByVal DIZAYN As DataSet, ByVal TEMIZLE As Boolean)
            If TEMIZLE Then DGV.Rows.Clear()
            If DIZAYN Is Nothing OrElse DIZAYN.Tables.Count = 0 OrElse Not DIZAYN.Tables(0).Columns.Contains("F3") Then Exit Sub
            For Each SATIR As DataRow In DIZAYN.Tables(0).Select("", "F5")
                DGV.Rows.Add(SATIR("F3"), SATIR("F4"))
            Next
        End Sub

    End Class

    ''' <summary>
    ''' Lists in DGV_DATA the columns of the list (name, caption) that can be added to its layout: those that the saved
    ''' column list names (names separated by ;), or all of them while none is saved.
    ''' </summary>
    Private Sub GRID_KOLON_AYARI(ByVal KOLONLAR As String, ByVal GRID As DataGridView)
        Dim SECILI As String() = KOLONLAR.Split(";"c)
        DGV_DATA.Rows.Clear()
        For Each KOLON As DataGridViewColumn In GRID.Columns
            If KOLONLAR = "" OrElse Array.IndexOf(SECILI, KOLON.Name) >= 0 Then DGV_DATA.Rows.Add(KOLON.Name, KOLON.HeaderText)
        Next
    End Sub

    ''' <summary>The saved theme of the list: the name of the colour its layout is shown in; none keeps the grid's own.</summary>
    Private Sub GRID_TEMA_UYGULA(ByVal TEMA As String)
        If TEMA <> "" Then DGV_VIEW.DefaultCellStyle.BackColor = Color.FromName(TEMA)
    End Sub

End Class
End Namespace
