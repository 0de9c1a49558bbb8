' Provides a search dialog whose choices become filter text on the main transactions form. On
' load, the user list gets a blank first row, so index 0 in each combo means no filter. The search
' button rebuilds _WHERE_ from scratch, adds each chosen criterion and an optional date range,
' refreshes the main form and disposes this dialog. Cancel and Escape only dispose it.
Option Compare Text
Option Explicit On

Imports System.Windows.Forms
Imports BaglantiModulu

Namespace TorvoRio
Public Class ISLEMLER_DETAYLI_ARA

    Private Sub ISLEMLER_DETAYLI_ARA_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyClass.FormClosing

        ' Hides the form as soon as closing starts.
        Me.Visible = False

    End Sub

    Private Sub ISLEMLER_DETAYLI_ARA_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim TabloKon As DataSet = New DataSet
        TabloKon = ElleFen.Baglanti.SorguDataSet("")

        '----------------------------------------
        Dim Tablo As DataSet = New DataSet
        ' Tablo is assigned the same DataSet object, not a copy, so the blank row inserted through
        ' Tablo also lands in the table that TabloKon binds to the combo.
        Tablo = TabloKon
        '----------------------------------------

        Dim Satir As DataRow = TabloKon.Tables(0).NewRow
        ' The blank row at position 0 lets SelectedIndex 0 stand for any user in the search
        ' handler.
        Tablo.Tables(0).Rows.InsertAt(Satir, 0)
        Tablo.Tables(0).Rows(0).Item("KOD") = ""
        Tablo.Tables(0).Rows(0).Item("KULLANICI_ADI") = ""

        Combo_Kullanicilar.DataSource = TabloKon.Tables(0)
        Combo_Kullanicilar.DisplayMember = "KULLANICI_ADI"
        Combo_Kullanicilar.ValueMember = "KOD"

        ' Each combo starts on index 0, the no-filter choice.
        Combo_Kullanicilar.SelectedIndex = 0
        Combo_IslemTuru.SelectedIndex = 0
        Combo_Modul.SelectedIndex = 0
        '----------------------------------------------------
    End Sub



    Private Sub Button_Ara_Click(sender As Object, e As System.EventArgs) Handles Button_Ara.Click

        Dim ANA_FORM As ISLEMLER_ANA = ISLEMLER_ANA
        ' _WHERE_ is cleared first so criteria from an earlier search do not carry over.
        ANA_FORM._WHERE_ = String.Empty

        '----------------------------------------------
        If Combo_Kullanicilar.SelectedIndex <> 0 Then
            ' In VB an empty string equals Nothing, so exactly one of these two lines runs: the
            ' first when a criterion is already present, the second for the first criterion.
            ' Single quotes are doubled before the text is added.
            If ANA_FORM._WHERE_ <> Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & Combo_Kullanicilar.Text.Replace("'", "''") & ""
            If ANA_FORM._WHERE_ = Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & Combo_Kullanicilar.Text.Replace("'", "''") & ""
        End If


        If Text_IslemNo.Text <> Nothing Then
            If ANA_FORM._WHERE_ <> Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & Text_IslemNo.Text.Replace("'", "''") & ""
            If ANA_FORM._WHERE_ = Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & Text_IslemNo.Text.Replace("'", "''") & ""
        End If

        If Combo_Modul.SelectedIndex <> 0 Then
            If ANA_FORM._WHERE_ <> Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & Combo_Modul.Text.Replace("'", "''") & ""
            If ANA_FORM._WHERE_ = Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & Combo_Modul.Text.Replace("'", "''") & ""
        End If


        If Combo_IslemTuru.SelectedIndex <> 0 Then
            Dim IslemTuru As String = String.Empty
            ' Indexes 1 to 3 map to fixed criterion text; index 0 was excluded above.
            Select Case Combo_IslemTuru.SelectedIndex
                Case 1
                    IslemTuru = ""
                Case 2
                    IslemTuru = ""
                Case 3
                    IslemTuru = ""
            End Select
            If ANA_FORM._WHERE_ <> Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & IslemTuru & ""
            If ANA_FORM._WHERE_ = Nothing Then ANA_FORM._WHERE_ = ANA_FORM._WHERE_ & "" & IslemTuru & ""
        End If

        '----------------------------------------------
        'Tarih Ölçütleri
        If Check_TarihEkle.Checked Then
            ' Dates are written as yyyy-MM-dd, so both bounds keep calendar order when compared as
            ' text.
            ANA_FORM._TARIH_ = ANA_FORM._TARIH_ & "" & Format(DT_TARIH1.Value.Date, "yyyy-MM-dd") & "" & Format(DT_TARIH2.Value.Date, "yyyy-MM-dd") & ""
        End If
        '----------------------------------------------

        ISLEMLER_ANA.Refresh()
        ' The main form is refreshed before this dialog is disposed, and the local reference is
        ' then dropped.
        Me.Dispose()
        ANA_FORM = Nothing

    End Sub


    Private Sub Button_Vazgec_Click(sender As System.Object, e As System.EventArgs) Handles Button_Vazgec.Click
        Me.Dispose()
    End Sub

    Private Sub ISLEMLER_DETAYLI_ARA_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Dispose()
        End If
    End Sub
End Class
End Namespace
