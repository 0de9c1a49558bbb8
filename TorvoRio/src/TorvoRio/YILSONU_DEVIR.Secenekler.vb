' Keeps a Class_Devir options object in step with the form's checkboxes. Each CheckedChanged
' handler copies its box's Checked value into one member of AND_VUAR, and some handlers also
' enable or disable dependent controls in the same group. Several dependent controls are toggled
' by two different handlers, so their Enabled state follows whichever handler ran last. The
' FormClosing handler copies the TAB_KODU text into AND_VUAR. AND_VUAR must hold an instance
' before any handler runs, because every handler dereferences it.
Namespace TorvoRio
Partial Public Class YILSONU_DEVIR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The options object that every handler writes into. Code in this file only writes its members
    ''' and never reads them back.
    ''' </summary>
    Private AND_VUAR As Class_Devir

    ''' <summary>
    ''' Mirrors CARI_CHK1 into its flag. Four dependent controls are enabled only while the box is
    ''' checked. Disabling them does not change their own Checked values.
    ''' </summary>
    Private Sub CARI_CHK1_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.CARI___TUM_KARTLARI_SIL = CARI_CHK1.Checked
        If CARI_CHK1.Checked = True Then
            Me.CARI___BEKLEMEDE_OLAN_ISLE.Enabled = True
            Me.CARI___TUMUNU_ISLE.Enabled = True
            Me.CARI___GIRIS_CIKIS_TUTARLARI_AKTAR.Enabled = True
            Me.CARI___TOPLAMI_SIFIR_OLAN_ISLE.Enabled = True
        Else
            Me.CARI___BEKLEMEDE_OLAN_ISLE.Enabled = False
            Me.CARI___TUMUNU_ISLE.Enabled = False
            Me.CARI___GIRIS_CIKIS_TUTARLARI_AKTAR.Enabled = False
            Me.CARI___TOPLAMI_SIFIR_OLAN_ISLE.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' KASA_CHK1 and KASA_CHK5 both drive KASA___BEKLEMEDE_OLAN_ISLE.Enabled, and the last handler
    ''' to run decides it. For example, checking KASA_CHK5 and then unchecking KASA_CHK1 leaves that
    ''' control disabled even though KASA_CHK5 is still checked.
    ''' </summary>
    Private Sub KASA_CHK1_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.KASA___TUMKARTLARI_AKTAR = KASA_CHK1.Checked
        If KASA_CHK1.Checked = True Then
            Me.KASA___BEKLEMEDE_OLAN_ISLE.Enabled = True
        Else
            Me.KASA___BEKLEMEDE_OLAN_ISLE.Enabled = False
        End If
    End Sub

    Private Sub KASA_CHK2_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.KASA___PASIF_OLANLAR_SIL = KASA_CHK2.Checked
    End Sub

    Private Sub KASA_CHK3_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.KASA___TOPLAMI_SIFIR_OLAN_SIL = KASA_CHK3.Checked
    End Sub

    Private Sub KASA_CHK4_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.KASA___GIRIS_CIKIS_TUTARLARI_AKTAR = KASA_CHK4.Checked
    End Sub

    ''' <summary>
    ''' Disabling KASA_CHK2, KASA_CHK3 and KASA_CHK4 leaves their Checked values alone. No
    ''' CheckedChanged event fires for them, so their AND_VUAR members keep whatever value they last
    ''' had.
    ''' </summary>
    Private Sub KASA_CHK5_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.KASA___TUM_KARTLARI_SIL = KASA_CHK5.Checked
        If KASA_CHK5.Checked = True Then
            Me.KASA___BEKLEMEDE_OLAN_ISLE.Enabled = True
            Me.KASA_CHK2.Enabled = True
            Me.KASA_CHK3.Enabled = True
            Me.KASA_CHK4.Enabled = True
        Else
            Me.KASA___BEKLEMEDE_OLAN_ISLE.Enabled = False
            Me.KASA_CHK2.Enabled = False
            Me.KASA_CHK3.Enabled = False
            Me.KASA_CHK4.Enabled = False
        End If
    End Sub

    Private Sub BANKA_CHK1_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.BANKA___PASIF_OLANLAR_SIL = BANKA_CHK1.Checked
    End Sub

    Private Sub BANKA_CHK2_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.BANKA___TOPLAMI_SIFIR_OLAN_SIL = BANKA_CHK2.Checked
    End Sub

    Private Sub BANKA_CHK3_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.BANKA___GIRIS_CIKIS_TUTARLARI_AKTAR = BANKA_CHK3.Checked
    End Sub

    ''' <summary>
    ''' BANKA_CHK4 gates BANKA_CHK1 to BANKA_CHK3. It also shares control of
    ''' BANKA___BEKLEMEDE_OLAN_ISLE with BANKA_CHK5, so the later of the two handlers sets its
    ''' Enabled state.
    ''' </summary>
    Private Sub BANKA_CHK4_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.BANKA___TUM_KARTLARI_SIL = BANKA_CHK4.Checked
        If BANKA_CHK4.Checked = True Then
            Me.BANKA___BEKLEMEDE_OLAN_ISLE.Enabled = True
            Me.BANKA_CHK1.Enabled = True
            Me.BANKA_CHK2.Enabled = True
            Me.BANKA_CHK3.Enabled = True
        Else
            Me.BANKA___BEKLEMEDE_OLAN_ISLE.Enabled = False
            Me.BANKA_CHK1.Enabled = False
            Me.BANKA_CHK2.Enabled = False
            Me.BANKA_CHK3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Its Else branch can disable BANKA___BEKLEMEDE_OLAN_ISLE even while BANKA_CHK4 is still
    ''' checked.
    ''' </summary>
    Private Sub BANKA_CHK5_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.BANKA___TUMKARTLARI_AKTAR = BANKA_CHK5.Checked
        If BANKA_CHK5.Checked = True Then
            Me.BANKA___BEKLEMEDE_OLAN_ISLE.Enabled = True
        Else
            Me.BANKA___BEKLEMEDE_OLAN_ISLE.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' GIDER_CHK1 and GIDER_CHK4 both set GIDER___BEKLEMEDE_OLAN_ISLE.Enabled, and the most recent
    ''' change wins.
    ''' </summary>
    Private Sub GIDER_CHK1_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.GIDER___TUMKARTLARI_AKTAR = GIDER_CHK1.Checked
        If GIDER_CHK1.Checked = True Then
            Me.GIDER___BEKLEMEDE_OLAN_ISLE.Enabled = True
        Else
            Me.GIDER___BEKLEMEDE_OLAN_ISLE.Enabled = False
        End If
    End Sub

    Private Sub GIDER_CHK2_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.GIDER___PASIF_OLANLAR_SIL = GIDER_CHK2.Checked
    End Sub

    Private Sub GIDER_CHK3_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.GIDER___TUTARLARI_AKTAR = GIDER_CHK3.Checked
    End Sub

    ''' <summary>
    ''' Only GIDER_CHK2 and GIDER_CHK3 depend on this box. GIDER_CHK1 stays enabled whatever
    ''' GIDER_CHK4's state is.
    ''' </summary>
    Private Sub GIDER_CHK4_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.GIDER___TUM_KARTLARI_SIL = GIDER_CHK4.Checked
        If GIDER_CHK4.Checked = True Then
            Me.GIDER___BEKLEMEDE_OLAN_ISLE.Enabled = True
            Me.GIDER_CHK2.Enabled = True
            Me.GIDER_CHK3.Enabled = True
        Else
            Me.GIDER___BEKLEMEDE_OLAN_ISLE.Enabled = False
            Me.GIDER_CHK2.Enabled = False
            Me.GIDER_CHK3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs when the form is closing. It captures the TAB_KODU text as it stands at that moment, so
    ''' edits made earlier are not copied until then.
    ''' </summary>
    Private Sub YILLIK_DEVIR_AKTARIMI(sender As Object, e As FormClosingEventArgs)
        Me.AND_VUAR.D_IS_LISTESI = Me.TAB_KODU.Text
    End Sub

    ''' <summary>
    ''' CEKSEN_CHK1 and CEKSEN_CHK3 both set CEKSENET___BEKLEMEDE_OLAN_ISLE.Enabled. Whichever
    ''' changed last determines the result.
    ''' </summary>
    Private Sub CEKSEN_CHK1_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.CEKSENET___TUMUNU_SIL = CEKSEN_CHK1.Checked
        If CEKSEN_CHK1.Checked = True Then
            Me.CEKSENET___BEKLEMEDE_OLAN_ISLE.Enabled = True
        Else
            Me.CEKSENET___BEKLEMEDE_OLAN_ISLE.Enabled = False
        End If
    End Sub

    Private Sub CEKSEN_CHK2_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.CEKSENET___BEKLEMEDE_OLAN_SIL = CEKSEN_CHK2.Checked
    End Sub

    ''' <summary>
    ''' Only this box gates CEKSEN_CHK2. When it is unchecked, CEKSEN_CHK2 greys out but keeps its
    ''' checked state and flag.
    ''' </summary>
    Private Sub CEKSEN_CHK3_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.CEKSENET___TUMUNU_AKTAR = CEKSEN_CHK3.Checked
        If CEKSEN_CHK3.Checked = True Then
            Me.CEKSENET___BEKLEMEDE_OLAN_ISLE.Enabled = True
            Me.CEKSEN_CHK2.Enabled = True
        Else
            Me.CEKSENET___BEKLEMEDE_OLAN_ISLE.Enabled = False
            Me.CEKSEN_CHK2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shares FATURA___BEKLEMEDE_OLAN_ISLE with FATURA_CHK3. Unchecking either one disables that
    ''' control, even if the other is still checked.
    ''' </summary>
    Private Sub FATURA_CHK1_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.FATURA___TUMUNU_SIL = FATURA_CHK1.Checked
        If FATURA_CHK1.Checked = True Then
            Me.FATURA___BEKLEMEDE_OLAN_ISLE.Enabled = True
        Else
            Me.FATURA___BEKLEMEDE_OLAN_ISLE.Enabled = False
        End If
    End Sub

    Private Sub FATURA_CHK2_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.FATURA___BEKLEMEDE_OLAN_SIL = FATURA_CHK2.Checked
    End Sub

    ''' <summary>
    ''' Same pattern as CEKSEN_CHK3. FATURA_CHK2 is enabled only while this box is checked, and its
    ''' flag is left untouched when it is disabled.
    ''' </summary>
    Private Sub FATURA_CHK3_CheckedChanged(sender As Object, e As EventArgs)
        Me.AND_VUAR.FATURA___TUMUNU_AKTAR = FATURA_CHK3.Checked
        If FATURA_CHK3.Checked = True Then
            Me.FATURA___BEKLEMEDE_OLAN_ISLE.Enabled = True
            Me.FATURA_CHK2.Enabled = True
        Else
            Me.FATURA___BEKLEMEDE_OLAN_ISLE.Enabled = False
            Me.FATURA_CHK2.Enabled = False
        End If
    End Sub

End Class
End Namespace
