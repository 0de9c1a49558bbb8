' Handles mouse and menu events for the bank card grid on this form. Releasing the right button
' opens a context menu. Resizing a column saves the grid layout when updates are allowed. The sort
' menu items store the chosen ordering and then refresh the list.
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

        Private Sub SAG_TU_ISLEMLERI(sender As Object, e As MouseEventArgs) Handles DGV_BANKA.MouseUp
            Dim HangiButon = e.Button
            If HangiButon = MouseButtons.Middle Then
                Exit Sub
            End If
            If HangiButon = Windows.Forms.MouseButtons.Right Then
                ' MousePosition is in screen coordinates, which is what this Show(x, y) overload
                ' expects.
                ContextMenuStrip2.Show(MousePosition.X, MousePosition.Y)
            End If
        End Sub

        Private Sub BİLEŞİM(sender As Object, e As DataGridViewColumnEventArgs) Handles DGV_BANKA.ColumnWidthChanged
            ' Width changes made while BANKA_ANA_GUNCELLE_IZIN is False are not saved.
            If BANKA_ANA_GUNCELLE_IZIN = True Then
                ElleFen.SelectionLoader.doz.BANKA_KARTLAR_LISTESI_DIZAYN_GUNCELLE(DGV_BANKA)
            End If
        End Sub

        Private Sub CIKIS_TIKLANDI(sender As Object, e As EventArgs)
            ' The currency mode is reset to TL before the form closes with Cancel.
            DOVIZLI_ISLEM = TS.Class_Genel.DIL.TL
            Me.DialogResult = MsgBoxResult.Cancel
        End Sub

        Private Sub BOS_OLAY(sender As Object, e As EventArgs)
        End Sub


        Private Sub LIST_SELECT1_TIKLANDI(sender As Object, e As EventArgs) Handles SıfırlaToolStripMenuItem.Click
            ' Both sort handlers follow the same order: store the ordering, pass the clicked item
            ' and sort button to kodsiras, then call SECILI_ORDER_BY_LIST.
            ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = Class_Query.BANKA_KARTI_SIRALAMA.ALFABETIK_A_Z
            kodsiras(cfp, CType(Me, Object), LIST_SELECT(SıfırlaToolStripMenuItem, MenuButton_Sirala))
            SECILI_ORDER_BY_LIST(CType(Me, Object))
        End Sub

        Private Sub LIST_SELECT2_TIKLANDI(sender As Object, e As EventArgs) Handles BankaAdıAlfabetikAZToolStripMenuItem.Click
            ElleFen.SelectionLoader.dpb.BANKA___BANKA_KARTI_SECILEN_SIRALAMA = Class_Query.BANKA_KARTI_SIRALAMA.BANKA_ADI_ALFABETIK_A_Z
            kodsiras(cfp, CType(Me, Object), LIST_SELECT(BankaAdıAlfabetikAZToolStripMenuItem, MenuButton_Sirala))
            SECILI_ORDER_BY_LIST(CType(Me, Object))
        End Sub
    End Class
End Namespace
