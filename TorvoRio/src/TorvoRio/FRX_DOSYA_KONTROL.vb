Namespace TorvoRio
Public Class FRX_DOSYA_KONTROL
    Sub FRX_DOSYA_INDIR()
        Dim ftpAyar As Class_FTP = Sql_Tablo_Ayarlar()
        Dim sonuc As Boolean = FTP_Dosya_Indir(ftpAyar, Rapor_Klasoru() & "FRX_LISTESI.TXT", "REPORT/FRX_LISTESI.TXT")
        Dim dosyalar As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(Rapor_Klasoru() & "FRX_LISTESI.TXT", System.Text.Encoding.Default)
        Dim line As String = Nothing
        Dim lines As New List(Of String)
        Dim bykRpr, TB_BYKRPR As FastReport.Report
        bykRpr = New FastReport.Report
        TB_BYKRPR = New FastReport.Report
        'BURASI SUNUCUDAKİ REPORT KLASÖRÜ ALTINDAKİ DOSYALARIN LİSTESİNİ ALIR.
        Do
            line = dosyalar.ReadLine()
            If line Is Nothing Then
                Exit Do
            Else
                If Trim(FTP_DOSYA_LISTESI_DOSYA_ADI_UZANTI(line)) <> "" Then
                    lines.Add(Trim(line))
                End If
            End If
        Loop Until line Is Nothing
        dosyalar.Close()

        For c As Integer = 0 To lines.Count - 1
            Dim sliots() As String = lines(c).Split(CType("!", Char))
            If sliots.Length = 2 Then
                Dim indirildi As Boolean = FTP_Dosya_Indir(ftpAyar, Rapor_Klasoru() & "TEMP\" & sliots(0) & ".FRX", "REPORT/" & sliots(0) & ".FRX")
                If Not indirildi Then Continue For
                If IO.File.Exists(Rapor_Klasoru() & sliots(0) & ".FRX") Then
                    bykRpr.Load(Rapor_Klasoru() & sliots(0) & ".FRX")
                    TB_BYKRPR.Load(Rapor_Klasoru() & "TEMP\" & sliots(0) & ".FRX")
                    Dim mxParca As Integer = 0
                    Dim mxTBParca As Integer = 0
                    If Trim(bykRpr.ReportInfo.Version) <> "" Then mxParca = CInt(bykRpr.ReportInfo.Version)
                    If Trim(TB_BYKRPR.ReportInfo.Version) <> "" Then mxTBParca = CInt(TB_BYKRPR.ReportInfo.Version)
                    If mxTBParca > mxParca Then
                        IO.File.Copy(Rapor_Klasoru() & "TEMP\" & sliots(0) & ".FRX", Rapor_Klasoru() & sliots(0) & ".FRX", True)
                    End If
                Else
                    IO.File.Copy(Rapor_Klasoru() & "TEMP\" & sliots(0) & ".FRX", Rapor_Klasoru() & sliots(0) & ".FRX", True)
                End If
            End If
        Next

    End Sub
    Function RAPOR_DOSYASI_INDIR(ByVal RAPOR_DOSYASI As Object) As Boolean
        Dim ftpAyar As Class_FTP = Sql_Tablo_Ayarlar()
        Try
            Dim RPR_DSY As String = CStr(RAPOR_DOSYASI)
            Dim RprSplit() As String = RPR_DSY.Split(CType("!", Char))
            Dim RPRADI As String = Nothing
            If RprSplit.Length > 1 Then RPRADI = Trim(RprSplit(RprSplit.Length - 1))
            Dim tamBelge As String = Nothing
            tamBelge = Replace(RPRADI, "Ğ", "ƞ")
            tamBelge = Replace(tamBelge, "Ü", "Ừ")
            tamBelge = Replace(tamBelge, "Ğ", "ƞ")
            tamBelge = Replace(tamBelge, "Ữ", "ý")
            If FTP_Dosya_Indir(ftpAyar, Rapor_Klasoru() & "FRX/" & RPRADI, "REPORT/" & tamBelge) Then
                If IO.File.Exists(Rapor_Klasoru() & "FRX/" & RPRADI) Then IO.File.Copy(Rapor_Klasoru() & "FRX/" & RPRADI, CStr(RAPOR_DOSYASI), True)
                Dim msg As MsgBoxResult = MsgBox("RAPOR DOSYASI İNDİRİLDİ !", MsgBoxStyle.Information, Program_Adi)
                Return True
            End If
            Dim msg2 As MsgBoxResult = MsgBox("RAPOR DOSYASI Bulunamadı !", MsgBoxStyle.Information, Program_Adi)
            Return False
        Catch ex As Exception
            Dim msg As MsgBoxResult = MsgBox(ex.Message, MsgBoxStyle.Critical, Program_Adi)
            Return False
        End Try
    End Function
End Class
End Namespace
