Imports ElleFen

Namespace TorvoRio
Partial Public Class Class_DataGrid_Dizayn

    Public Function FATURA_LISTESI_DIZAYN_OKU() As DataSet
        Dim ds As New DataSet
        Dim dt As New DataSet
        ds = ElleFen.SorguDataSet("")
        If ds.Tables(0).Rows.Count = 0 Then
            Dim CRS As Long = 0
            Dim COLUMN_INISIALIZE As New ArrayList
            Dim COLUMN_TITLE As New ArrayList
            Dim IsLemTarihi_CI As Integer = COLUMN_INISIALIZE.Add("IsLemTarihi")
            Dim Fisno_CI As Integer = COLUMN_INISIALIZE.Add("Fisno")
            Dim FaturaTarihi_CI As Integer = COLUMN_INISIALIZE.Add("FaturaTarihi")
            Dim FaturaSaati_CI As Integer = COLUMN_INISIALIZE.Add("FaturaSaati")
            Dim PARABIRIMI_CI As Integer = COLUMN_INISIALIZE.Add("PARABIRIMI")
            Dim DOVIZKURU_CI As Integer = COLUMN_INISIALIZE.Add("DOVIZKURU")
            Dim FaturaIrsaliyeNo_CI As Integer = COLUMN_INISIALIZE.Add("FaturaIrsaliyeNo")
            Dim SirketUnvani_CI As Integer = COLUMN_INISIALIZE.Add("SirketUnvani")
            Dim Adi_CI As Integer = COLUMN_INISIALIZE.Add("Adi")
            Dim Soyadi_CI As Integer = COLUMN_INISIALIZE.Add("Soyadi")
            Dim TCKIMLIKNO_CI As Integer = COLUMN_INISIALIZE.Add("TCKIMLIKNO")
            Dim ILI_CI As Integer = COLUMN_INISIALIZE.Add("ILI")
            Dim VERGIDAIRESI_CI As Integer = COLUMN_INISIALIZE.Add("VERGIDAIRESI")
            Dim VERGINO_CI As Integer = COLUMN_INISIALIZE.Add("VERGINO")
            Dim GRUBU_CI As Integer = COLUMN_INISIALIZE.Add("GRUBU")
            Dim ACIKLAMA_CI As Integer = COLUMN_INISIALIZE.Add("ACIKLAMA")
            Dim IsLemTarihi_CT As Integer = COLUMN_TITLE.Add("İşlem Tarihi")
            Dim Fisno_CT As Integer = COLUMN_TITLE.Add("Fiş No")
            Dim FaturaTarihi_CT As Integer = COLUMN_TITLE.Add("Fatura Tarihi")
            Dim FaturaSaati_CT As Integer = COLUMN_TITLE.Add("Saati")
            Dim PARABIRIMI_CT As Integer = COLUMN_TITLE.Add("P.Birimi")
            Dim DOVIZKURU_CT As Integer = COLUMN_TITLE.Add("D.Kuru")
            Dim FaturaIrsaliyeNo_CT As Integer = COLUMN_TITLE.Add("İrsaliye No")
            Dim SirketUnvani_CT As Integer = COLUMN_TITLE.Add("Ünvanı")
            Dim Adi_CT As Integer = COLUMN_TITLE.Add("Adı")
            Dim Soyadi_CT As Integer = COLUMN_TITLE.Add("Soyadı")
            Dim TCKIMLIKNO_CT As Integer = COLUMN_TITLE.Add("TC Kimlik No")
            Dim ILI_CT As Integer = COLUMN_TITLE.Add("İli")
            Dim VERGIDAIRESI_CT As Integer = COLUMN_TITLE.Add("Vergi Dairesi")
            Dim VERGINO_CT As Integer = COLUMN_TITLE.Add("Vergi No")
            Dim GRUBU_CT As Integer = COLUMN_TITLE.Add("Tipi")
            Dim ACIKLAMA_CT As Integer = COLUMN_TITLE.Add("Açıklama")
            Dim MAXINDEXSAYISI As Integer = COLUMN_INISIALIZE.Count - 1
            For T As Integer = 0 To MAXINDEXSAYISI Step 1
                dt = ElleFen.SorguDataSet("" & COLUMN_INISIALIZE(T) & "" & COLUMN_TITLE(T) & "" & T + 1 & "")
            Next
            dt = ElleFen.SorguDataSet("")
        End If
        ds = ElleFen.SorguDataSet("")
        Return ds
    End Function

    Public Sub GIDER_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        Dim ds As New DataSet
        If SIFIRLA = True Then
            ds = ElleFen.SorguDataSet("")
            ConditionScope.windowList = GIDER_HAREKETLER_LISTESI_DIZAYN_OKU()
        Else
            Dim dt As New DataSet
            dt = ElleFen.SorguDataSet("")
            Dim COLUMN_LENGHT As Integer = DGV.Rows.Count - 1
            For T As Integer = 0 To COLUMN_LENGHT
                ds = ElleFen.SorguDataSet("" & DGV.Rows(T).Cells(0).Value & "")
                If ds.Tables(0).Rows.Count = 0 Then Continue For
                dt = ElleFen.SorguDataSet("" & DGV.Rows(T).Cells(1).Value & "" & T + 1 & "" & DGV.Rows(T).Cells(0).Value & "")
            Next
            ConditionScope.windowList = GIDER_HAREKETLER_LISTESI_DIZAYN_OKU()
        End If
    End Sub

    Public Sub GIDER_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        Dim ds As New DataSet
        Dim dt As New DataSet
        Dim MAXINDEXSAYISI As Integer = DGV.Columns.Count - 1
        For T As Integer = 0 To MAXINDEXSAYISI
            ds = ElleFen.SorguDataSet("" & DGV.Columns(T).Name & "")
            If ds.Tables(0).Rows.Count = 0 Then Continue For
            Dim DEGERLER00(8) As String
            DEGERLER00(0) = ""
            DEGERLER00(1) = DGV.Columns(T).HeaderText
            DEGERLER00(2) = ""
            DEGERLER00(3) = CStr(DGV.Columns(T).Width)
            DEGERLER00(4) = ""
            DEGERLER00(5) = CStr(T + 1)
            DEGERLER00(6) = ""
            DEGERLER00(7) = DGV.Columns(T).Name
            DEGERLER00(8) = ""
            dt = ElleFen.SorguDataSet(String.Concat(DEGERLER00))
        Next
        ConditionScope.windowList = GIDER_HAREKETLER_LISTESI_DIZAYN_OKU()
    End Sub

    Public Function GIDER_HAREKETLER_LISTESI_DIZAYN_OKU() As DataSet
        Dim ds As New DataSet
        Dim dt As New DataSet
        ds = ElleFen.SorguDataSet("")
        If ds.Tables(0).Rows.Count = 0 Then
            Dim CRS As Long = 0
            Dim COLUMN_INISIALIZE As New ArrayList
            Dim COLUMN_TITLE As New ArrayList
            Dim KullaniciAdi_CI As Integer = COLUMN_INISIALIZE.Add("KullaniciAdi")
            Dim SIRANO_CI As Integer = COLUMN_INISIALIZE.Add("SIRANO")
            Dim HAREKET_CI As Integer = COLUMN_INISIALIZE.Add("HAREKET")
            Dim ISLEMTARIHI_CI As Integer = COLUMN_INISIALIZE.Add("ISLEMTARIHI")
            Dim TARIH_CI As Integer = COLUMN_INISIALIZE.Add("TARIH")
            Dim SAAT_CI As Integer = COLUMN_INISIALIZE.Add("SAAT")
            Dim PARABIRIMI_CI As Integer = COLUMN_INISIALIZE.Add("PARABIRIMI")
            Dim DOVIZKURU_CI As Integer = COLUMN_INISIALIZE.Add("DOVIZKURU")
            Dim BaglantiTuru_CI As Integer = COLUMN_INISIALIZE.Add("BaglantiTuru")
            Dim BaglantiAdi_CI As Integer = COLUMN_INISIALIZE.Add("BaglantiAdi")
            Dim TeminatTipi_CI As Integer = COLUMN_INISIALIZE.Add("TeminatTipi")
            Dim TeminatDurumu_CI As Integer = COLUMN_INISIALIZE.Add("TeminatDurumu")
            Dim TeminatIslemTarihi_CI As Integer = COLUMN_INISIALIZE.Add("TeminatIslemTarihi")
            Dim TeminatIsareti_CI As Integer = COLUMN_INISIALIZE.Add("TeminatIsareti")
            Dim Kolon15_CI As Integer = COLUMN_INISIALIZE.Add("")
            Dim TeminatAlacakTutari_CI As Integer = COLUMN_INISIALIZE.Add("TeminatAlacakTutari")
            Dim KAYITTARIHI_CI As Integer = COLUMN_INISIALIZE.Add("KAYITTARIHI")
            Dim KAYITSAATI_CI As Integer = COLUMN_INISIALIZE.Add("KAYITSAATI")
            Dim Kolon19_CI As Integer = COLUMN_INISIALIZE.Add("")
            Dim Kolon20_CI As Integer = COLUMN_INISIALIZE.Add("")
            Dim Kolon21_CI As Integer = COLUMN_INISIALIZE.Add("")
            Dim KullaniciAdi_CT As Integer = COLUMN_TITLE.Add("Kullanıcı Adı")
            Dim SIRANO_CT As Integer = COLUMN_TITLE.Add("Sıra No")
            Dim HAREKET_CT As Integer = COLUMN_TITLE.Add("Hareket")
            Dim ISLEMTARIHI_CT As Integer = COLUMN_TITLE.Add("İşlem Tarihi")
            Dim TARIH_CT As Integer = COLUMN_TITLE.Add("Belge Tarihi")
            Dim SAAT_CT As Integer = COLUMN_TITLE.Add("Saati")
            Dim PARABIRIMI_CT As Integer = COLUMN_TITLE.Add("Para Birimi")
            Dim DOVIZKURU_CT As Integer = COLUMN_TITLE.Add("Döviz Kuru")
            Dim BaglantiTuru_CT As Integer = COLUMN_TITLE.Add("Bağlantı Türü")
            Dim BaglantiAdi_CT As Integer = COLUMN_TITLE.Add("Bağlantı Adı")
            Dim TeminatTipi_CT As Integer = COLUMN_TITLE.Add("Teminat Türü")
            Dim TeminatDurumu_CT As Integer = COLUMN_TITLE.Add("Teminat Durumu")
            Dim TeminatIslemTarihi_CT As Integer = COLUMN_TITLE.Add("Teminat İşlem Tarihi")
            Dim TeminatIsareti_CT As Integer = COLUMN_TITLE.Add("Teminat İşareti")
            Dim Baslik15_CT As Integer = COLUMN_TITLE.Add("")
            Dim TeminatAlacakTutari_CT As Integer = COLUMN_TITLE.Add("Teminat Alacak Tutarı")
            Dim KAYITTARIHI_CT As Integer = COLUMN_TITLE.Add("Kayıt Tarihi")
            Dim KAYITSAATI_CT As Integer = COLUMN_TITLE.Add("Kayıt Saati")
            Dim Baslik19_CT As Integer = COLUMN_TITLE.Add("")
            Dim Baslik20_CT As Integer = COLUMN_TITLE.Add("")
            Dim Baslik21_CT As Integer = COLUMN_TITLE.Add("")
            Dim MAXINDEXSAYISI As Integer = COLUMN_INISIALIZE.Count - 1
            For T As Integer = 0 To MAXINDEXSAYISI Step 1
                dt = ElleFen.SorguDataSet("" & COLUMN_INISIALIZE(T) & "" & COLUMN_TITLE(T) & "" & T + 1 & "")
            Next
            dt = ElleFen.SorguDataSet("")
        End If
        ds = ElleFen.SorguDataSet("")
        Return ds
    End Function

    Public Sub RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_OLUSTUR(ByVal DGV As DataGridView, ByVal SIFIRLA As Boolean)
        Dim ds As New DataSet
        If SIFIRLA = True Then
            ds = ElleFen.SorguDataSet("")
            ConditionScope.nextLine = RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_OKU()
        Else
            Dim dt As New DataSet
            dt = ElleFen.SorguDataSet("")
            Dim COLUMN_LENGHT As Integer = DGV.Rows.Count - 1
            For idx As Integer = 0 To COLUMN_LENGHT
                ds = ElleFen.SorguDataSet("" & DGV.Rows(idx).Cells(0).Value & "")
                If ds.Tables(0).Rows.Count = 0 Then Continue For
                dt = ElleFen.SorguDataSet("" & DGV.Rows(idx).Cells(1).Value & "" & idx + 1 & "" & DGV.Rows(idx).Cells(0).Value & "")
            Next
            ConditionScope.nextLine = RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_OKU()
        End If
    End Sub

    Public Sub RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_GUNCELLE(ByVal DGV As DataGridView)
        Dim ds As New DataSet
        Dim dt As New DataSet
        Dim MAXINDEXSAYISI As Integer = DGV.Columns.Count - 1
        For idx As Integer = 0 To MAXINDEXSAYISI
            ds = ElleFen.SorguDataSet("" & DGV.Columns(idx).Name & "")
            If ds.Tables(0).Rows.Count = 0 Then Continue For
            Dim DEGERLER00(8) As String
            DEGERLER00(0) = ""
            DEGERLER00(1) = DGV.Columns(idx).HeaderText
            DEGERLER00(2) = ""
            DEGERLER00(3) = CStr(DGV.Columns(idx).Width)
            DEGERLER00(4) = ""
            DEGERLER00(5) = CStr(idx + 1)
            DEGERLER00(6) = ""
            DEGERLER00(7) = DGV.Columns(idx).Name
            DEGERLER00(8) = ""
            dt = ElleFen.SorguDataSet(String.Concat(DEGERLER00))
        Next
        ConditionScope.nextLine = RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_OKU()
    End Sub

End Class
End Namespace
