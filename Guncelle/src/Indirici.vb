Imports System.Net

''' <summary>
''' Downloads the update's files: the report list, the report files and the update archive.
''' </summary>
Module Indirici

    ''' <summary>
    ''' True when the update is a new program to start with Shell; False starts the existing exe.
    ''' </summary>
    Public ProgramIndir As Boolean

    ''' <summary>
    ''' Copies the remote file Uzak to the local path Yerel; False when the download fails.
    ''' </summary>
    Public Function DosyaIndir(ByVal Yerel As String, ByVal Uzak As String) As Boolean
        Try
            Using Istemci As New WebClient
                Istemci.DownloadFile(Uzak, Yerel)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
