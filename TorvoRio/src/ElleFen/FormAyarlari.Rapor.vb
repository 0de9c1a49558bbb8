Namespace ElleFen
Partial Module FormAyarlari

    ''' <summary>A window's list layout: each column of its grids as name, width and place.</summary>
    Public Function Oku(ByVal FRM As Form) As String
        Dim AYAR As New List(Of String)
        For Each GRID As DataGridView In FRM.Controls.OfType(Of DataGridView)()
            For Each SUTUN As DataGridViewColumn In GRID.Columns
                AYAR.Add(FRM.Name & "." & SUTUN.Name & "=" & SUTUN.Width & "," & SUTUN.DisplayIndex)
            Next
        Next
        Return String.Join(";", AYAR)
    End Function

    ''' <summary>Keeps a window's layout for the user, in the registry.</summary>
    Public Sub Kaydet(ByVal KULLANICI As String, ByVal AYAR As String)
        SaveSetting(Application.ProductName, "FormAyarlari", KULLANICI, AYAR)
    End Sub

End Module

Partial Module GenelAyarlar
    ''' <summary>The signed-in user.</summary>
    Public ReadOnly Property AktifKullanici As String
        Get
            Return TorvoRio.KULLANICI_ADI_SOYADI
        End Get
    End Property
End Module
End Namespace
