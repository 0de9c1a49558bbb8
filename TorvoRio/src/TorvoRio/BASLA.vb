' A startup form that, when loaded, runs a loader and switches its timer on or off from a
' looked-up value. YUKLE makes a similar timer decision, then takes one of two paths to show GIRIS
' and update this form. While enabled, each timer tick calls ACIKFIRMALAR on the form's single
' Class1 instance.
Imports System.IO
Namespace TorvoRio
Public Class BASLA
    ''' <summary>
    ''' One instance lives as long as the form and is reused by every timer tick.
    ''' </summary>
    Dim VeriIo As New Class1
    Dim MENU_USER As New ComboBox
    Dim mevcutkullanicilar As New ListBox
    Public Sub New()
        InitializeComponent()
        ElleFen.MenuItemSettings.SplitMenu()
        ElleFen.SelectionLoader.doe.Kullanıcı_Kayit_Defteri_Tasi(CType(ElleFen.IconSet.SplitMenu(364120), SabitDegerler.Kullanıcı_Kayit_Defteri_Bagla))
    End Sub
    Public Sub YUKLE()
        ' The timer runs only when the looked-up value is nonzero.
        Timer1.Enabled = ElleFen.IconSet.SplitMenu(364088) <> 0
        Dim BPH As String = ElleFen.NodeService.SplitMenu(529323)
        ElleFen.BuilderSettings.SplitMenu(BPH)
        Select Case ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ElleFen.BuilderSettings.bzs), ElleFen.IconSet.SplitMenu(364092))))
            Case (ElleFen.IconSet.SplitMenu(364096))
                ElleFen.ContextInfo.SplitMenu(My.Forms.GIRIS)
                ElleFen.DialogPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364100) <> 0)
            ' Unlike the first case, this path makes two extra calls, one of them on GIRIS, before
            ' the same final call on this form.
            Case Else
                ElleFen.BitmapService.SplitMenu(ElleFen.IconSet.SplitMenu(364104))
                ElleFen.ContextInfo.SplitMenu(My.Forms.GIRIS)
                ElleFen.ComponentSettingsToolboxLayout.ClearContext(My.Forms.GIRIS, ElleFen.IconSet.SplitMenu(364108) <> 0)
                ElleFen.DialogPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(364112) <> 0)
        End Select
    End Sub
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        VeriIo.ACIKFIRMALAR()
    End Sub

    Private Sub BASLA_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ElleFen.SelectionLoader.START_load()
        ' The timer state is set only after START_load returns.
        Timer1.Enabled = ElleFen.IconSet.SplitMenu(364116) <> 0
    End Sub

End Class
End Namespace
