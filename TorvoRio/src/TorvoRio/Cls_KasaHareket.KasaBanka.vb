Namespace TorvoRio
Partial Public Class Cls_KasaHareket

    ''' <summary>
    ''' The database the program works on.
    ''' </summary>
    Private Const ServerTipi As String = "FIREBIRD"

    ''' <summary>
    ''' The receipt designs: the account receipt and the cash receipt (RAPOR\&lt;name&gt;.frx).
    ''' </summary>
    Public Enum MAKBUZYAZDIR
        CariFisKodlari
        KasaFisKodlari
    End Enum

    Public Enum Kod_Tipi
        Makbuz_Kod
    End Enum

    ''' <summary>
    ''' Which receipt printer a receipt is meant for; it names the printed report.
    ''' </summary>
    Public Enum enumAdditionalOptions
        CariHesapMakbuzYazıcı
        KasaHesabıMakbuzYazıcı
    End Enum

    ''' <summary>
    ''' One line of a receipt: the report parameter KOD and its value.
    ''' </summary>
    Private Function MAKBUZ_YAZDIR_KOD_OZELLIK(ByVal KOD As String, ByVal DEGER As Object) As String
        Return KOD & "=" & If(IsDBNull(DEGER), "", CStr(DEGER))
    End Function

    ''' <summary>
    ''' A date line of a receipt; a receipt code shows the date with the time.
    ''' </summary>
    Private Function MAKBUZ_YAZDIR_KOD_OZELLIK_TARIH(ByVal KOD As String, ByVal TARIH As Date, ByVal TIP As Kod_Tipi) As String
        Return MAKBUZ_YAZDIR_KOD_OZELLIK(KOD, TARIH.ToShortDateString() & " " & TARIH.ToShortTimeString())
    End Function

    ''' <summary>
    ''' Prints a receipt: loads the design of KODLAR, gives each line's value to the report parameter
    ''' it names, and shows it first (ONIZLEME) or prints KOPYA copies on YAZICI; TASARIM opens the
    ''' designer instead. The slots the callers leave empty are not used.
    ''' </summary>
    Private Sub MAKBUZ_KOD_GONDER(ByVal DS As DataSet, ByVal VERI_ADI As String, ByVal KODLAR As MAKBUZYAZDIR, ByVal SATIRLAR As List(Of String),
                                  ByVal YAZICI As String, ByVal KOPYA As Integer, Optional ByVal EK1 As Object = Nothing, Optional ByVal EK2 As Object = Nothing,
                                  Optional ByVal EK3 As Object = Nothing, Optional ByVal EK4 As Object = Nothing, Optional ByVal ONIZLEME As Boolean = False,
                                  Optional ByVal EK5 As Object = Nothing, Optional ByVal EK6 As Object = Nothing, Optional ByVal EK7 As Object = Nothing,
                                  Optional ByVal EK8 As Object = Nothing, Optional ByVal TASARIM As Boolean = False,
                                  Optional ByVal SECENEK As enumAdditionalOptions = enumAdditionalOptions.KasaHesabıMakbuzYazıcı)
        Dim Rapor As New FastReport.Report With {.Name = SECENEK.ToString()}
        Rapor.Load(Rapor_Klasoru() & KODLAR.ToString() & ".frx")
        For Each Satir As String In SATIRLAR
            Dim Ayrac As Integer = Satir.IndexOf("="c)
            Rapor.SetParameterValue(Satir.Substring(0, Ayrac), Satir.Substring(Ayrac + 1))
        Next
        Rapor.PrintSettings.Printer = YAZICI
        If ONIZLEME OrElse TASARIM Then
            LandaRel.YazdirOnizleme(Rapor, TASARIM)
            LandaRel.OnizlemeDizayn(Rapor)
        Else
            LandaRel.YazdirDizayn(Rapor, KOPYA)
        End If
    End Sub

End Class
End Namespace
