' Declares part of the designer-generated partial AYARLAR form: its Friend WithEvents controls (a
' TabPage, labels, a Panel, two RadioButtons, several DC_COMBO boxes and two
' ElleFen.ContextManager fields) plus two private state fields.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AYARLAR
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to the control's events through Handles clauses,
    ''' and Friend makes the control reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents Combo_Yazici_Barkod As DC_COMBO
    Friend WithEvents TabPage_Giderler As System.Windows.Forms.TabPage
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Combo_Giderler_OtomatikOdemesiOlanGiderler As DC_COMBO
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_Giderler_BilgiBalonundaUyar As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Giderler_OtomatikOdemeYap As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Combo_OdemeYapilacakBanka As DC_COMBO
    Friend WithEvents Combo_OdemeYapilacakKasa As DC_COMBO
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents VSeperator2 As ElleFen.ContextManager
    Friend WithEvents VSeperator1 As ElleFen.ContextManager

    ''' <summary>
    ''' This field has no initializer, so it stays Nothing until code assigns it.
    ''' </summary>
    Private ENV_TCMB As Class1
    ''' <summary>
    ''' This flag starts as False, the Boolean default, until code sets it.
    ''' </summary>
    Private IsLoadedAyarlar As Boolean

End Class
End Namespace
