Namespace TorvoRio
Partial Public Class CARI_HAREKET_DETAYLI_ARA

    ''' <summary>
    ''' The movement list the search fills, and the cash and bank pickers its buttons open.
    ''' </summary>
    Private ReadOnly Property CARI_FRM As CARI_HAREKETLER
        Get
            Return My.Forms.CARI_HAREKETLER
        End Get
    End Property

    Private ReadOnly Property KASA_FRM As KASAKARTI_SEC
        Get
            Return My.Forms.KASAKARTI_SEC
        End Get
    End Property

    Private ReadOnly Property BANKA_FRM As BANKA_SEC
        Get
            Return My.Forms.BANKA_SEC
        End Get
    End Property

    ''' <summary>
    ''' Opens the window as a dialog; a window already on screen is only brought forward.
    ''' </summary>
    Private Function AT_FORM_AY(ByVal FORM As Form) As DialogResult
        If FORM.Visible Then
            FORM.Activate()
            Return DialogResult.None
        End If
        Return FORM.ShowDialog()
    End Function

    Private Sub AT_FORM_BEKLE(ByVal FORM As Form, ByVal DURUM As Boolean)
        FORM.UseWaitCursor = DURUM
    End Sub

    Private Sub AT_FORM_HAZIRLA(ByVal FORM As Form, ByVal DURUM As Boolean)
        FORM.KeyPreview = DURUM
    End Sub

    ''' <summary>
    ''' Closes the search window.
    ''' </summary>
    Private Sub AT_FRMCONTROL_KAPAT(ByVal DURUM As Boolean)
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The lists the search window offers, by name. ISLEM_TURU_CARI_SORGUSU is followed by the
    ''' account's id.
    ''' </summary>
    Private Function AT_SQL_DATASET(ByVal AD As String) As DataSet
        Dim CARI As Class_SQL_Cari = ElleFen.SelectionLoader.doj
        If AD.StartsWith("ISLEM_TURU_CARI_SORGUSU") Then
            Return CARI.SORGU("SELECT DISTINCT ISLEM_TURU FROM CARI_HAREKET WHERE CARI_ID = @P0 ORDER BY ISLEM_TURU", AD.Substring("ISLEM_TURU_CARI_SORGUSU".Length))
        End If
        Select Case AD
            Case "ISLEM_TURU_SORGUSU" : Return CARI.SORGU("SELECT DISTINCT ISLEM_TURU FROM CARI_HAREKET ORDER BY ISLEM_TURU")
            Case "CARI_SORGUSU" : Return CARI.SORGU("SELECT ID AS CARI_KOD, UNVANI AS CARI_ADI FROM CARI ORDER BY UNVANI")
            Case "CARI_GRUP_SORGUSU" : Return CARI.SORGU("SELECT GRUP AS GRUP_KOD FROM C_GRUP ORDER BY GRUP")
            Case "KASA_SORGUSU" : Return CARI.SORGU("SELECT KASA_KOD, KASA_ADI FROM KASA ORDER BY KASA_ADI")
            Case "BANKA_SORGUSU" : Return CARI.SORGU("SELECT BA_BANKA_KOD AS BANKA_KOD, BA_BANKA_ADI AS BANKA_ADI FROM BA_BANKA ORDER BY BA_BANKA_ADI")
        End Select
        Return New DataSet
    End Function
End Class
End Namespace
