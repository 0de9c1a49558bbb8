Namespace TorvoRio
''' <summary>
''' What the title, number, stock and account search and the print of Fatura_Ekle.BaslikArama work with.
''' </summary>
Partial Public Class Fatura_Ekle

    Private ReadOnly Property FaturaTipi As Cls_Fatura.Fatura_Tipi
        Get
            Return FATURA_TIPI
        End Get
    End Property

    ''' <summary>
    ''' The next number of each kind of invoice: purchases and services on the purchase series, sales
    ''' and their returns on theirs.
    ''' </summary>
    Private NotInheritable Class Numaralar
        Friend Shared Function FaturaNo() As String
            Return SONRAKI(Cls_Fatura.Fatura_Tipi.Mal_Alis_Faturasi)
        End Function

        Friend Shared Function SatisFaturaNo() As String
            Return SONRAKI(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Faturasi)
        End Function

        Friend Shared Function AlisIadeFaturaNo() As String
            Return SONRAKI(Cls_Fatura.Fatura_Tipi.Mal_Alis_Iade_Faturasi)
        End Function

        Friend Shared Function SatisIadeFaturaNo() As String
            Return SONRAKI(Cls_Fatura.Fatura_Tipi.Toptan_Satis_Iade_Faturasi)
        End Function

        Friend Shared Function SONRAKI(ByVal TIPI As Cls_Fatura.Fatura_Tipi) As String
            Return Class1.FATURA_SERI_OKU(TIPI) & Class1.FATURA_SIRA_OKU(TIPI)
        End Function
    End Class

    ''' <summary>
    ''' The quantity, personnel and second search boxes, the copy-line and print menu entries, and the
    ''' print choices, which the screen keeps without showing them.
    ''' </summary>
    Friend KLVADET As New TextBox
    Friend PER_KODU As New TextBox
    Friend TextBox1 As New TextBox
    Friend ComboBox2 As New ComboBox
    Friend Kalem_Kopyala As New ToolStripMenuItem
    Friend kartis As New ToolStripMenuItem
    Friend YenileisaretV0 As New ToolStripMenuItem
    Friend DEPO_DEVIR As New ToolStripMenuItem
    Friend TOPTAN_SATIS_G_F As New ToolStripMenuItem
    Friend PERAKENDE_S_L As New ToolStripMenuItem
    Friend KASA_DEVIR_ALIS_F As New ToolStripMenuItem
    Friend ALINAN_SIPARIS_F As New ToolStripMenuItem
    Friend ALISF35 As New ToolStripMenuItem
    Friend YazdirToolStripMenuItem As New ToolStripMenuItem
    Friend sonislemsebeti As Integer = -1
    Friend MasraftaSecili As Boolean
    Friend TamRaporAL As Boolean
    Private ds As DataSet

    ''' <summary>
    ''' The folder of the report designs.
    ''' </summary>
    Private ReadOnly Property raporAdi As String
        Get
            Return Application.StartupPath & IO.Path.DirectorySeparatorChar
        End Get
    End Property

    Private ReadOnly Property SirketAdi As String
        Get
            Return FIRMA_UNVANI
        End Get
    End Property

    ''' <summary>
    ''' The user's right to print invoices: 1 with access to the invoice screen, else 0.
    ''' </summary>
    Private ReadOnly Property FonksiyonYetkisi As Integer
        Get
            Return If(ElleFen.SelectionLoader.dof.FATURA_EKRANI, 1, 0)
        End Get
    End Property

    ''' <summary>
    ''' The company options, read once for the print.
    ''' </summary>
    Private ReadOnly Property OptionsUser As DataSet
        Get
            Return ElleFen.SorguDataSet("SELECT * FROM FIRMALAR")
        End Get
    End Property

    Private Function MusteriIslemleri(ByVal SORGU As String) As DataSet
        Return ElleFen.SorguDataSet(SORGU)
    End Function

    ''' <summary>
    ''' The account whose code is in the search box becomes the invoice's account; False when there
    ''' is none.
    ''' </summary>
    Private Function CARI_BUL() As Boolean
        Dim INDEX As Integer = COMBO_CARIKARTI.FindStringExact(TEXT1.Text)
        If INDEX < 0 Then Return False
        COMBO_CARIKARTI.SelectedIndex = INDEX
        Return True
    End Function

    ''' <summary>
    ''' Personnel cards are not kept, so the search goes on to the accounts.
    ''' </summary>
    Private Function PERSONELKARTI() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Looks the search text up as a stock code, then (STOKARA2) as a stock name, and adds the stock
    ''' found as a line.
    ''' </summary>
    Private Function STOK_ARA() As Boolean
        Return STOK_BUL("KODU")
    End Function

    Private Function STOKARA2() As Boolean
        Return STOK_BUL("ADI")
    End Function

    Private Function STOK_BUL(ByVal ALAN As String) As Boolean
        Dim DS As DataSet = ElleFen.SelectionLoader.don.SORGU("SELECT FIRST 1 ID FROM TIGER3STOK WHERE " & ALAN & " = @P0", TEXT1.Text)
        If DS.Tables(0).Rows.Count = 0 Then Return False
        STOK_KARTINI_EKLE(CLng(DS.Tables(0).Rows(0)(0)))
        Return True
    End Function

    ''' <summary>
    ''' Repeats the last line operation (delete or copy) on the line of the given number.
    ''' </summary>
    Private Sub SetField(ByVal FORM As Fatura_Ekle, ByVal SATIR As Integer)
        If SATIR < 0 OrElse SATIR >= FORM.DGV_FATURA.Rows.Count Then Exit Sub
        If sonislemsebeti = 1 Then
            FORM.DGV_FATURA.Rows.RemoveAt(SATIR)
        Else
            FORM.DGV_FATURA.Rows.Add(FORM.DGV_FATURA.Rows(SATIR).Cells.Cast(Of DataGridViewCell)().Select(Function(H) H.Value).ToArray())
        End If
    End Sub

    ''' <summary>
    ''' The value the print asks for by the code KOD: with one value that value, with more the values
    ''' joined line by line.
    ''' </summary>
    Private Function TicariFonksiyonlar(ByVal KOD As Integer, ByVal ParamArray DEGERLER() As Object) As Object
        If DEGERLER.Length = 1 Then Return DEGERLER(0)
        Return String.Join(vbNewLine, DEGERLER.Select(Function(D) CStr(If(D, ""))))
    End Function

    ''' <summary>
    ''' The date text of the print: the three dates, or only the first when they are the same.
    ''' </summary>
    Private Function ProformaTarihFarklimiNormaLmi(ByVal TARIH1 As String, ByVal TARIH2 As String, ByVal TARIH3 As String) As String
        If TARIH1 = TARIH2 AndAlso TARIH2 = TARIH3 Then Return TARIH1
        Return TARIH1 & " - " & TARIH2 & " - " & TARIH3
    End Function

    ''' <summary>
    ''' Prints the invoice on the report design RAPOR with the values given, through FastReport.
    ''' </summary>
    Private Sub EFatura(ByVal RAPOR As String, ByVal DEGERLER As Object)
        Dim YAZICI As New FastReport.Report
        YAZICI.Load(RAPOR)
        YAZICI.SetParameterValue("DEGERLER", DEGERLER)
        YAZICI.Print()
    End Sub

    Private NotInheritable Class ClntEngine
        ''' <summary>
        ''' Whether the report is shown before it is printed.
        ''' </summary>
        Friend Shared ReadOnly Property RaporOnizle As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Class
End Namespace
