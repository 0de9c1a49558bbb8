' Shows customer-account (CARI_KARTI) data in Windows Forms controls, using results from the
' ElleFen.SorguDataSet query helper, of which only the first table is read. One routine binds a
' ComboBox to all accounts sorted by title, with a blank entry first. The other fills the
' CARI_GOSTER form from one account row, the GENEL_AYARLAR settings and counts of FATURALAR and
' TAHSILATLAR rows, and can open that form modally. It also stores the requested id in
' ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID before filling the fields.
Imports FirebirdSql.Data.FirebirdClient
Imports System.Windows.Forms

Namespace TorvoRio
Public Class Cls_Cari

    ''' <summary>
    ''' Used only to fill Combo_Grup from the SEKTORLER column of the settings query.
    ''' </summary>
    Private TEMEL As New Class1

    Public Sub CARI_KARTI_COMBOBOX_LISTELE(COMBO_CARI As ComboBox)
        Dim YENI_SATIR As DataRow
        Dim DS_CARI_KARTI As New DataSet

        DS_CARI_KARTI = ElleFen.SorguDataSet("SELECT CARI_KART_ID, CARI_UNVANI FROM CARI_KARTI ORDER BY CARI_UNVANI")
        ' A blank row is inserted at index 0 with id "0" and an empty title, so the list starts
        ' with an empty choice ahead of the alphabetical titles.
        YENI_SATIR = DS_CARI_KARTI.Tables(0).NewRow
        DS_CARI_KARTI.Tables(0).Rows.InsertAt(YENI_SATIR, 0)
        DS_CARI_KARTI.Tables(0).Rows(0)("CARI_KART_ID") = "0"
        DS_CARI_KARTI.Tables(0).Rows(0)("CARI_UNVANI") = ""

        COMBO_CARI.DataSource = DS_CARI_KARTI.Tables(0)
        COMBO_CARI.DisplayMember = "CARI_UNVANI"
        COMBO_CARI.ValueMember = "CARI_KART_ID"

        ' Caps the open list at 15 visible rows. Longer lists scroll.
        COMBO_CARI.MaxDropDownItems = 15
    End Sub

    Public Sub CARI_KART_BILGILERI_GOSTER(CARI_ID As Long,
                                          FORMU_AC As Boolean,
                                          CARIKARTIGECISBUTTON As Boolean)

        Dim DS_CARI_BILGILERI As New DataSet

        ' CARI_ID is a Long, so it is concatenated into the SQL as a bare number.
        DS_CARI_BILGILERI = ElleFen.SorguDataSet("SELECT * FROM CARI_KARTI WHERE CARI_KART_ID = " & CARI_ID)

        ' When no row matches, only a message is shown and the form is left untouched.
        If DS_CARI_BILGILERI.Tables(0).Rows.Count = 0 Then
            MsgBox("Bu cari kart kayıtlı değil olabilir !!!", MsgBoxStyle.Information)

        Else

            With CARI_GOSTER

                Dim DS_GENEL_AYARLAR As New DataSet
                DS_GENEL_AYARLAR = ElleFen.SorguDataSet("SELECT * FROM GENEL_AYARLAR")

                Dim KDV_DAHIL As Boolean
                Dim DS_SAYI As DataSet

                ' The group list is filled only when the settings table has at least one row.
                If DS_GENEL_AYARLAR.Tables(0).Rows.Count > 0 Then
                    TEMEL.COMBO_DOLDUR(.Combo_Grup, DS_GENEL_AYARLAR, "SEKTORLER", False, False)
                End If

                ElleFen.SelectionLoader.dpi.CARI_SECILEN_CARI_ID = CARI_ID

                ' CStr throws on DBNull, so every column read here must be non-null. The controls
                ' do not match the columns by name: for example, Text_Bonus_Barkodu gets
                ' YETKILI_GSM and Text_Ilce gets TELEFON2.
                .Text_Kodu.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("CARI_KODU"))
                .Text_Yetkili.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("YETKILI_ADI"))
                .Text_Unvani.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("CARI_UNVANI"))
                .Text_Bonus_Barkodu.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("YETKILI_GSM"))
                .Combo_Grup.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("SEKTOR"))
                .Text_Adres.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("ADRES1"))
                .Text_Il.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("ADRES2"))
                .Text_Telefon.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("TELEFON1"))
                .Text_Ilce.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("TELEFON2"))
                .Text_Bonus_Yuzdesi.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("GSM1"))
                .Text_Faks.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("FAKS"))
                .Text_Eposta.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("EPOSTA_ADRESI"))
                .Text_VergiNo.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("VERGI_HESAP_NO"))
                .Text_VergiDairesi.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("VERGI_DAIRESI"))
                .LABEL_FORMBILGI.Text = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("CARI_UNVANI"))

                ' ckw, ckv and cku get the tax number, account code and title as text.
                .ckw = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("VERGI_HESAP_NO"))
                .ckv = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("CARI_KODU"))
                .cku = CStr(DS_CARI_BILGILERI.Tables(0).Rows(0)("CARI_UNVANI"))

                KDV_DAHIL = CBool(DS_CARI_BILGILERI.Tables(0).Rows(0)("KDV_DAHIL"))

                ' Exactly one option button is checked. CBool also throws on DBNull.
                If KDV_DAHIL = False Then .Option_Pasif.Checked = True
                If KDV_DAHIL Then .Option_Aktif.Checked = True

                ' If the id matches more than one row, this block is skipped and the labels keep
                ' their previous text, which is still reformatted below.
                If DS_CARI_BILGILERI.Tables(0).Rows.Count = 1 Then
                    Dim SATIR As DataRow = DS_CARI_BILGILERI.Tables(0).Rows(0)

                    CARI_GOSTER.Label_ToplamEklenenBorc.Text = CStr(SATIR("TOPLAM_BORC"))
                    CARI_GOSTER.Label_ToplamEklenenAlacak.Text = CStr(SATIR("TOPLAM_ALACAK"))
                    CARI_GOSTER.Label_KalanBakiye.Text = CStr(SATIR("BAKIYE"))

                    ' The sign of the balance picks the status: 150 gives "BORÇLU", -20 gives
                    ' "ALACAKLI" and 0 gives "-". The label text is parsed back with CDbl, so it
                    ' depends on the current culture.
                    If CDbl(CARI_GOSTER.Label_KalanBakiye.Text) = 0 Then CARI_GOSTER.Label_BakiyeDurumu.Text = "-"
                    If CDbl(CARI_GOSTER.Label_KalanBakiye.Text) > 0 Then CARI_GOSTER.Label_BakiyeDurumu.Text = "BORÇLU"
                    If CDbl(CARI_GOSTER.Label_KalanBakiye.Text) < 0 Then CARI_GOSTER.Label_BakiyeDurumu.Text = "ALACAKLI"

                    ' The DOVIZ columns fill the Bonus labels and are classified the same way.
                    CARI_GOSTER.Label_ToplamEklenenBonus.Text = CStr(SATIR("DOVIZ_BORC"))
                    CARI_GOSTER.Label_ToplamOdenenBonus.Text = CStr(SATIR("DOVIZ_ALACAK"))
                    CARI_GOSTER.Label_KalanBonusBakiye.Text = CStr(SATIR("DOVIZ_BAKIYE"))

                    If CDbl(CARI_GOSTER.Label_KalanBonusBakiye.Text) = 0 Then CARI_GOSTER.Label_BonusBakiyeDurumu.Text = "-"
                    If CDbl(CARI_GOSTER.Label_KalanBonusBakiye.Text) > 0 Then CARI_GOSTER.Label_BonusBakiyeDurumu.Text = "BORÇLU"
                    If CDbl(CARI_GOSTER.Label_KalanBonusBakiye.Text) < 0 Then CARI_GOSTER.Label_BonusBakiyeDurumu.Text = "ALACAKLI"

                    SATIR = Nothing
                End If

                ' The text is formatted to two decimals only after the status checks. For example,
                ' 1234.5 becomes "1,234.50" under an en-US culture.
                CARI_GOSTER.Label_ToplamEklenenBorc.Text = FormatNumber(CARI_GOSTER.Label_ToplamEklenenBorc.Text, 2)
                CARI_GOSTER.Label_ToplamEklenenAlacak.Text = FormatNumber(CARI_GOSTER.Label_ToplamEklenenAlacak.Text, 2)
                CARI_GOSTER.Label_KalanBakiye.Text = FormatNumber(CARI_GOSTER.Label_KalanBakiye.Text, 2)
                CARI_GOSTER.Label_ToplamEklenenBonus.Text = FormatNumber(CARI_GOSTER.Label_ToplamEklenenBonus.Text, 2)
                CARI_GOSTER.Label_ToplamOdenenBonus.Text = FormatNumber(CARI_GOSTER.Label_ToplamOdenenBonus.Text, 2)
                CARI_GOSTER.Label_KalanBonusBakiye.Text = FormatNumber(CARI_GOSTER.Label_KalanBonusBakiye.Text, 2)

                DS_SAYI = New DataSet
                ' COUNT(*) always returns one row, so Rows(0) exists even when there are no
                ' invoices.
                DS_SAYI = ElleFen.SorguDataSet("SELECT COUNT(*) FROM FATURALAR WHERE CARI_KART_ID = " & CARI_ID)
                CARI_GOSTER.Label_ToplamBorcHareketi.Text = DS_SAYI.Tables(0).Rows(0)(0).ToString

                DS_SAYI = New DataSet
                DS_SAYI = ElleFen.SorguDataSet("SELECT COUNT(*) FROM TAHSILATLAR WHERE CARI_KART_ID = " & CARI_ID)
                CARI_GOSTER.Label_ToplamAlacakHareketi.Text = DS_SAYI.Tables(0).Rows(0)(0).ToString

                ' The next and previous buttons are shown only when the caller asks for them.
                If CARIKARTIGECISBUTTON = True Then
                    .Button_Sonraki.Visible = True
                    .Button_Onceki.Visible = True
                Else
                    .Button_Sonraki.Visible = False
                    .Button_Onceki.Visible = False
                End If

                ' ShowDialog blocks until the form closes. When FORMU_AC is False, the form is
                ' filled but stays hidden for the caller to show.
                If FORMU_AC = True Then
                    CARI_GOSTER.ShowDialog()
                End If

            End With

        End If

    End Sub

End Class
End Namespace
