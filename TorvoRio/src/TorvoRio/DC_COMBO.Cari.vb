Namespace TorvoRio
Partial Public Class DC_COMBO

    ''' <summary>
    ''' When set, text that is not one of the items is cleared as the box is left.
    ''' </summary>
    Public Property LimitToList As Boolean

    ''' <summary>
    ''' When set, Enter moves the focus on to the next control.
    ''' </summary>
    Public Property KeyEnterTab As Boolean

    Public Property ForeColorControl As Color
        Get
            Return Me.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.ForeColor = value
        End Set
    End Property

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        If LimitToList AndAlso Me.Text <> "" AndAlso Me.FindStringExact(Me.Text) < 0 Then Me.Text = ""
        MyBase.OnValidating(e)
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        If KeyEnterTab AndAlso e.KeyCode = Keys.Enter AndAlso Not Me.DroppedDown AndAlso Me.Parent IsNot Nothing Then
            Me.Parent.SelectNextControl(Me, True, True, True, True)
        End If
        MyBase.OnKeyDown(e)
    End Sub
End Class
End Namespace
