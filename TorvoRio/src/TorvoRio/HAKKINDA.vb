' Fills Panel4 from the shared FORMLAR collection on load and hides Button1 unless the permission
' system is running and grants "EKLEME". The refresh button checks the company contract through
' Class_MSQL, shows the results in the labels and sets Panel2's visibility. Closing the form
' detaches every control from Panel4.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Public Class HAKKINDA
    Dim VT As Class1
    Dim MslVt As Class_MSQL
    Public Sub New()
        VT = New Class1
        MslVt = New Class_MSQL
        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()
        ' InitializeComponent() çağrısından sonra ekleyin.
    End Sub

    Private Sub HAKKINDA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i = 0 To FORMLAR.TotalCount - 1
            If LCase(FORMLAR.Item(i, 0)) IsNot Nothing Then
                Panel4.Controls.Add(FORMLAR.Item(i, 1))
            End If
        Next
        ' A negative result from the "EKLEME" check hides the button; zero or a positive value
        ' leaves it as designed.
        If VT.YetkiSistemiCalisiyorMu = False Then
            Button1.Visible = False
        ElseIf VT.YetkiSistemiKulllanicininYetkisiVarMi("EKLEME") < 0 Then
            Button1.Visible = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub Label7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.DoubleClick

    End Sub

    Private Sub LBL_SOZLESME_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBL_SOZLESME.DoubleClick

        Dim sonuc As DialogResult
        ' Opens the licence agreement modally.
        sonuc = (New LISANS_SOZLESMESI()).ShowDialog()
    End Sub

    Private Sub Button_Yenile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yenile.Click
        ' Panel2 stays hidden only when verification succeeds and the log check also returns True;
        ' every other path shows it.
        If MslVt.FIRMA_DOGRULAMA_KONTROL(KULLANICI_ADI_SOYADI) = True Then
            MslVt.FIRMA_BILGILERI_AL(KULLANICI_ADI_SOYADI)
            Me.LBL_FIRMANO.Text = FIRMA_ADI
            Me.LBL_FIRMAMESAJ.Text = ElleFen.SelectionLoader.FIRMA_KAYIT_DURUMU
            If MslVt.FIRMA_LOG_KONTROL(KULLANICI_ADI_SOYADI) = True Then
                Me.Panel2.Visible = False
            Else
                Me.Panel2.Visible = True
            End If
        Else
            Me.LBL_FIRMANO.Text = "-Firma Sözleşmesi Bulunmamaktadır.-"
            Me.LBL_FIRMAMESAJ.Text = "-Firma Sözleşmesi Bulunmamaktadır.-"
            Me.Panel2.Visible = True

        End If
        ' Same permission rule as on load, so a refresh re-applies it to Button1.
        If VT.YetkiSistemiCalisiyorMu = False Then
            Button1.Visible = False
        ElseIf VT.YetkiSistemiKulllanicininYetkisiVarMi("EKLEME") < 0 Then
            Button1.Visible = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The value stored in row 0, column 0 is itself used as the row index for the control to
        ' add.
        Panel4.Controls.Add(FORMLAR.Item(FORMLAR.Item(0, 0), 1))
    End Sub

    Private Sub HAKKINDA_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs from the last index down, because removing an item shifts the ones after it and a
        ' forward loop would skip controls.
        For i = Panel4.Controls.Count - 1 To 0 Step -1
            Try
                Panel4.Controls.Remove(Panel4.Controls.Item(i))
            Catch ex As Exception
                ' A failure is reported and the loop goes on with the next control.
                MsgBox(ex.ToString)
            End Try

        Next
    End Sub


End Class
End Namespace
