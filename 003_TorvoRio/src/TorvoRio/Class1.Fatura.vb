Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace TorvoRio
Partial Public Class Class1

    ''' <summary>
    ''' A whole number, or a Boolean as 1 or 0, as SQL text.
    ''' </summary>
    Public Function strSayi(ByVal DEGER As Object) As String
        If TypeOf DEGER Is Boolean Then Return If(CBool(DEGER), "1", "0")
        Return CStr(CLng(DEGER))
    End Function

    ''' <summary>
    ''' An amount as SQL numeric text, through SAYI_DUZELT; an empty amount is 0.
    ''' </summary>
    Public Function nokta_WITH_ALL(ByVal DEGER As String) As String
        If Trim(DEGER) = "" Then Return "0"
        Return SAYI_DUZELT(DEGER)
    End Function

    Public Function AracKutusuNoktalariHesaplayici(ByVal DEGER As String) As String
        Return nokta_WITH_ALL(DEGER)
    End Function

    ''' <summary>
    ''' The document number ADIM after SON: the digits at its end are counted on and keep their
    ''' width, so "IRS0099" gives "IRS0100"; a number without digits gets ADIM appended.
    ''' </summary>
    Public Function SONRAKI_BELGE_NO(ByVal SON As String, ByVal ADIM As Integer) As String
        Dim ONEK As String = Regex.Match(SON, "^.*?(?=\d*$)").Value
        Dim SAYI As String = SON.Substring(ONEK.Length)
        If SAYI = "" Then Return ONEK & CStr(ADIM)
        Return ONEK & (Decimal.Parse(SAYI, CultureInfo.InvariantCulture) + ADIM).ToString(CultureInfo.InvariantCulture).PadLeft(SAYI.Length, "0"c)
    End Function

    ''' <summary>
    ''' The first number of a new document series.
    ''' </summary>
    Public ReadOnly Property BelgeNoYaz As String
        Get
            Return SONRAKI_BELGE_NO("", 1)
        End Get
    End Property

    ''' <summary>
    ''' Adds to COMBO the values of COLUMN of the first table of DS, after the items it holds when
    ''' EKLE is set (else in their place), with an empty entry first when BOSLUK is set.
    ''' </summary>
    Public Sub Fill_Combo_SQL(ByVal COMBO As ComboBox, ByVal DS As DataSet, ByVal COLUMN As String, ByVal EKLE As Boolean, ByVal BOSLUK As Boolean)
        If Not EKLE Then COMBO.Items.Clear()
        If BOSLUK Then COMBO.Items.Add("")
        For Each SATIR As DataRow In DS.Tables(0).Rows
            COMBO.Items.Add(CStr(SATIR(Trim(COLUMN))))
        Next
    End Sub

    ''' <summary>
    ''' An e-invoice number is written in capitals.
    ''' </summary>
    Public Sub E_FATURA_NO_CHANGE(ByVal KUTU As TextBox, ByVal SENDER As Object, ByVal e As KeyPressEventArgs)
        e.KeyChar = Char.ToUpper(e.KeyChar, System.Globalization.CultureInfo.GetCultureInfo("tr-TR"))
    End Sub
End Class
End Namespace
