' Stores and loads per-user grid layouts for three lists: cash movements, bank cards and bank
' movements. Every read and write is a command string built from Class_GET_SPT fragments and
' passed to Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI, which returns a DataSet. The three *_OKU
' functions check a flag in the stored design, seed a fixed list of column name/header pairs when
' the flag equals DIZAYN_ACIK, and then return a fresh read. The *_OLUSTUR subs either reset a
' design or add the grid's missing columns, and the *_GUNCELLE subs add missing columns from the
' live grid. Each of these subs sets a shared field (EN_ESKI_YOL or DIZAYN_DURUM) after the work
' is done.
Imports FastReport
Imports FastReport.Export.Pdf
Imports FirebirdSql.Data.FirebirdClient
Imports System.ServiceModel.Dispatcher

Namespace TorvoRio


Partial Public Class Class_DataGrid_Dizayn

    ''' <summary>
    ''' Returns the stored cash-movement design, first seeding its default columns when the design's
    ''' flag reads as DIZAYN_ACIK.
    ''' </summary>
    Function KASA_HAREKETLER_LISTESI_DIZAYN_OKU() As DataSet
        Dim DT_AYARLAR As New DataSet
        Dim DT_AYARLARI As New DataSet

        ' This first read is used only to test the flag; the value returned at the end comes from
        ' a second read.
        DT_AYARLAR = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.KASA_HAREKETLERI_DIZAYNI)

        ' AYARLARI_OKU pulls the DIZAYN_ACIK_MI value out of the DataSet, and seeding happens only
        ' when that value equals DIZAYN_ACIK.
        If AYARLARI_OKU(DT_AYARLAR, Class_GET_SPT.DIZAYN_ACIK_MI) = Class_GET_SPT.DIZAYN_ACIK Then

            Dim I As Long = Class_GET_SPT.DIZAYN_TALIMAT
            Dim ARR_ISIM_HARFLER As New ArrayList
            Dim ARR_HEADER_HARFLER As New ArrayList

            ' The two ArrayLists are parallel: entry n of the name list pairs with entry n of the
            ' header list. The Add return values are the positions 0, 1, 2, ….
            Dim ISIM_01 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_01)
            Dim ISIM_02 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_02)
            Dim ISIM_03 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_03)
            Dim ISIM_04 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_04)
            Dim ISIM_05 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_05)
            Dim ISIM_06 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_06)
            Dim ISIM_07 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_07)
            Dim ISIM_08 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_08)
            Dim ISIM_09 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_09)
            Dim ISIM_10 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_10)
            ' A shared ORTAK column sits among the cash-specific ones here. Its position in this
            ' list becomes the order value it is stored with.
            Dim ISIM_11 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.ORTAK_SUTUN_1)
            Dim ISIM_12 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_12)
            Dim ISIM_13 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_13)
            Dim ISIM_14 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_14)
            Dim ISIM_15 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_15)
            Dim ISIM_16 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.ORTAK_SUTUN_2)
            Dim ISIM_17 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.ORTAK_SUTUN_3)

            ' The header list must keep the same length and order as the name list, because the
            ' loop indexes both with the same SUTUN. A shorter header list would make
            ' ARR_HEADER_HARFLER(SUTUN) throw ArgumentOutOfRangeException.
            Dim BASLIK_01 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_SUTUN_01)
            Dim BASLIK_02 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_02)
            Dim BASLIK_03 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_03)
            Dim BASLIK_04 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_04)
            Dim BASLIK_05 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_05)
            Dim BASLIK_06 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_06)
            Dim BASLIK_07 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_07)
            Dim BASLIK_08 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_1)
            Dim BASLIK_09 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_2)
            Dim BASLIK_10 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_3)
            Dim BASLIK_11 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_4)
            Dim BASLIK_12 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_12)
            Dim BASLIK_13 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_13)
            Dim BASLIK_14 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.KASA_BASLIK_14)
            Dim BASLIK_15 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_5)
            Dim BASLIK_16 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_6)
            Dim BASLIK_17 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_7)

            ' The upper bound comes from the name list only. For example, if DIZAYN_EBAT_SABITI is
            ' 1, DIZAYN_SINIR_DEGERI is 0 and the step is 1, the 17 entries are visited as indices
            ' 0 to 16.
            Dim SON As Integer = ARR_ISIM_HARFLER.Count - Class_GET_SPT.DIZAYN_EBAT_SABITI

            For SUTUN As Integer = Class_GET_SPT.DIZAYN_SINIR_DEGERI To SON Step Class_GET_SPT.DIZAYN_ADIM_SABITI
                ' There is one call per column, sending name, header and an order number of SUTUN
                ' + DIZAYN_ODA_NO. The returned DataSet is replaced on each pass.
                DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.KASA_HAREKETLERI_DIZAYN_EKLE & ARR_ISIM_HARFLER(SUTUN) & Class_GET_SPT.DIZAYN_VIRGUL & ARR_HEADER_HARFLER(SUTUN) & Class_GET_SPT.DIZAYN_SIRA_AYIRAC & (SUTUN + Class_GET_SPT.DIZAYN_ODA_NO) & Class_GET_SPT.DIZAYN_EKLE_SONU)
            Next

            ' Runs once, after all entries have been sent, with the KASA_HAREKETLERI_DIZAYN_AC
            ' command.
            DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.KASA_HAREKETLERI_DIZAYN_AC)

        End If

        ' The design is read again on both branches, so the caller receives any rows that were
        ' just seeded.
        DT_AYARLAR = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.KASA_HAREKETLERI_DIZAYNI)

        Return DT_AYARLAR

    End Function


    ''' <summary>
    ''' With SIFIRLA True it only sends the reset command. Otherwise it adds a stored entry for each
    ''' grid column that the lookup does not report as existing.
    ''' </summary>
    Sub BANKA_KARTLAR_LISTESI_DIZAYN_OLUSTUR(DGV As DataGridView, SIFIRLA As Boolean)

        Dim DT_DIZAYN As New DataSet

        If SIFIRLA = True Then

            DT_DIZAYN = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_DIZAYN_SIFIRLA)
            ' EN_ESKI_YOL is set to DIZAYN_CALISTI on both branches, after the database work.
            EN_ESKI_YOL = DIZAYN_CALISTI

        Else

            Dim DT_AYARLARI As New DataSet

            DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_DIZAYN_SORGU)

            ' The bound depends on the grid's live column count, so the columns stored are
            ' whatever the grid holds at call time.
            Dim SON As Integer = DGV.Columns.Count - Class_GET_SPT.DIZAYN_EBAT_SABITI

            For SUTUN As Integer = Class_GET_SPT.DIZAYN_SINIR_DEGERI To SON Step Class_GET_SPT.DIZAYN_ADIM_SABITI

                ' The column name is taken from the column's design info: SUTUN_DIZAYN_BILGISI
                ' produces it, DIZAYN_BILGI_PARCASI selects the SUTUN_ADI_PARCASI part, and
                ' DIZAYN_DEGERI extracts the value. A lookup is then made for that name.
                DT_DIZAYN = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_SUTUN_ARA & DIZAYN_DEGERI(DIZAYN_BILGI_PARCASI(SUTUN_DIZAYN_BILGISI(DGV.Columns(SUTUN)), Class_GET_SPT.SUTUN_ADI_PARCASI)) & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

                ' A column is inserted only when the lookup does not return DIZAYN_VARMIS. Calling
                ' this again therefore skips columns already reported as stored.
                If AYARLARI_OKU(DT_DIZAYN, Class_GET_SPT.DIZAYN_MU_MU) <> Class_GET_SPT.DIZAYN_VARMIS Then

                    ' Inserts the header part, order SUTUN + DIZAYN_ODA_NO and the name part from
                    ' the same design info. No width is sent on this path.
                    DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.DIZAYN_SUTUN_EKLE & DIZAYN_DEGERI(DIZAYN_BILGI_PARCASI(SUTUN_DIZAYN_BILGISI(DGV.Columns(SUTUN)), Class_GET_SPT.SUTUN_BASLIK_PARCASI)) & Class_GET_SPT.DIZAYN_SIRA_EKLE & (SUTUN + Class_GET_SPT.DIZAYN_ODA_NO) & Class_GET_SPT.BANKA_KARTLARI_SUTUN_EKLE & DIZAYN_DEGERI(DIZAYN_BILGI_PARCASI(SUTUN_DIZAYN_BILGISI(DGV.Columns(SUTUN)), Class_GET_SPT.SUTUN_ADI_PARCASI)) & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

                End If

            Next

            EN_ESKI_YOL = DIZAYN_CALISTI

        End If

    End Sub

    ''' <summary>
    ''' Like the create path, but it reads Name, HeaderText and Width straight from each grid column
    ''' instead of from its design info.
    ''' </summary>
    Sub BANKA_KARTLAR_LISTESI_DIZAYN_GUNCELLE(DGV As DataGridView)

        Dim SIL As New DataSet
        Dim DT_DIZAYN As New DataSet

        Dim SON As Integer = DGV.Columns.Count - Class_GET_SPT.DIZAYN_EBAT_SABITI
        For SUTUN As Integer = Class_GET_SPT.DIZAYN_SINIR_DEGERI To SON Step Class_GET_SPT.DIZAYN_ADIM_SABITI

            ' Despite its name, SIL holds the result of the existence lookup for this column's
            ' Name.
            SIL = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_SUTUN_ARA & DGV.Columns(SUTUN).Name & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

            ' Columns already reported as DIZAYN_VARMIS are skipped, so a stored column's width or
            ' order is not rewritten here.
            If AYARLARI_OKU(SIL, Class_GET_SPT.DIZAYN_MU_MU) <> Class_GET_SPT.DIZAYN_VARMIS Then

                ' Unlike the create path, this insert includes the column's current Width, placed
                ' after DIZAYN_GENISLIK_EKLE.
                DT_DIZAYN = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.DIZAYN_SUTUN_EKLE & DGV.Columns(SUTUN).HeaderText & Class_GET_SPT.DIZAYN_GENISLIK_EKLE & DGV.Columns(SUTUN).Width & Class_GET_SPT.DIZAYN_SIRA_EKLE & (SUTUN + Class_GET_SPT.DIZAYN_ODA_NO) & Class_GET_SPT.BANKA_KARTLARI_SUTUN_EKLE & DGV.Columns(SUTUN).Name & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

            End If

        Next

        EN_ESKI_YOL = DIZAYN_CALISTI

    End Sub

    ''' <summary>
    ''' Works the same way as the cash-movement reader, but against the bank-card design commands
    ''' and with 18 seeded columns.
    ''' </summary>
    Function BANKA_KARTLAR_LISTESI_DIZAYN_OKU() As DataSet

        Dim DT_AYARLAR As New DataSet
        Dim DT_AYARLARI As New DataSet

        DT_AYARLAR = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_DIZAYNI)

        If AYARLARI_OKU(DT_AYARLAR, Class_GET_SPT.DIZAYN_ACIK_MI) = Class_GET_SPT.DIZAYN_ACIK Then

            Dim I As Long = Class_GET_SPT.BANKA_BUTUN
            Dim ARR_ISIM_HARFLER As New ArrayList
            Dim ARR_HEADER_HARFLER As New ArrayList

            Dim ISIM_01 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_01)
            Dim ISIM_02 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_02)
            Dim ISIM_03 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_03)
            Dim ISIM_04 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_04)
            Dim ISIM_05 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_05)
            Dim ISIM_06 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_06)
            Dim ISIM_07 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_07)
            Dim ISIM_08 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_08)
            Dim ISIM_09 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_09)
            Dim ISIM_10 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_10)
            Dim ISIM_11 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_11)
            Dim ISIM_12 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_12)
            Dim ISIM_13 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_13)
            Dim ISIM_14 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_14)
            ' Shared ORTAK columns are mixed into the bank-card order. Each one's list position
            ' decides the order number it is stored with.
            Dim ISIM_15 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.ORTAK_SUTUN_1)
            Dim ISIM_16 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_16)
            Dim ISIM_17 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.ORTAK_SUTUN_2)
            Dim ISIM_18 As Integer = ARR_ISIM_HARFLER.Add(Class_GET_SPT.ORTAK_SUTUN_3)

            ' Headers pair with names by position only. For example, index 2 sends BANKA_SUTUN_03
            ' with ORTAK_BASLIK_5, so reordering either list changes which header a column
            ' receives.
            Dim BASLIK_01 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_SUTUN_01)
            Dim BASLIK_02 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_02)
            Dim BASLIK_03 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_5)
            Dim BASLIK_04 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_04)
            Dim BASLIK_05 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_05)
            Dim BASLIK_06 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_06)
            Dim BASLIK_07 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_07)
            Dim BASLIK_08 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_08)
            Dim BASLIK_09 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_09)
            Dim BASLIK_10 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_10)
            Dim BASLIK_11 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_1)
            Dim BASLIK_12 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_2)
            Dim BASLIK_13 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_13)
            Dim BASLIK_14 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.BANKA_BASLIK_14)
            Dim BASLIK_15 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_4)
            Dim BASLIK_16 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_3)
            Dim BASLIK_17 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_6)
            Dim BASLIK_18 As Integer = ARR_HEADER_HARFLER.Add(Class_GET_SPT.ORTAK_BASLIK_7)

            ' With 18 names, the loop covers one more index than in the cash-movement reader,
            ' under the same constants.
            Dim SON As Integer = ARR_ISIM_HARFLER.Count - Class_GET_SPT.DIZAYN_EBAT_SABITI

            For SUTUN As Integer = Class_GET_SPT.DIZAYN_SINIR_DEGERI To SON Step Class_GET_SPT.DIZAYN_ADIM_SABITI
                ' Uses the bank-card insert prefix, but the same separators and order formula as
                ' the cash-movement loop.
                DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_DIZAYN_EKLE & ARR_ISIM_HARFLER(SUTUN) & Class_GET_SPT.DIZAYN_VIRGUL & ARR_HEADER_HARFLER(SUTUN) & Class_GET_SPT.DIZAYN_SIRA_AYIRAC & (SUTUN + Class_GET_SPT.DIZAYN_ODA_NO) & Class_GET_SPT.DIZAYN_EKLE_SONU)
            Next

            ' Sent once, after the seeding loop, with the BANKA_KARTLARI_DIZAYN_AC command.
            DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_DIZAYN_AC)

        End If

        ' Re-reads so the returned DataSet includes rows seeded above.
        DT_AYARLAR = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_KARTLARI_DIZAYNI)

        Return DT_AYARLAR

    End Function

    ''' <summary>
    ''' Bank-movement counterpart of the bank-card creator. It uses the BANKA_HAREKETLERI command
    ''' fragments and marks completion in DIZAYN_DURUM instead of EN_ESKI_YOL.
    ''' </summary>
    Sub BANKA_HAREKETLER_LISTESI_DIZAYN_OLUSTUR(DGV As DataGridView, SIFIRLA As Boolean)

        Dim DT_DIZAYN As New DataSet

        If SIFIRLA = True Then

            DT_DIZAYN = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_HAREKETLERI_DIZAYN_SIFIRLA)
            ' DIZAYN_DURUM is set to HAREKET_DIZAYNI_CALISTI on both branches, matching how the
            ' bank-card sub sets EN_ESKI_YOL.
            DIZAYN_DURUM = HAREKET_DIZAYNI_CALISTI

        Else

            Dim DT_AYARLARI As New DataSet

            DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_HAREKETLERI_DIZAYN_SORGU)

            Dim SON As Integer = DGV.Columns.Count - Class_GET_SPT.DIZAYN_EBAT_SABITI

            For SUTUN As Integer = Class_GET_SPT.DIZAYN_SINIR_DEGERI To SON Step Class_GET_SPT.DIZAYN_ADIM_SABITI

                ' The lookup is keyed by the name part of the column's design info, using the
                ' bank-movement search prefix.
                DT_DIZAYN = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_HAREKETLERI_SUTUN_ARA & DIZAYN_DEGERI(DIZAYN_BILGI_PARCASI(SUTUN_DIZAYN_BILGISI(DGV.Columns(SUTUN)), Class_GET_SPT.SUTUN_ADI_PARCASI)) & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

                If AYARLARI_OKU(DT_DIZAYN, Class_GET_SPT.DIZAYN_MU_MU) <> Class_GET_SPT.DIZAYN_VARMIS Then

                    ' Stores header, order SUTUN + DIZAYN_ODA_NO and name for a column that the
                    ' lookup did not find. As in the bank-card creator, no width is sent.
                    DT_AYARLARI = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.DIZAYN_SUTUN_EKLE & DIZAYN_DEGERI(DIZAYN_BILGI_PARCASI(SUTUN_DIZAYN_BILGISI(DGV.Columns(SUTUN)), Class_GET_SPT.SUTUN_BASLIK_PARCASI)) & Class_GET_SPT.DIZAYN_SIRA_EKLE & (SUTUN + Class_GET_SPT.DIZAYN_ODA_NO) & Class_GET_SPT.BANKA_HAREKETLERI_SUTUN_EKLE & DIZAYN_DEGERI(DIZAYN_BILGI_PARCASI(SUTUN_DIZAYN_BILGISI(DGV.Columns(SUTUN)), Class_GET_SPT.SUTUN_ADI_PARCASI)) & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

                End If

            Next

            DIZAYN_DURUM = HAREKET_DIZAYNI_CALISTI

        End If

    End Sub

    ''' <summary>
    ''' Adds any bank-movement grid column not yet stored, using its live Name, HeaderText and
    ''' Width.
    ''' </summary>
    Sub BANKA_HAREKETLER_LISTESI_DIZAYN_GUNCELLE(DGV As DataGridView)

        Dim SIL As New DataSet
        Dim DT_DIZAYN As New DataSet

        Dim SON As Integer = DGV.Columns.Count - Class_GET_SPT.DIZAYN_EBAT_SABITI
        For SUTUN As Integer = Class_GET_SPT.DIZAYN_SINIR_DEGERI To SON Step Class_GET_SPT.DIZAYN_ADIM_SABITI

            ' The existence check uses the grid column's Name, so a renamed column is treated as
            ' new.
            SIL = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.BANKA_HAREKETLERI_SUTUN_ARA & DGV.Columns(SUTUN).Name & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

            If AYARLARI_OKU(SIL, Class_GET_SPT.DIZAYN_MU_MU) <> Class_GET_SPT.DIZAYN_VARMIS Then

                ' The stored width is the column's pixel Width at the moment of the call.
                DT_DIZAYN = Class_GET_SPT.KULLANICI_DIZAYN_AYARLARI(Class_GET_SPT.DIZAYN_SUTUN_EKLE & DGV.Columns(SUTUN).HeaderText & Class_GET_SPT.DIZAYN_GENISLIK_EKLE & DGV.Columns(SUTUN).Width & Class_GET_SPT.DIZAYN_SIRA_EKLE & (SUTUN + Class_GET_SPT.DIZAYN_ODA_NO) & Class_GET_SPT.BANKA_HAREKETLERI_SUTUN_EKLE & DGV.Columns(SUTUN).Name & Class_GET_SPT.DIZAYN_TIRNAK_SONU)

            End If

        Next

        ' Runs after the loop, so DIZAYN_DURUM changes only once every column has been checked.
        DIZAYN_DURUM = HAREKET_DIZAYNI_CALISTI

    End Sub

End Class

End Namespace
