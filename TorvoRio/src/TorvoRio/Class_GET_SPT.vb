Namespace TorvoRio
''' <summary>
''' Stand-in for a hidden table of the first commit, as ElleFen.NodeService: the texts and numbers of the cash
''' and bank list-layout code (Class_DataGrid_Dizayn.Banka), moved out of it and not in the first commit. Nothing
''' decodes it: its texts are empty, so those layouts are neither written nor read and the lists keep their
''' designer columns; its numbers are 0, except the loop step and the count-to-last-index offset, which are 1
''' (at 0 the loops would never end or would read past their lists).
''' </summary>
Public Module Class_GET_SPT

    Public Const DIZAYN_SINIR_DEGERI As Integer = 0
    Public Const DIZAYN_ADIM_SABITI As Integer = 1
    Public Const DIZAYN_EBAT_SABITI As Integer = 1
    Public Const DIZAYN_ODA_NO As Integer = 0
    Public Const DIZAYN_TALIMAT As Long = 0, BANKA_BUTUN As Long = 0
    Public Const SUTUN_ADI_PARCASI As Integer = 0
    Public Const SUTUN_BASLIK_PARCASI As Integer = 0

    Public Const BANKA_BASLIK_02 As String = "", BANKA_BASLIK_04 As String = "", BANKA_BASLIK_05 As String = "", BANKA_BASLIK_06 As String = ""
    Public Const BANKA_BASLIK_07 As String = "", BANKA_BASLIK_08 As String = "", BANKA_BASLIK_09 As String = "", BANKA_BASLIK_10 As String = ""
    Public Const BANKA_BASLIK_13 As String = "", BANKA_BASLIK_14 As String = "", BANKA_HAREKETLERI_DIZAYN_SIFIRLA As String = ""
    Public Const BANKA_HAREKETLERI_DIZAYN_SORGU As String = "", BANKA_HAREKETLERI_SUTUN_ARA As String = "", BANKA_HAREKETLERI_SUTUN_EKLE As String = "", BANKA_KARTLARI_DIZAYNI As String = ""
    Public Const BANKA_KARTLARI_DIZAYN_AC As String = "", BANKA_KARTLARI_DIZAYN_EKLE As String = "", BANKA_KARTLARI_DIZAYN_SIFIRLA As String = "", BANKA_KARTLARI_DIZAYN_SORGU As String = ""
    Public Const BANKA_KARTLARI_SUTUN_ARA As String = "", BANKA_KARTLARI_SUTUN_EKLE As String = "", BANKA_SUTUN_01 As String = "", BANKA_SUTUN_02 As String = ""
    Public Const BANKA_SUTUN_03 As String = "", BANKA_SUTUN_04 As String = "", BANKA_SUTUN_05 As String = "", BANKA_SUTUN_06 As String = ""
    Public Const BANKA_SUTUN_07 As String = "", BANKA_SUTUN_08 As String = "", BANKA_SUTUN_09 As String = "", BANKA_SUTUN_10 As String = ""
    Public Const BANKA_SUTUN_11 As String = "", BANKA_SUTUN_12 As String = "", BANKA_SUTUN_13 As String = "", BANKA_SUTUN_14 As String = ""
    Public Const BANKA_SUTUN_16 As String = "", DIZAYN_ACIK As String = "", DIZAYN_ACIK_MI As String = "", DIZAYN_EKLE_SONU As String = ""
    Public Const DIZAYN_GENISLIK_EKLE As String = "", DIZAYN_MU_MU As String = "", DIZAYN_SIRA_AYIRAC As String = "", DIZAYN_SIRA_EKLE As String = ""
    Public Const DIZAYN_SUTUN_EKLE As String = "", DIZAYN_TIRNAK_SONU As String = "", DIZAYN_VARMIS As String = "", DIZAYN_VIRGUL As String = ""
    Public Const KASA_BASLIK_02 As String = "", KASA_BASLIK_03 As String = "", KASA_BASLIK_04 As String = "", KASA_BASLIK_05 As String = ""
    Public Const KASA_BASLIK_06 As String = "", KASA_BASLIK_07 As String = "", KASA_BASLIK_12 As String = "", KASA_BASLIK_13 As String = ""
    Public Const KASA_BASLIK_14 As String = "", KASA_HAREKETLERI_DIZAYNI As String = "", KASA_HAREKETLERI_DIZAYN_AC As String = "", KASA_HAREKETLERI_DIZAYN_EKLE As String = ""
    Public Const KASA_SUTUN_01 As String = "", KASA_SUTUN_02 As String = "", KASA_SUTUN_03 As String = "", KASA_SUTUN_04 As String = ""
    Public Const KASA_SUTUN_05 As String = "", KASA_SUTUN_06 As String = "", KASA_SUTUN_07 As String = "", KASA_SUTUN_08 As String = ""
    Public Const KASA_SUTUN_09 As String = "", KASA_SUTUN_10 As String = "", KASA_SUTUN_12 As String = "", KASA_SUTUN_13 As String = ""
    Public Const KASA_SUTUN_14 As String = "", KASA_SUTUN_15 As String = "", ORTAK_BASLIK_1 As String = "", ORTAK_BASLIK_2 As String = ""
    Public Const ORTAK_BASLIK_3 As String = "", ORTAK_BASLIK_4 As String = "", ORTAK_BASLIK_5 As String = "", ORTAK_BASLIK_6 As String = ""
    Public Const ORTAK_BASLIK_7 As String = "", ORTAK_SUTUN_1 As String = "", ORTAK_SUTUN_2 As String = "", ORTAK_SUTUN_3 As String = ""

    ''' <summary>Runs a layout command and returns what it reads (Nothing when it fails).</summary>
    Public Function KULLANICI_DIZAYN_AYARLARI(ByVal KOMUT As String) As DataSet
        Return ElleFen.Baglanti.SorguDataSet(KOMUT)
    End Function

End Module

''' <summary>
''' Stand-in for a hidden table of the first commit (see Class_GET_SPT): the texts of the report-list layout code
''' (Class_DataGrid_Dizayn.RaporBakiye). Nothing decodes it; its texts are empty.
''' </summary>
Public Module ERPNetTSHRAPORMMSTR
    Public Const BANKA_BAKIYELER_LISTESI_DIZAYN As String = "", BANKA_HAREKETLER_LISTESI_DIZAYN As String = ""
    Public Const BANKA_HAREKETLER_LISTESI_DIZAYN_SATIR As String = "", BANKA_HAREKETLER_LISTESI_DIZAYN_SIL As String = ""
    Public Const CARI_BAKIYELER_LISTESI_DIZAYN As String = "", CARI_BAKIYELER_LISTESI_DIZAYN_SATIR As String = ""
    Public Const CARI_BAKIYELER_LISTESI_DIZAYN_SIL As String = ""
End Module
End Namespace
