' A user control that shows a title and a value in two labels. Each setter stores its value in a
' backing field and at once pushes it onto the matching label or onto the control's background, so
' the getters return the last value set.
Namespace TorvoRio
Public Class BalonBilgi
    Dim _zeminRenk As Drawing.Color
    Public Property ZEMIN_RENK As Drawing.Color
        Get
            Return _zeminRenk
        End Get
        Set(value As Drawing.Color)
            ' The getter returns the field, not BackColor, so a BackColor change made elsewhere is
            ' not reflected in ZEMIN_RENK.
            BackColor = value
            _zeminRenk = value
        End Set
    End Property
    Dim _yaziRenk As Drawing.Color
    Public Property YAZI_RENK As Drawing.Color
        Get
            Return _yaziRenk
        End Get
        Set(value As Drawing.Color)
            _yaziRenk = value

            ' One colour covers both the title label and the value label.
            Label1.ForeColor = value
            Label2.ForeColor = value
        End Set
    End Property
    Dim _balonBaslik As String
    Public Property BALON_BASLIK As String
        Get
            Return _balonBaslik
        End Get
        Set(value As String)
            _balonBaslik = value
            Label1.Text = value
        End Set
    End Property
    Dim _balonDeger As String
    Public Property BALON_DEGER As String
        Get
            Return _balonDeger
        End Get
        Set(value As String)
            _balonDeger = value
            Label2.Text = value
        End Set
    End Property

    Private Sub BalonBilgi_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
End Namespace
