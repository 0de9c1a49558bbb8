' Windows Forms window holding designer-declared controls: buttons, a file dialog and two DC_TEXT
' fields, plus two per-form objects; WithEvents lets handlers bind to these controls through
' Handles clauses.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class STOK_EKLE
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button_ResimSec As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Button1 As Button
    Friend WithEvents Text_Stok_Ozellik As DC_TEXT
    Friend WithEvents Text_Stok_Aciklama As DC_TEXT
    Friend WithEvents Button_Ekle_Tur As Button
    Friend WithEvents Button_Ekle_AltBirim As Button
    Friend WithEvents Button_Ekle_Birim As Button
    Friend WithEvents Button_Ekle_AltGrup As Button
    Friend WithEvents Button_Ekle_AraGrup As Button
    Friend WithEvents Button_Ekle_Grup As Button

    ''' <summary>
    ''' Both initializers run once as each form instance is built, so all of this form's methods
    ''' share these same two objects.
    ''' </summary>
    Dim FR_Nesne As New Class1
    Dim Bilgi As New Cls_Stok

End Class
End Namespace
