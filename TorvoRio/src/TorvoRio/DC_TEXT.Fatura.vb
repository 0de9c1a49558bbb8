Namespace TorvoRio
Partial Public Class DC_TEXT

    Public Property BAKIYE As Boolean
    Public Property BorderColor As Color
    Public Property Buttons As Custom_Text.Button_Style
    Public Property DecimalNumber As Integer
    Public Property ENGELLI As Boolean
    Public Property FirstColor As Color
    Public Property Focus_Color As Color
    Public Property Image As Image
    Public Property Lock_Color As Color
    Public Property SecondColor As Color
    Public Property Stil As Custom_Text.Renk_Stil
    Public Property TURU As Custom_Text.Button_Type
    Public Property YazmaAlani As Custom_Text.Yazma_Alani

    ''' <summary>
    ''' A locked box cannot be edited.
    ''' </summary>
    Public Property LOCKED As Boolean
        Get
            Return Me.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.ReadOnly = value
        End Set
    End Property

    ''' <summary>
    ''' A numeric box takes digits only.
    ''' </summary>
    Public Property OnlyNumeric As Boolean

    Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
        If OnlyNumeric AndAlso Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
        MyBase.OnKeyPress(e)
    End Sub
End Class
End Namespace
