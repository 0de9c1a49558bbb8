Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PARA_SAYMA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TOPLAM_TOPLAM = New System.Windows.Forms.Label()
        Me.MIKTAR_TOPLAM = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TOPLAM_005 = New System.Windows.Forms.Label()
        Me.TOPLAM_010 = New System.Windows.Forms.Label()
        Me.TOPLAM_025 = New System.Windows.Forms.Label()
        Me.TOPLAM_050 = New System.Windows.Forms.Label()
        Me.TOPLAM_1 = New System.Windows.Forms.Label()
        Me.TOPLAM_5 = New System.Windows.Forms.Label()
        Me.TOPLAM_10 = New System.Windows.Forms.Label()
        Me.TOPLAM_20 = New System.Windows.Forms.Label()
        Me.TOPLAM_50 = New System.Windows.Forms.Label()
        Me.TOPLAM_100 = New System.Windows.Forms.Label()
        Me.TOPLAM_200 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MIKTAR_005 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_025 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_010 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_050 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_1 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_5 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_10 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_20 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_50 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_100 = New System.Windows.Forms.TextBox()
        Me.MIKTAR_200 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TUTAR_005 = New System.Windows.Forms.Label()
        Me.TUTAR_010 = New System.Windows.Forms.Label()
        Me.TUTAR_025 = New System.Windows.Forms.Label()
        Me.TUTAR_050 = New System.Windows.Forms.Label()
        Me.TUTAR_1 = New System.Windows.Forms.Label()
        Me.TUTAR_5 = New System.Windows.Forms.Label()
        Me.TUTAR_10 = New System.Windows.Forms.Label()
        Me.TUTAR_20 = New System.Windows.Forms.Label()
        Me.TUTAR_50 = New System.Windows.Forms.Label()
        Me.TUTAR_100 = New System.Windows.Forms.Label()
        Me.TUTAR_200 = New System.Windows.Forms.Label()
        Me.PANEL_TANIMLAR_BAR = New System.Windows.Forms.Panel()
        Me.LABEL_FORMBILGI = New System.Windows.Forms.Label()
        Me.Separator1 = New TorvoRio.Separator()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.PANEL_TANIMLAR_BAR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        '
        'TOPLAM_TOPLAM
        '
        Me.TOPLAM_TOPLAM.Name = "TOPLAM_TOPLAM"
        '
        'MIKTAR_TOPLAM
        '
        Me.MIKTAR_TOPLAM.Name = "MIKTAR_TOPLAM"
        '
        'Label26
        '
        Me.Label26.Name = "Label26"
        '
        'Label24
        '
        Me.Label24.Name = "Label24"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TOPLAM_005)
        Me.Panel2.Controls.Add(Me.TOPLAM_010)
        Me.Panel2.Controls.Add(Me.TOPLAM_025)
        Me.Panel2.Controls.Add(Me.TOPLAM_050)
        Me.Panel2.Controls.Add(Me.TOPLAM_1)
        Me.Panel2.Controls.Add(Me.TOPLAM_5)
        Me.Panel2.Controls.Add(Me.TOPLAM_10)
        Me.Panel2.Controls.Add(Me.TOPLAM_20)
        Me.Panel2.Controls.Add(Me.TOPLAM_50)
        Me.Panel2.Controls.Add(Me.TOPLAM_100)
        Me.Panel2.Controls.Add(Me.TOPLAM_200)
        Me.Panel2.Name = "Panel2"
        '
        'TOPLAM_005
        '
        Me.TOPLAM_005.Name = "TOPLAM_005"
        '
        'TOPLAM_010
        '
        Me.TOPLAM_010.Name = "TOPLAM_010"
        '
        'TOPLAM_025
        '
        Me.TOPLAM_025.Name = "TOPLAM_025"
        '
        'TOPLAM_050
        '
        Me.TOPLAM_050.Name = "TOPLAM_050"
        '
        'TOPLAM_1
        '
        Me.TOPLAM_1.Name = "TOPLAM_1"
        '
        'TOPLAM_5
        '
        Me.TOPLAM_5.Name = "TOPLAM_5"
        '
        'TOPLAM_10
        '
        Me.TOPLAM_10.Name = "TOPLAM_10"
        '
        'TOPLAM_20
        '
        Me.TOPLAM_20.Name = "TOPLAM_20"
        '
        'TOPLAM_50
        '
        Me.TOPLAM_50.Name = "TOPLAM_50"
        '
        'TOPLAM_100
        '
        Me.TOPLAM_100.Name = "TOPLAM_100"
        '
        'TOPLAM_200
        '
        Me.TOPLAM_200.Name = "TOPLAM_200"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MIKTAR_005)
        Me.Panel1.Controls.Add(Me.MIKTAR_025)
        Me.Panel1.Controls.Add(Me.MIKTAR_010)
        Me.Panel1.Controls.Add(Me.MIKTAR_050)
        Me.Panel1.Controls.Add(Me.MIKTAR_1)
        Me.Panel1.Controls.Add(Me.MIKTAR_5)
        Me.Panel1.Controls.Add(Me.MIKTAR_10)
        Me.Panel1.Controls.Add(Me.MIKTAR_20)
        Me.Panel1.Controls.Add(Me.MIKTAR_50)
        Me.Panel1.Controls.Add(Me.MIKTAR_100)
        Me.Panel1.Controls.Add(Me.MIKTAR_200)
        Me.Panel1.Name = "Panel1"
        '
        'MIKTAR_005
        '
        Me.MIKTAR_005.Name = "MIKTAR_005"
        '
        'MIKTAR_025
        '
        Me.MIKTAR_025.Name = "MIKTAR_025"
        '
        'MIKTAR_010
        '
        Me.MIKTAR_010.Name = "MIKTAR_010"
        '
        'MIKTAR_050
        '
        Me.MIKTAR_050.Name = "MIKTAR_050"
        '
        'MIKTAR_1
        '
        Me.MIKTAR_1.Name = "MIKTAR_1"
        '
        'MIKTAR_5
        '
        Me.MIKTAR_5.Name = "MIKTAR_5"
        '
        'MIKTAR_10
        '
        Me.MIKTAR_10.Name = "MIKTAR_10"
        '
        'MIKTAR_20
        '
        Me.MIKTAR_20.Name = "MIKTAR_20"
        '
        'MIKTAR_50
        '
        Me.MIKTAR_50.Name = "MIKTAR_50"
        '
        'MIKTAR_100
        '
        Me.MIKTAR_100.Name = "MIKTAR_100"
        '
        'MIKTAR_200
        '
        Me.MIKTAR_200.Name = "MIKTAR_200"
        '
        'Label4
        '
        Me.Label4.Name = "Label4"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.TUTAR_005)
        Me.Panel10.Controls.Add(Me.TUTAR_010)
        Me.Panel10.Controls.Add(Me.TUTAR_025)
        Me.Panel10.Controls.Add(Me.TUTAR_050)
        Me.Panel10.Controls.Add(Me.TUTAR_1)
        Me.Panel10.Controls.Add(Me.TUTAR_5)
        Me.Panel10.Controls.Add(Me.TUTAR_10)
        Me.Panel10.Controls.Add(Me.TUTAR_20)
        Me.Panel10.Controls.Add(Me.TUTAR_50)
        Me.Panel10.Controls.Add(Me.TUTAR_100)
        Me.Panel10.Controls.Add(Me.TUTAR_200)
        Me.Panel10.Name = "Panel10"
        '
        'TUTAR_005
        '
        Me.TUTAR_005.Name = "TUTAR_005"
        '
        'TUTAR_010
        '
        Me.TUTAR_010.Name = "TUTAR_010"
        '
        'TUTAR_025
        '
        Me.TUTAR_025.Name = "TUTAR_025"
        '
        'TUTAR_050
        '
        Me.TUTAR_050.Name = "TUTAR_050"
        '
        'TUTAR_1
        '
        Me.TUTAR_1.Name = "TUTAR_1"
        '
        'TUTAR_5
        '
        Me.TUTAR_5.Name = "TUTAR_5"
        '
        'TUTAR_10
        '
        Me.TUTAR_10.Name = "TUTAR_10"
        '
        'TUTAR_20
        '
        Me.TUTAR_20.Name = "TUTAR_20"
        '
        'TUTAR_50
        '
        Me.TUTAR_50.Name = "TUTAR_50"
        '
        'TUTAR_100
        '
        Me.TUTAR_100.Name = "TUTAR_100"
        '
        'TUTAR_200
        '
        Me.TUTAR_200.Name = "TUTAR_200"
        '
        'PANEL_TANIMLAR_BAR
        '
        Me.PANEL_TANIMLAR_BAR.Controls.Add(Me.LABEL_FORMBILGI)
        Me.PANEL_TANIMLAR_BAR.Name = "PANEL_TANIMLAR_BAR"
        '
        'LABEL_FORMBILGI
        '
        Me.LABEL_FORMBILGI.Name = "LABEL_FORMBILGI"
        '
        'Separator1
        '
        Me.Separator1.Name = "Separator1"
        '
        'PARA_SAYMA
        '
        Me.Controls.Add(Me.Separator1)
        Me.Controls.Add(Me.PANEL_TANIMLAR_BAR)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TOPLAM_TOPLAM)
        Me.Controls.Add(Me.MIKTAR_TOPLAM)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel10)
        Me.Name = "PARA_SAYMA"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.PANEL_TANIMLAR_BAR.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_TOPLAM As System.Windows.Forms.Label
    Friend WithEvents MIKTAR_TOPLAM As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TOPLAM_005 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_010 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_025 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_050 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_1 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_5 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_10 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_20 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_50 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_100 As System.Windows.Forms.Label
    Friend WithEvents TOPLAM_200 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MIKTAR_005 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_025 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_010 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_050 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_1 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_5 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_10 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_20 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_50 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_100 As System.Windows.Forms.TextBox
    Friend WithEvents MIKTAR_200 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TUTAR_005 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_010 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_025 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_050 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_1 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_5 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_10 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_20 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_50 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_100 As System.Windows.Forms.Label
    Friend WithEvents TUTAR_200 As System.Windows.Forms.Label
    Friend WithEvents PANEL_TANIMLAR_BAR As System.Windows.Forms.Panel
    Friend WithEvents LABEL_FORMBILGI As System.Windows.Forms.Label
    Friend WithEvents Separator1 As TorvoRio.Separator
End Class
End Namespace
