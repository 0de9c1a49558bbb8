' Runs the action for the record selected in DGV_CEKSENET and opens a context menu from BTN_MENU.
' The action handler loads the CEK_SENET row keyed by the first cell of the current row and stops
' if that record already has movements. It then takes the account id from the matching HESAPLAR
' row and asks for confirmation based on SENET_ODEMELERI. Finally it dispatches on TIP to one of
' four CekSenet methods and re-queries the grid.
Imports FirebirdSql.Data.FirebirdClient

Namespace TorvoRio
Partial Public Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    Private cnv As Cls_CekSenet

    Private Sub DeployDialog(e As Object, m As EventArgs) Handles Button_IslemYap.Click
        ' Exits on an empty grid, a current row index of -1, or an empty key cell.
        If Me.DGV_CEKSENET.Rows.Count = 0 Then Exit Sub
        If Me.DGV_CEKSENET.CurrentRow.Index = -1 Then Exit Sub
        If Me.DGV_CEKSENET.CurrentRow.Cells(0).Value = Nothing Then Exit Sub
        If LisansGecerli(LisansBilgisi) = False Then
            Dim cvb = MsgBox(Mesajlar(0), MsgBoxStyle.Question, MESAJ_BASLIGI)
            Exit Sub
        End If

        Dim dsBelge As New DataSet
        Dim dsFatura As New DataSet
        Dim dsHesap As New DataSet
        Dim FaturaData As New Cls_Fatura
        ' SqlMetni doubles single quotes before the value is placed between quotes, so O'Neil
        ' becomes O''Neil.
        dsBelge = ElleFen.SorguDataSet("SELECT * FROM CEK_SENET WHERE CEK_SENET_INDEX_ID = '" & SqlMetni(Me.DGV_CEKSENET.CurrentRow.Cells(0).Value) & "'")
        If dsBelge.Tables(0).Rows.Count = 0 Then
            MsgBox(Mesajlar(23), MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Exit Sub
        End If

        Dim islemTipi As Long = 0
        Dim hesapId As Long = 0
        If CekSenet.CEK_SENET_ISLEM_HAREKET_VARMI(CLng(dsBelge.Tables(0).Rows(0).Item("CEK_SENET_INDEX_ID"))) Then
            MsgBox(Mesajlar(24), MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Exit Sub
        End If

        dsHesap = ElleFen.SorguDataSet("SELECT * FROM HESAPLAR WHERE SATIRID = '" & SqlMetni(dsBelge.Tables(0).Rows(0).Item("SATIRID")) & "'")
        If dsHesap.Tables(0).Rows.Count = 0 Then
            MsgBox(Mesajlar(26), MsgBoxStyle.Exclamation, MESAJ_BASLIGI)
            Exit Sub
        End If

        ' The account id is the first column of the first HESAPLAR row that shares the record's
        ' SATIRID.
        hesapId = CLng(dsHesap.Tables(0).Rows(0).Item(0))
        dsFatura = ElleFen.SorguDataSet("SELECT * FROM SENET_ODEMELERI WHERE SATIRID = '" & SqlMetni(dsBelge.Tables(0).Rows(0).Item("SATIRID")) & "'")
        ' A linked invoice with movements, or no payment row at all, each needs a Yes answer; No
        ' ends the method before anything changes.
        If dsFatura.Tables(0).Rows.Count > 0 Then
            If FaturaData.FATURA_ISLEM_HAREKET_VARMI(CLng(dsFatura.Tables(0).Rows(0).Item("FATURAID"))) Then
                If MsgBox(Mesajlar(27), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, MESAJ_BASLIGI) = MsgBoxResult.No Then Exit Sub
            End If
        Else
            If MsgBox(Mesajlar(28), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Mesajlar(22)) = MsgBoxResult.No Then Exit Sub
        End If

        ' The id is kept in the shared ElleFen.SymbolService.bzd and passed from there, so it
        ' stays set after this method returns.
        ElleFen.SymbolService.bzd = CLng(dsBelge.Tables(0).Rows(0).Item("CEK_SENET_INDEX_ID"))
        Try
            ' TIP is compared as the text "1" to "4"; any other value shows a message and exits
            ' without a refresh.
            Select Case CStr(dsBelge.Tables(0).Rows(0).Item("TIP"))
                Case "1"
                    CekSenet.SplitMenu(ElleFen.SymbolService.bzd, hesapId, islemTipi)
                Case "2"
                    CekSenet.TahsilEt(ElleFen.SymbolService.bzd, hesapId, islemTipi)
                Case "3"
                    CekSenet.CiroEt(ElleFen.SymbolService.bzd, hesapId, islemTipi)
                Case "4"
                    CekSenet.ClearContext(ElleFen.SymbolService.bzd, hesapId, islemTipi)
                Case Else
                    MsgBox(Mesajlar(29), MsgBoxStyle.Exclamation, Mesajlar(21))
                    Exit Sub
            End Select
            MsgBox(Mesajlar(25), MsgBoxStyle.Information, MESAJ_BASLIGI)
            AnaFormuYenile()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, MESAJ_BASLIGI)
            Exit Sub
        End Try
        Me.BTN_SORGULA.PerformClick()
    End Sub

    Private Shared Function SqlMetni(deger As Object) As String
        Return Convert.ToString(deger).Replace("'", "''")
    End Function

    Private Sub CloneView(e As Object, m As EventArgs) Handles BTN_MENU.Click
        If Me.DGV_CEKSENET.Rows.Count = 0 Then Exit Sub
        If Me.DGV_CEKSENET.CurrentRow.Index = -1 Then Exit Sub
        If KopyalamaYetkisi(LisansBilgisi) = False Then
            Dim cvb = MsgBox(Mesajlar(0), MsgBoxStyle.Question, MESAJ_BASLIGI)
        Else
            ' The point is relative to BTN_MENU: x is BTN_MENU.Left minus the menu's Left, e.g.
            ' 100 − 40 = 60, while y reduces to minus the menu's Top, because BTN_MENU.Top cancels
            ' out.
            Me.ContextMenuStrip2.Show(Me.BTN_MENU, New Point(Me.BTN_MENU.Left - Me.ContextMenuStrip2.Left, Me.BTN_MENU.Top - Me.ContextMenuStrip2.Top - Me.BTN_MENU.Top))
        End If
    End Sub

End Class
End Namespace
