' A tab-like control with a title label, a selection highlight and a close button. It signals
' selection with SECILDI and closing with KAPAT, and leaves the host to act on both. The SEC
' setter paints the control light cyan when selected and grey otherwise.
Namespace TorvoRio
Public Class SaysaTab
    Dim _baslik As String
    Public Property BASLIK As String
        Get
            Return _baslik
        End Get
        Set(value As String)
            Label1.Text = value
            _baslik = value
        End Set
    End Property
    Dim _sec As Boolean
    Public Property SEC As Boolean
        Get
            Return _sec
        End Get
        Set(value As Boolean)
            If value Then
                Me.BackColor = Color.FromArgb(175, 238, 238)
            Else
                Me.BackColor = Color.FromArgb(155, 155, 155)
            End If
            _sec = value
        End Set
    End Property

    Public Event SECILDI As EventHandler
    Public Event KAPAT As EventHandler
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' Raises the control's own Click, so clicking the title text counts as clicking the tab.
        Me.OnClick(e)
    End Sub

    ''' <summary>
    ''' Both branches do the same thing, so every hover sets SEC and raises SECILDI again, even when
    ''' the tab is already selected.
    ''' </summary>
    Private Sub SaysaTab_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        If Me.SEC = False Then
            Me.SEC = True

            RaiseEvent SECILDI(sender, e)
        ElseIf Me.SEC Then
            Me.SEC = True

            RaiseEvent SECILDI(sender, e)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Here the sender is Button1, not the tab itself.
        RaiseEvent KAPAT(sender, e)
    End Sub
End Class
End Namespace
