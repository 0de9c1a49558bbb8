Imports System.ComponentModel
Imports FastReport
Imports FastReport.Data
Imports System.Drawing.Text
Imports System.Data.OleDb
Imports FirebirdSql.Data.FirebirdClient
Imports System.Runtime.Serialization.Formatters.Binary
Imports TorvoRio.FunctionClass
Imports TorvoRio.KASA_ALT
Imports TorvoRio.BANKA_ALT

Namespace TorvoRio
    Partial Public Class BANKA_ANA
        Inherits Form

        Private Sub SAG_TU_ISLEMLERI(sender As Object, e As MouseEventArgs)
            Dim HangiButon = e.Button
            If HangiButon = MouseButtons.Middle Then
                Exit Sub
            End If
            If HangiButon = Windows.Forms.MouseButtons.Right Then
                ' MousePosition gives screen coordinates, matching Show(x, y) with no owner
                ' control, so the menu opens at the cursor.
                ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
            End If
        End Sub

        Private Sub BİLEŞİM(sender As Object, e As DataGridViewColumnEventArgs)
            ' Header clicks recalculate only while BANKA_ANA_GUNCELLE_IZIN is True; otherwise they
            ' are ignored.
            If BANKA_ANA_GUNCELLE_IZIN = True Then
                DILIM_MALIYET(doz, DataGridView1)
            End If
        End Sub

        Private Sub CIKIS_TIKLANDI(sender As Object, e As EventArgs)
            ' The currency mode goes back to TL before the form closes.
            DOVIZLI_ISLEM = TS.Class_Genel.DIL.TL
            ' Setting DialogResult closes a modally shown form; MsgBoxResult.Cancel has the same
            ' value as DialogResult.Cancel.
            Me.DialogResult = MsgBoxResult.Cancel
        End Sub

        Private Sub BOS_OLAY(sender As Object, e As EventArgs)
        End Sub


        Private Sub LIST_SELECT1_TIKLANDI(sender As Object, e As EventArgs)
            dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = Class_Query.BANKA_KARTI_SIRALAMA.KOD_ALFABETIK
            kodsiras(cfp, CType(Me, Object), LIST_SELECT(LIST_SELECT1, LIST_VIEW1))
            SECILI_ORDER_BY_LIST(CType(Me, Object))
        End Sub

        Private Sub LIST_SELECT2_TIKLANDI(sender As Object, e As EventArgs)
            dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = Class_Query.BANKA_KARTI_SIRALAMA.ADI_ALFABETIK
            kodsiras(cfp, CType(Me, Object), LIST_SELECT(LIST_SELECT2, LIST_VIEW1))
            SECILI_ORDER_BY_LIST(CType(Me, Object))
        End Sub
    End Class
End Namespace
