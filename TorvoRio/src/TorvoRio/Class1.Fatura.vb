Imports System.Globalization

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
        Dim ONEK As String = Yardimci.EvrakNo_Seri_Ver(SON)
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

    ''' <summary>
    ''' A grid or text value as a number: empty, DBNull or text that is not a number in the user's
    ''' culture gives VARSAYILAN (AGAGA gives 0).
    ''' </summary>
    Public Function CIFT_TIRNAK(ByVal DEGER As Object, ByVal VARSAYILAN As Decimal) As Decimal
        If DEGER Is Nothing OrElse IsDBNull(DEGER) Then Return VARSAYILAN
        If TypeOf DEGER Is Decimal OrElse TypeOf DEGER Is Double OrElse TypeOf DEGER Is Single OrElse TypeOf DEGER Is Integer OrElse TypeOf DEGER Is Long Then Return CDec(DEGER)
        Dim SAYI As Decimal
        If Decimal.TryParse(CStr(DEGER), NumberStyles.Number, CultureInfo.CurrentCulture, SAYI) Then Return SAYI
        Return VARSAYILAN
    End Function

    Public Function AGAGA(ByVal DEGER As Object) As Decimal
        Return CIFT_TIRNAK(DEGER, 0)
    End Function

    ''' <summary>
    ''' An amount with group separators and two decimals, as the totals are shown.
    ''' </summary>
    Public Function VIRGULLESTIR_NOKTALESTIR(ByVal DEGER As Object) As String
        Return FormatNumber(AGAGA(DEGER), 2)
    End Function

    ''' <summary>
    ''' A number whose text has a comma before the decimals, read with a dot instead.
    ''' </summary>
    Public Function VIRGULU_NOKTA_YAP(ByVal DEGER As Object) As Decimal
        Return Decimal.Parse(Replace(CStr(DEGER), ",", "."), NumberStyles.Number, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The project the document belongs to, with its state; the program keeps no projects, so it is
    ''' ProjeId.
    ''' </summary>
    Public ReadOnly Property G_PROJE_DURUMLU As Long
        Get
            Return ProjeId
        End Get
    End Property

    ''' <summary>
    ''' The database a document is written to, and what the document carries besides its lines: the
    ''' currency (KUR_VAR_MI, PB_Cinsi), project, depot and special codes (0 for none) and the
    ''' signed-in user.
    ''' </summary>
    Public Shared ReadOnly Property DB_ARA_TABLO As String
        Get
            Return ElleFen.SelectionLoader.userDataToken
        End Get
    End Property

    Public Shared KUR_VAR_MI As Boolean
    Public Shared PB_Cinsi As String = "TL"
    Public Shared ProjeId As Long
    Public Shared DepoId As Long
    Public Shared OzelKod1Id As Long
    Public Shared OzelKod2Id As Long
    Public Shared OzelKod3Id As Long
    Public Shared OzelKod4Id As Long
    Public Shared OzelKod5Id As Long

    Public Shared ReadOnly Property Kullanici_ID As Long
        Get
            Return ElleFen.SelectionLoader.dmr
        End Get
    End Property

    ''' <summary>
    ''' The series (the letters) and the next sequence number (the digits) of the kind TIPI, read from
    ''' the last invoice number stored for that kind: after "FA0041" they are "FA" and "0042".
    ''' </summary>
    Public Shared Function FATURA_SERI_OKU(ByVal TIPI As Cls_Fatura.Fatura_Tipi) As String
        Return Yardimci.EvrakNo_Seri_Ver(SON_FATURA_NO(TIPI))
    End Function

    Public Shared Function FATURA_SIRA_OKU(ByVal TIPI As Cls_Fatura.Fatura_Tipi) As String
        Dim SON As String = SON_FATURA_NO(TIPI)
        Return New Class1().SONRAKI_BELGE_NO(SON, 1).Substring(Yardimci.EvrakNo_Seri_Ver(SON).Length)
    End Function

    Private Shared Function SON_FATURA_NO(ByVal TIPI As Cls_Fatura.Fatura_Tipi) As String
        Using BAG As New FirebirdSql.Data.FirebirdClient.FbConnection(DB_ARA_TABLO), KOMUT As New FirebirdSql.Data.FirebirdClient.FbCommand("SELECT FIRST 1 FATURA_NO FROM FATURA WHERE FATURA_TURU = @TUR ORDER BY FATURA_ID DESC", BAG)
            KOMUT.Parameters.AddWithValue("@TUR", TIPI.ToString())
            BAG.Open()
            Dim SON As Object = KOMUT.ExecuteScalar()
            Return If(SON Is Nothing OrElse IsDBNull(SON), "", CStr(SON))
        End Using
    End Function

    ''' <summary>
    ''' The series of the account side TUR (buyer or seller) is the side's own number.
    ''' </summary>
    Public Shared Function FATURA_CARI_SERI_OKU(ByVal TUR As Integer) As String
        Return CStr(TUR)
    End Function

    ''' <summary>
    ''' The sequence of a document number, the digits after its series (Yardimci.EvrakNo_Seri_Ver),
    ''' formatted as TIPI: "CK0012" gives "12".
    ''' </summary>
    Public Function EvrakNo_Sirasini_Ver(ByVal EVRAK As String, ByVal TIPI As FORMATLAMATIPI) As String
        Dim SIRA As String = EVRAK.Substring(Yardimci.EvrakNo_Seri_Ver(EVRAK).Length)
        If SIRA = "" Then Return ""
        Return FORMATLA(CStr(CLng(SIRA)), TIPI)
    End Function
End Class
End Namespace
