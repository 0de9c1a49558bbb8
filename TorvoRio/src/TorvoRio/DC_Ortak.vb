Namespace TorvoRio
''' <summary>
''' The calls that the program's own boxes DC_COMBO, DC_TEXT and DCF_TEXT make on themselves: colours,
''' keys and the money format.
''' </summary>
Module DC_Ortak

    Public Function F_FELAN_RENK_TEMAAL(ByVal KIRMIZI As Integer, ByVal YESIL As Integer, ByVal MAVI As Integer) As Color
        Return Color.FromArgb(KIRMIZI, YESIL, MAVI)
    End Function

    ''' <summary>
    ''' The back colour of a box that has the focus.
    ''' </summary>
    Public Function ThemeAl_Listele() As Color
        Return SystemColors.Info
    End Function

    Public Sub F_OPTION(ByVal KUTU As ComboBox, ByVal RENK As Color)
        KUTU.BackColor = RENK
    End Sub

    Public Sub F_CONTROL_BACK_COLOR(ByVal KUTU As TextBox, ByVal RENK As Color)
        KUTU.BackColor = RENK
    End Sub

    Public Sub F_OPTION_FOCUS(ByVal KUTU As DC_TEXT, ByVal RENK As Color)
        KUTU.Focus_Color = RENK
    End Sub

    Public Sub GORSEL_RENK_SIFIRLA_COMBO(ByVal KUTU As ComboBox)
        KUTU.ResetBackColor()
        KUTU.ResetForeColor()
    End Sub

    Public Sub F_COMBO_SEL_GET(ByVal KUTU As ComboBox, ByVal DEGER As Boolean)
        KUTU.Sorted = DEGER
    End Sub

    Public Sub F_COMBO_SHOW_PHONE(ByVal KUTU As ComboBox, ByVal DEGER As Boolean)
        KUTU.IntegralHeight = DEGER
    End Sub

    Public Sub F_TEXT_GET_CLEAR(ByVal KUTU As TextBox, ByVal DEGER As Boolean)
        KUTU.Multiline = DEGER
    End Sub

    Public Sub F_KONTROL_AYAR(ByVal KUTU As TextBox, ByVal DEGER As Boolean)
        KUTU.Multiline = DEGER
    End Sub

    ''' <summary>
    ''' The text that a box keeps when it loses the focus.
    ''' </summary>
    Public Function VERITABANI_TUSU_PANEL_GONDER(ByVal METIN As String) As String
        Return Trim(METIN)
    End Function

    Public Function VERITABANI_TUSU_PANEL_RENK_GONDER(ByVal METIN As String) As String
        Return Trim(METIN)
    End Function

    Public Function F_KONTROL_KEYDOWN_KEY(ByVal e As KeyEventArgs) As Keys
        Return e.KeyCode
    End Function

    Public Sub F_PARA_KONTROL_ENTER_GIDEN(ByVal e As KeyEventArgs, ByVal DEGER As Boolean)
        e.SuppressKeyPress = DEGER
    End Sub

    Public Function F_KONTROL_KEY_PRESS(ByVal e As KeyPressEventArgs) As Integer
        Return AscW(e.KeyChar)
    End Function

    ''' <summary>
    ''' A locked box takes no typed keys.
    ''' </summary>
    Public Function F_PAKET(ByVal KUTU As DC_COMBO) As Boolean
        Return KUTU.KILITLI
    End Function

    Public Sub F_FOCUS_ESKISIZ(ByVal KUTU As TextBox)
        KUTU.SelectAll()
    End Sub

    Public Function RENK_AL(ByVal KUTU As TextBox) As TextBox
        Return KUTU
    End Function

    Public Sub F_INTERFACE_RENK(ByVal KUTU As TextBox, ByVal DEGER As Boolean)
        KUTU.HideSelection = DEGER
    End Sub

    Public Function F_DOSYA_ARA_DCF(ByVal SINIF As Class1, ByVal METIN As String, ByVal TIPI As Class1.FORMATLAMATIPI) As Object
        Return SINIF.FORMATLA(METIN, TIPI)
    End Function

    Public Function FF_FORMATLAMA_OKU(ByVal DEGER As Object) As String
        Return CStr(DEGER)
    End Function

    Public Sub FF_PARA_YAZDIR(ByVal SINIF As Class1, ByVal KUTU As TextBox, ByVal BICIM As String)
        SINIF.BICIMLENDIR(KUTU, BICIM)
    End Sub

End Module
End Namespace
