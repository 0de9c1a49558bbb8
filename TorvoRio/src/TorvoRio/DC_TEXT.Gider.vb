Namespace TorvoRio
Partial Public Class DC_TEXT

    ''' <summary>
    ''' When set, Enter moves the focus on to the next control.
    ''' </summary>
    Public Property KeyEnter As Boolean

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        If KeyEnter AndAlso e.KeyCode = Keys.Enter AndAlso Not Me.Multiline AndAlso Me.Parent IsNot Nothing Then
            Me.Parent.SelectNextControl(Me, True, True, True, True)
        End If
        MyBase.OnKeyDown(e)
    End Sub

End Class
End Namespace
