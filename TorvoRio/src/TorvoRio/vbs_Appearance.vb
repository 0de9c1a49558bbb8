Namespace TorvoRio
''' <summary>
''' Colours and font of one part of a list-screen control, and which of them the control applies.
''' </summary>
Public Class vbs_Appearance
    Public Property BackColor As Color = Color.Empty
    Public Property BackColor2 As Color = Color.Empty
    Public Property BackColorAlpha As Integer = 255
    Public Property Font As Font
    Public Property ForeColor As Color = Color.Empty
    Public ReadOnly Property Options As New AppearanceOptions

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    ''' <summary>
    ''' Gives the control the colours and font whose Use flag is set.
    ''' </summary>
    Friend Sub Uygula(ByVal KONTROL As Control)
        If Options.UseBackColor AndAlso Not BackColor.IsEmpty Then KONTROL.BackColor = Color.FromArgb(BackColorAlpha, BackColor)
        If Options.UseFont AndAlso Font IsNot Nothing Then KONTROL.Font = Font
        If Options.UseForeColor AndAlso Not ForeColor.IsEmpty Then KONTROL.ForeColor = ForeColor
    End Sub
End Class
End Namespace
