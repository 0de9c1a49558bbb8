Namespace TorvoRio
Partial Public Class CEK_SENET_EKLE

    ' Values an opened record carries that the window shows nowhere.
    Friend WithEvents Chk_ALıNAN_CEK_KULLANILDI As New CheckBox
    Friend WithEvents CHK_Ciro As New CheckBox
    Friend WithEvents Lbl_Cari_Cek_Senet As New Label
    Friend M_Cari_Cek_Senet_ID As Long
    Friend PROJE_ADI As String
    Friend KAYNAK As String
    Friend KREDI_KARTI_BILGISI As String
    Friend ILK_TESLIM_ALAN_KISI As String
    Friend SORUMLU_KISI As String

    ''' <summary>
    ''' The number, due date and amount of an opened record.
    ''' </summary>
    Friend Sub Text_Baslat(ByVal EVRAK_TIPI As Object, ByVal EVRAK_NO As Object, ByVal VADE_TARIHI As Object, ByVal TUTAR As Object)
        Text_Numarasi.Text = CStr(EVRAK_NO & "")
        If IsDate(VADE_TARIHI) Then DT_VADE.Value = CDate(VADE_TARIHI)
        Text_Tutar.Text = CStr(TUTAR & "")
    End Sub

    ''' <summary>
    ''' The debtor, guarantor and bank named on an opened record, and where it was received.
    ''' </summary>
    Friend Sub Combo_Baslat(ByVal EVRAK_TIPI As Object, ByVal BORCLU As String, ByVal KEFIL As String, ByVal BANKA As String, ByVal ALINDIGI_YER As String)
        Combo_Borclu_Cari.Text = BORCLU
        Combo_Kefil_Cari.Text = KEFIL
        Combo_Banka.Text = BANKA
        Text_KesideYeri.Text = ALINDIGI_YER
    End Sub

    ''' <summary>
    ''' The entry type, account and description of an opened record.
    ''' </summary>
    Friend Sub Islem_Baslat(ByVal ISLEM As Cls_CekSenet.CEK_SENET_ISLEMLERI, ByVal ILGILI_KISI As String, ByVal ACIKLAMA As String, ByVal PARA_BIRIMI As Object, ByVal DOVIZ_TUTARI As Object, ByVal BANKA_MI As Object)
        ElleFen.SymbolService.nextVersion = CType(ISLEM, Cls_CekSenet.Cek_Senet_Ekleme_Tipi)
        COMBO_CARI.Text = ILGILI_KISI
        Text_Aciklama.Text = ACIKLAMA
    End Sub

    Friend Sub Proje_Baslat(ByVal AD As String, ByVal SAYI As Integer)
        PROJE_ADI = AD
    End Sub

    Friend Sub Kaynak_Baslat(ByVal AD As String, ByVal SAYI As Integer)
        KAYNAK = AD
    End Sub

    Friend Sub Kredi_Karti_Baslat(ByVal AD As String, ByVal SAYI As Integer)
        KREDI_KARTI_BILGISI = AD
    End Sub

    Friend Sub Ilk_Teslim_Alan_Baslat(ByVal AD As String, ByVal SAYI As Integer)
        ILK_TESLIM_ALAN_KISI = AD
    End Sub

    Friend Sub Sorumlu_Kisi_Baslat(ByVal AD As String, ByVal SAYI As Integer)
        SORUMLU_KISI = AD
    End Sub

End Class
End Namespace
