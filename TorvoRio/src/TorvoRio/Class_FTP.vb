Namespace TorvoRio
''' <summary>
''' The vendor's FTP server that the report files (.frx) are downloaded from: its address, taken from
''' the setting FTP_SUNUCU, and the account.
''' </summary>
Public Class Class_FTP
    Public SUNUCU As String = My.Settings.FTP_SUNUCU
    Public KULLANICI As String = "anonymous"
    Public SIFRE As String = ""

    ''' <summary>
    ''' Copies the server's file UZAK to the local file YEREL, making its folder; False when it fails.
    ''' </summary>
    Public Function DOSYA_INDIR(ByVal UZAK As String, ByVal YEREL As String) As Boolean
        Try
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(YEREL))
            Using ISTEMCI As New Net.WebClient With {.Credentials = New Net.NetworkCredential(KULLANICI, SIFRE)}
                ISTEMCI.DownloadFile(SUNUCU.TrimEnd("/"c) & "/" & UZAK, YEREL)
            End Using
            Return True
        Catch ex As Exception
            Hata_Kontrol(ex)
            Return False
        End Try
    End Function
End Class
End Namespace
