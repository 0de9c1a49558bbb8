' Event handlers for a stock-movement form. A right click opens a context menu over the grid, and
' another handler routes mouse-button values to BuildDialog. OrderBuilder runs several checks
' before passing the selected stock to STOK_HAREKETLER_SAYIM_FISI. Each handler looks up the
' selected id held in dpi by calling STOK_ID_BUL on a newly fetched STOK_ISLEMLERI_GETIR data set.
Namespace TorvoRio
Partial Public Class STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private Sub ReducePciture(e As Object, m As EventArgs)

        Dim ds As DataSet = STOK_ISLEMLERI_GETIR()

        Dim STK2 As New STOK_ISLEMYAP

        STK2.SECILEN_STOK_ID = STOK_ID_BUL(ds, Val(dpi.STOK_HAREKET_SECILEN_STOK_ID))

        Dim y As Windows.Forms.DialogResult = MessageBox.Show(cX.MESSAGE_ARE_SURE_YOU_WANT_DELETE_RECORD, "UYARI", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub SplitMenu(e As Object, m As DataGridViewCellEventArgs)


    End Sub

    Private Sub OrderBuilder(e As Object, m As EventArgs)
        ' Returns early for the STK_ISLEM_SATIS index or an exactly empty GTIN text; text made
        ' only of spaces passes this check.
        If cmbIslemTipi.SelectedIndex = STK_ISLEM_SATIS Then Exit Sub
        If txtGTIN.Text = "" Then Exit Sub
        ' The order-slip check runs only when radioCikis is checked, and a True result from it
        ' ends the handler.
        If radioCikis.IsChecked = True Then


            Dim ds As DataSet = STOK_ISLEMLERI_GETIR()

            Dim STK As New STOK_ISLEMYAP

            ' Val reads the leading number of the id and gives 0 when there is none.
            STK.SECILEN_STOK_ID = STOK_ID_BUL(ds, Val(dpi.STOK_HAREKET_SECILEN_STOK_ID))
            If STOK_SIPARIS_FISI_KONTROLU(STK) = True Then Exit Sub

        End If


        Dim dsSTK As DataSet = STOK_ISLEMLERI_GETIR()

        ' A False result here stops the handler before STK2 is built.
        If MudahaleSonrasiStokVarsaIzinVer(STOK_ID_BUL(dsSTK, Val(dpi.STOK_HAREKET_SECILEN_STOK_ID))) = False Then Exit Sub

        Dim ds2 As DataSet = STOK_ISLEMLERI_GETIR()

        Dim STK2 As New STOK_ISLEMYAP


        STK2.SECILEN_STOK_ID = STOK_ID_BUL(ds2, Val(dpi.STOK_HAREKET_SECILEN_STOK_ID))


        ' For this DS_ID() value only a warning box appears and nothing is passed on; otherwise
        ' the stock goes on with MUDAHALE_TIPI.TUMU.
        If DS_ID() = ENUM_ON_MUHASEBE_FIS._1_REKLAM_STOK_AMBALAJ_FISI_ Then
            Dim x As Windows.Forms.DialogResult = MessageBox.Show("Bu Stok Hareketi Kampanyalı Olduğu İçin Değiştirilemez!", "UYARI", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            STOK_HAREKETLER_SAYIM_FISI(dpi.cGENEL_STOKLAR, STK2, Class_KayitGoster.MUDAHALE_TIPI.TUMU)

        End If

    End Sub

    Private Sub SplitMenu(e As Object, m As MouseEventArgs)
        If CInt(m.Button) = ENUM_MOUSE.SAG_TIK Then

            ' The menu opens at the click point, which is given in gridSATIRLAR coordinates.
            ContextMenuStrip1.Show(gridSATIRLAR, New Drawing.Point(m.X, m.Y))
        End If
    End Sub

    Private Sub DisposeConnection(e As Object, m As EventArgs)


        Dim y As Windows.Forms.DialogResult = MessageBox.Show(cX.MESSAGE_ARE_SURE_YOU_WANT_DELETE_RECORD, "UYARI", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

    End Sub

    Private Sub UnregisterMethod(e As Object, m As EventArgs)


    End Sub

    Private Sub ConnectGroup(e As Object, m As EventArgs)


    End Sub

    Private Sub ClearContext(e As Object, m As MouseEventArgs)


        ' A button value that matches neither case skips BuildDialog, but SayImpl still runs with
        ' the current Stack.Count.
        Select Case CInt(m.Button)

            Case ENUM_MOUSE.SAG_TIK_SATIR_ALTINA_EKLE_

                BuildDialog(cx.MSG_T, False)
            Case ENUM_MOUSE.SAG_TIK_SATIR_UZERINE_EKLE_

                BuildDialog(cx.MSG_TE, False)
        End Select


        SayImpl(Stack.Count)

    End Sub
End Class
End Namespace
