Namespace TorvoRio
Partial Public Class CARI_DETAYLI_ARA

    ''' <summary>
    ''' Where the found cards go: into the account list, into the account picker, or nowhere.
    ''' </summary>
    Friend Enum CARI_ARAMA_TIPLERI
        LISTE
        SECIM
        KAPAT
    End Enum

    Friend Enum RC_Cls_IslemTipleri
        FormHakkinda
    End Enum

    ''' <summary>
    ''' A search the open picker asked for fills the picker; any other search fills the account list.
    ''' </summary>
    Private ReadOnly Property CARI_ARAMA_TIPI As CARI_ARAMA_TIPLERI
        Get
            If SECIM_DEGISKENLERI.DETAYLI_ARA_ACAN = SECIM_DEGISKENLERI.DETAYLI_ARA_TIPI.CARI_SEC AndAlso
               Application.OpenForms.OfType(Of CARI_SEC)().Any(Function(F) F.Visible) Then Return CARI_ARAMA_TIPLERI.SECIM
            Return CARI_ARAMA_TIPLERI.LISTE
        End Get
    End Property

    ''' <summary>
    ''' The window shows the wait cursor while the search runs.
    ''' </summary>
    Private Sub BEKLE(ByVal FORM As Form, ByVal DURUM As Boolean)
        FORM.UseWaitCursor = DURUM
    End Sub

    Private Sub Form_Gelistir(ByVal FORM As Form)
        FORM.KeyPreview = True
        FORM.AcceptButton = Button_Ara
        FORM.CancelButton = Button_Vazgec
    End Sub

    ''' <summary>
    ''' The account groups, the general definitions the search offers.
    ''' </summary>
    Private Function FORMUN_KULLANIMI_ILK_SORGULAMA(ByVal FORM_ADI As String) As DataSet
        Return ElleFen.SelectionLoader.doj.SORGU("SELECT GRUP FROM C_GRUP ORDER BY GRUP")
    End Function

    Private Function LABEL_GNKTNMLRSAYISI(ByVal TANIMLAR As DataSet) As String
        Return CStr(TANIMLAR.Tables(0).Rows.Count)
    End Function

    ''' <summary>
    ''' Counts an opening of the form against its name.
    ''' </summary>
    Private Sub FORMUN_KULLANIMI_ILK_KAYIT(ByVal SAYI As Integer, ByVal FORM_ADI As String)
        ElleFen.SelectionLoader.doj.KOMUT("UPDATE OR INSERT INTO FORM_KULLANIMI (FORM_ADI, SAYI) VALUES (@P0, @P1) MATCHING (FORM_ADI)", FORM_ADI, SAYI)
    End Sub

    ''' <summary>
    ''' F1 and closing show what the form is for.
    ''' </summary>
    Private Sub SQL_KAYIT(ByVal TIP As RC_Cls_IslemTipleri, ByVal BASLIK As String, ByVal NO As Integer, ByVal ACIKLAMA As String, ByVal SAYI As Integer, ByVal EK As String)
        ToolTip1.SetToolTip(Me, ACIKLAMA & EK)
    End Sub

    ''' <summary>
    ''' Card codes are typed in capitals.
    ''' </summary>
    Private Sub TP_KODU_KEYPRESS(ByVal KUTU As TextBox)
        KUTU.CharacterCasing = CharacterCasing.Upper
    End Sub
End Class
End Namespace
