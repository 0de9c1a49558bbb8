Namespace TorvoRio
''' <summary>
''' The list screen's grid: editing and deleting follow PrmAllowEditing and PrmAllowDeleting, and
''' PrmEnableAndDisable turns the whole grid on or off.
''' </summary>
Public Class CalismaModuLisans
    Inherits DataGridView

    Public ReadOnly Property Appearance As New vbs_Appearance
    Public ReadOnly Property Navigation_BottomMenuAppearance As New NavigationAppearance

    Public Class NavigationAppearance
        Public Property PrmBackColor As Color
        Public Property PrmBackColor2 As Color
        Public Property PrmFont As Font
        Public Property PrmForeColor As Color
        Public Property PrmTransparancy As Integer
    End Class

    Public Property PrmAllowEditing As Boolean
        Get
            Return Not Me.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            Me.ReadOnly = Not value
        End Set
    End Property

    Public Property PrmAllowDeleting As Boolean
        Get
            Return AllowUserToDeleteRows
        End Get
        Set(ByVal value As Boolean)
            AllowUserToDeleteRows = value
        End Set
    End Property

    Public Property PrmEnableAndDisable As Boolean
        Get
            Return Enabled
        End Get
        Set(ByVal value As Boolean)
            Enabled = value
        End Set
    End Property

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then BackgroundColor = Appearance.BackColor
        MyBase.OnPaint(e)
    End Sub
End Class
End Namespace
