Namespace TorvoRio
Partial Public Class Cls_Stok

    ''' <summary>
    ''' The card that STOK_KART_BILGILERI_GOSTER shows last; its statistics are read for it.
    ''' </summary>
    Private SECILI_STOK_ID As Long

    Private Const RESIM_KLASORU As String = "STOK"
    Private Const Uyari As String = "UYARI"
    Private Const msj_resim_buyuk_boyutlu As String = "Resmin boyutu 200 KB'dan büyük olamaz."

    ''' <summary>
    ''' The second cell of each definition row, under the grid's delete button column.
    ''' </summary>
    Private TUM_KAYITLAR As String

    ''' <summary>
    ''' The data set that each lookup fills in place of this empty one.
    ''' </summary>
    Private Function Bilgi_DataSet() As DataSet
        Return New DataSet
    End Function

    ''' <summary>
    ''' Whether a group combo holds a name.
    ''' </summary>
    Private Function Combo_Kontrol(ByVal METIN As String) As Boolean
        Return Trim(METIN) <> ""
    End Function

    Private Function Stok_Kartlari_Listesi() As DataSet
        Return New DataSet
    End Function

    ''' <summary>
    ''' The stock cards with their id, code and name (AD_STK); "0" gives every card.
    ''' </summary>
    Private Function Sorgu(ByVal STOK_ID As String) As DataSet
        If STOK_ID = "0" Then Return ElleFen.SelectionLoader.don.SORGU("SELECT ID, KODU, ADI AS AD_STK FROM TIGER3STOK ORDER BY ADI")
        Return ElleFen.SelectionLoader.don.SORGU("SELECT ID, KODU, ADI AS AD_STK FROM TIGER3STOK WHERE ID = @P0", CLng(STOK_ID))
    End Function

    ''' <summary>
    ''' Binds the combo to the table; the first column is the value.
    ''' </summary>
    Private Sub COMBOBOXA_AL(ByVal COMBO As ComboBox, ByVal TABLO As DataTable)
        COMBO.DataSource = TABLO
        COMBO.ValueMember = TABLO.Columns(0).ColumnName
    End Sub

    Private Sub Buttonsiz(ByVal COMBO As ComboBox, ByVal METIN As String)
        COMBO.Text = METIN
    End Sub

    ''' <summary>
    ''' Puts the blank entry with value 0 first and shows the KOLON column, so that SelectedValue 0 means
    ''' no stock is chosen.
    ''' </summary>
    Private Sub SENTINEL_COMBOBOX_LISTELE(ByVal COMBO As ComboBox, ByVal KOLON As String)
        Dim TABLO As DataTable = CType(COMBO.DataSource, DataTable)
        Dim SATIR As DataRow = TABLO.NewRow
        SATIR(0) = 0
        TABLO.Rows.InsertAt(SATIR, 0)
        COMBO.DisplayMember = KOLON
        COMBO.SelectedIndex = 0
    End Sub

End Class
End Namespace
