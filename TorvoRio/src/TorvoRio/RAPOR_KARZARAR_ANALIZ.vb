' Designer-generated half of a Windows Forms form that declares WithEvents fields for panels, a
' DataGridView and BalonBilgi controls, grouped by suffix, plus two private helper fields.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_KARZARAR_ANALIZ
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Balon1_Ay_12 stands apart from the _1 and _3 groups below.
    ''' </summary>
    Friend WithEvents Balon1_Ay_12 As BalonBilgi
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents Pnl_Ay1 As Panel
    Friend WithEvents Balon10_Ay_1 As BalonBilgi
    Friend WithEvents Balon9_Ay_1 As BalonBilgi
    Friend WithEvents Balon8_Ay_1 As BalonBilgi
    Friend WithEvents Balon7_Ay_1 As BalonBilgi
    Friend WithEvents Balon6_Ay_1 As BalonBilgi
    Friend WithEvents Balon5_Ay_1 As BalonBilgi
    Friend WithEvents Balon4_Ay_1 As BalonBilgi
    Friend WithEvents Balon3_Ay_1 As BalonBilgi
    Friend WithEvents Balon2_Ay_1 As BalonBilgi
    Friend WithEvents Balon1_Ay_1 As BalonBilgi
    Friend WithEvents DGV_AY_1 As DataGridView
    ''' <summary>
    ''' The _3 group repeats the _1 layout: a panel and ten BalonBilgi fields, numbered ten down to
    ''' one.
    ''' </summary>
    Friend WithEvents Pnl_Ay3 As Panel
    Friend WithEvents Balon10_Ay_3 As BalonBilgi
    Friend WithEvents Balon9_Ay_3 As BalonBilgi
    Friend WithEvents Balon8_Ay_3 As BalonBilgi
    Friend WithEvents Balon7_Ay_3 As BalonBilgi
    Friend WithEvents Balon6_Ay_3 As BalonBilgi
    Friend WithEvents Balon5_Ay_3 As BalonBilgi
    Friend WithEvents Balon4_Ay_3 As BalonBilgi
    Friend WithEvents Balon3_Ay_3 As BalonBilgi
    Friend WithEvents Balon2_Ay_3 As BalonBilgi
    Friend WithEvents Balon1_Ay_3 As BalonBilgi

    ''' <summary>
    ''' Dim at class level makes these fields Private; both are declared without New, so no instance
    ''' is created here.
    ''' </summary>
    Dim Class_KarZarar As Class_KarZarar
    Dim Class1 As Class1

End Class
End Namespace
