Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class YILSONU_DEVIR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents DataGridView8 As DataGridView
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents RadioButton9 As RadioButton
    Friend WithEvents RadioButton10 As RadioButton
    Friend WithEvents TabControl6 As TabControl
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents DataGridView9 As DataGridView
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents DataGridView10 As DataGridView
    Friend WithEvents TabControl7 As TabControl
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents DataGridView11 As DataGridView
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents DataGridView12 As DataGridView
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Panel7 As Panel
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents RadioButton11 As RadioButton
    Friend WithEvents RadioButton12 As RadioButton
    Friend WithEvents TabPage19 As TabPage
    Friend WithEvents TabControl8 As TabControl
    Friend WithEvents TabPage20 As TabPage
    Friend WithEvents DataGridView13 As DataGridView
    Friend WithEvents TabPage21 As TabPage
    Friend WithEvents DataGridView14 As DataGridView
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents Panel8 As Panel
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents RadioButton13 As RadioButton
    Friend WithEvents RadioButton14 As RadioButton
    Friend WithEvents Label_DevredilecekYili As Label

    ''' <summary>
    ''' The designer does not create these helpers. They stay Nothing until form code assigns them,
    ''' so any member call before then throws NullReferenceException.
    ''' </summary>
    Dim classGenel As Class1
    Dim classSql As Class_MSQL
    Dim classDevir As Class_Devir
    ''' <summary>
    ''' This starts at 0 each time a form instance is created.
    ''' </summary>
    Dim counter As Integer
End Class
End Namespace
