' Holds the field declarations for one part of a partial Windows Forms form: labels, a tab control
' with two pages, a picture box, an open-file dialog, buttons, the project's own text and combo
' controls, and a few state fields. Other parts of the same partial class see these fields
' directly, so they can fill them in, read them and handle their events.
Namespace TorvoRio
Partial Public Class STOK_GOSTER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a method in any part of this partial class attach to these controls' events
    ''' with a Handles clause; each field is Nothing until something assigns it.
    ''' </summary>
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_OrtalamaSatisFiyat As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_EnYuksekSatisFiyat As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_EnYuksekSatisTarih As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_EnDusukSatisFiyat As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_EnDusukSatisTarih As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_EnSonSatisFiyat As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_EnSonSatisTarih As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_ToplamSatisSayisi As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label_Istk_ToplamAlisSayisi As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Text_Stok_Ozellik As TorvoRio.DC_TEXT
    Friend WithEvents Text_Stok_Aciklama As TorvoRio.DC_TEXT
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button_ResimSec As System.Windows.Forms.Button
    Friend WithEvents Picture_StokResim As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Combo_Ara_Grup As TorvoRio.DC_COMBO
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents VSeperator1 As ElleFen.ContextManager

    ''' <summary>
    ''' Dim at class level makes these fields private to the form. The two Booleans start False and
    ''' the two Friend strings start Nothing, and those strings can be read and set from anywhere in
    ''' the assembly.
    ''' </summary>
    Dim C_Kategori_U As Class1
    Dim Stok_Kod_Degisti As Boolean
    Dim Stok_Resim_Degisti As Boolean
    Friend Stok_Kod_Kontrol As String
    Friend Stok_Resim_Kontrol As String

    ''' <summary>
    ''' Empty handler with the standard sender and EventArgs signature, so it can be attached to any
    ''' such event and does nothing when that event fires.
    ''' </summary>
    Private Sub Bos_Olay(sender As Object, e As EventArgs)
    End Sub

End Class
End Namespace
