Namespace TorvoRio
Partial Public Class DC_COMBO

    ''' <summary>
    ''' When set, typed letters are written in upper case.
    ''' </summary>
    Public Property KeyUpperCase As Boolean

    ''' <summary>
    ''' Marks a box whose value a record must have; set by the designers, read by nothing.
    ''' </summary>
    Public Property KayitZorunlu As Boolean

    ''' <summary>
    ''' The same flag as KeyEnterTab: Enter moves the focus on to the next control.
    ''' </summary>
    Public Property KeyEnter As Boolean
        Get
            Return KeyEnterTab
        End Get
        Set(ByVal value As Boolean)
            KeyEnterTab = value
        End Set
    End Property

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If KeyUpperCase Then e.KeyChar = Char.ToUpper(e.KeyChar, TR_KULTUR)
        MyBase.OnKeyPress(e)
    End Sub
End Class
End Namespace
