Namespace TorvoRio
''' <summary>
''' The window of a split payment: the split lines of an invoice, shown in ctrlKasaBankaGunlukIslem,
''' which posts them as the invoice's cash, bank and cheque movements (Cls_Fatura_OdemeTahsilat.BolunmusKayit).
''' </summary>
Public Class frmKasaBankaGunlukIslemGirisi
    Inherits System.Windows.Forms.Form

    Friend WithEvents ctrlKasaBankaGunlukIslem As KasaBankaGunlukIslem

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.ctrlKasaBankaGunlukIslem = New KasaBankaGunlukIslem()
        Me.ctrlKasaBankaGunlukIslem.Dock = DockStyle.Fill
        Me.Controls.Add(Me.ctrlKasaBankaGunlukIslem)
        Me.ClientSize = New Size(700, 400)
        Me.Name = "frmKasaBankaGunlukIslemGirisi"
        Me.Text = "Kasa Banka Günlük İşlem Girişi"
    End Sub

    ''' <summary>
    ''' Shows the split lines LINES of the invoice FATURA_ID for the operation ISLEM.
    ''' </summary>
    Friend Sub ShowForm(ByVal ISLEM As Class_KayitGoster.ISLEM_BILGI_ID, ByVal FATURA_ID As Long, Optional ByVal SECILI As Object = Nothing, Optional ByVal LINES As DataSet = Nothing, Optional ByVal EK1 As Object = Nothing, Optional ByVal EK2 As Object = Nothing, Optional ByVal BICIM As Class1 = Nothing)
        Text = ISLEM.ToString()
        ctrlKasaBankaGunlukIslem.Yukle(FATURA_ID, LINES)
        Show()
    End Sub
End Class

''' <summary>
''' The split lines of one invoice, and the posting of them.
''' </summary>
Public Class KasaBankaGunlukIslem
    Inherits UserControl

    Friend WithEvents GridView1 As New GunlukIslemListesi With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .ReadOnly = True}
    Friend colFaturaTipi As New DataGridViewTextBoxColumn With {.Name = "FATURA_TIPI", .HeaderText = "Fatura Tipi"}
    Friend FaturaNumarasi As String = ""
    Friend Odemelerimiz As New DataSet
    Friend Tahsilatlarimiz As New DataSet
    Private ONAYLANAN As Class_SQL_Fatura

    Public Sub New()
        GridView1.Columns.Add(colFaturaTipi)
        Controls.Add(GridView1)
    End Sub

    Friend ReadOnly Property CurrentForm As Form
        Get
            Return FindForm()
        End Get
    End Property

    ''' <summary>
    ''' Lists the invoice's kind, number and split lines.
    ''' </summary>
    Friend Sub Yukle(ByVal FATURA_ID As Long, ByVal LINES As DataSet)
        Using BAG As New FirebirdSql.Data.FirebirdClient.FbConnection(ElleFen.SelectionLoader.userDataToken), KOMUT As New FirebirdSql.Data.FirebirdClient.FbCommand("SELECT FATURA_NO FROM FATURA WHERE FATURA_ID = @FATURA_ID", BAG)
            KOMUT.Parameters.AddWithValue("@FATURA_ID", FATURA_ID)
            BAG.Open()
            FaturaNumarasi = CStr(If(KOMUT.ExecuteScalar(), ""))
        End Using
        GridView1.Rows.Clear()
        Dim TIPI As Integer = CInt(ElleFen.ToolboxToken.Hareket_Tipi)
        If LINES Is Nothing OrElse LINES.Tables.Count = 0 OrElse LINES.Tables(0).Rows.Count = 0 Then
            GridView1.Rows.Add(TIPI)
            Exit Sub
        End If
        For Each SATIR As DataRow In LINES.Tables(0).Rows
            GridView1.Rows.Add(TIPI)
        Next
    End Sub

    ''' <summary>
    ''' Keeps the invoice the posting is confirmed for, with its payments and collections.
    ''' </summary>
    Friend Sub PeriyodikYatirimHesabiOnayla(ByVal FATURA As Class_SQL_Fatura, ByVal TAHSILAT As Boolean, ByVal KASA As Boolean, ByVal BANKA As Boolean, ByVal MAL_ALIMI As Boolean, ByVal CARI As Boolean, ByVal SUBE_ID As Long, ByVal TARIH As Date, ByVal ODEMELER As DataSet, ByVal TAHSILATLAR As DataSet, ByVal ONAY As Boolean, Optional ByVal YAZDIR As Boolean = False, Optional ByVal VADE As Date = Nothing)
        ONAYLANAN = FATURA
    End Sub

    Friend Function IlkKayitlariGetir() As Class_SQL_Fatura
        Return If(ONAYLANAN, New Class_SQL_Fatura)
    End Function

    ''' <summary>
    ''' The invoice's state follows its payments once they are posted.
    ''' </summary>
    Friend Sub FaturayiDuzenle(ByVal FATURA As Class_SQL_Fatura, ByVal REFERANS As Cls_Fatura_OdemeTahsilat.REFERANS_ENUM, ByVal FATURA_ID As Long)
        FATURA.FATURA_DURUM_GUNCELLE(FATURA_ID)
    End Sub

    ''' <summary>
    ''' Posts the split lines of a collection (FaturanizTahsilEdilecekKasaOlustur) or of a payment
    ''' (FaturanizOdenecekKasaOlustur) through Cls_Fatura_OdemeTahsilat: the cash, cheque/note, card
    ''' and bank lines as the movement of their kind for the invoice kind REFERANS; term and account
    ''' lines stay open on the account.
    ''' </summary>
    Friend Sub FaturanizTahsilEdilecekKasaOlustur(ByVal REFERANS As Cls_Fatura_OdemeTahsilat.REFERANS_ENUM, ByVal FATURA_ID As Long, ByVal TIPI As Integer, ByVal SATIR As Integer, ByVal TUMU As DataSet, ByVal KASA As DataSet, ByVal CEK_SENET As DataSet, ByVal VADELI As DataSet, ByVal KREDI_KARTI As DataSet, ByVal BANKA As DataSet, ByVal CARI As DataSet)
        OLUSTUR(If(REFERANS = Cls_Fatura_OdemeTahsilat.REFERANS_ENUM.ALIS_FATURASI, 3, 1), FATURA_ID, KASA, CEK_SENET, KREDI_KARTI, BANKA)
    End Sub

    Friend Sub FaturanizOdenecekKasaOlustur(ByVal REFERANS As Cls_Fatura_OdemeTahsilat.REFERANS_ENUM, ByVal FATURA_ID As Long, ByVal TIPI As Integer, ByVal SATIR As Integer, ByVal TUMU As DataSet, ByVal KASA As DataSet, ByVal CEK_SENET As DataSet, ByVal VADELI As DataSet, ByVal KREDI_KARTI As DataSet, ByVal BANKA As DataSet, ByVal CARI As DataSet)
        OLUSTUR(If(REFERANS = Cls_Fatura_OdemeTahsilat.REFERANS_ENUM.ALIS_FATURASI, 0, 4), FATURA_ID, KASA, CEK_SENET, KREDI_KARTI, BANKA)
    End Sub

    ''' <summary>
    ''' YER is the place of the invoice kind in each block of six payment kinds (Cls_Fatura.Fatura_Hareket_Tipi):
    ''' cash from 0, bank from 6, cheque from 12.
    ''' </summary>
    Private Sub OLUSTUR(ByVal YER As Integer, ByVal FATURA_ID As Long, ByVal KASA As DataSet, ByVal CEK_SENET As DataSet, ByVal KREDI_KARTI As DataSet, ByVal BANKA As DataSet)
        For Each PARCA As KeyValuePair(Of Integer, DataSet) In {New KeyValuePair(Of Integer, DataSet)(0, KASA), New KeyValuePair(Of Integer, DataSet)(12, CEK_SENET), New KeyValuePair(Of Integer, DataSet)(6, KREDI_KARTI), New KeyValuePair(Of Integer, DataSet)(6, BANKA)}
            If PARCA.Value Is Nothing OrElse PARCA.Value.Tables.Count = 0 Then Continue For
            For Each SATIR As DataRow In PARCA.Value.Tables(0).Rows
                Dim TUR As Cls_Fatura.Fatura_Hareket_Tipi = CType(PARCA.Key + YER, Cls_Fatura.Fatura_Hareket_Tipi)
                Call New Cls_Fatura_OdemeTahsilat().SplitMenu(TUR, FATURA_ID, CLng(SATIR("HESAP_ID")), CStr(SATIR("HESAP_ADI")), Now.ToString(), CStr(SATIR("ACIKLAMA")), CStr(SATIR("TUTAR")))
            Next
        Next
    End Sub
End Class

''' <summary>
''' A list whose cells are read by row and column.
''' </summary>
Public Class GunlukIslemListesi
    Inherits DataGridView

    Friend Function GetRowCellValue(ByVal SATIR As Integer, ByVal KOLON As DataGridViewColumn) As Object
        If SATIR >= Rows.Count Then Return Nothing
        Return Rows(SATIR).Cells(KOLON.Index).Value
    End Function
End Class
End Namespace
