Namespace TorvoRio
Public Class GIRIS


    Dim INI_KULLANICI_ADI As String
    Dim INI_KULLANICI_SIFRE As String
    Dim sifLib As Class1 = New Class1

    Dim INI_SQL_SERVERKULLAN As Boolean = True
    Dim firma As Class_Firma = New Class_Firma
    Dim INI_REDDI_ENDEKS_TANIMLA As Boolean = False
    Dim INI_ELLEFEN_KILIT As Boolean = False

    Private Sub KLAVYE_ONIZLEME_AC(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.KeyPreview = True
    End Sub

    Private Sub SIFRE_ODAKLA(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        TEXT_SIFRE.Focus()
    End Sub

    Private Sub Frm_Login_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Application.Exit()
        Catch ex As Exception
            Application.Exit()
        End Try
    End Sub

    Private Sub GIRIS_Click(sender As Object, e As EventArgs) Handles Me.Click

    End Sub

    Private Sub BTN_OK_Click(sender As Object, e As EventArgs) Handles BTN_OK.Click
        sifLib.TUM_OBJELER_ENABLE_AC(Me)

        If COMBO_KULLANICI.Text = "" Then
            MsgBox("KULLANICI ADI BOŞ OLAMAZ !", MsgBoxStyle.Exclamation)
            COMBO_KULLANICI.Focus()
        ElseIf TEXT_SIFRE.Text = "" Then
            MsgBox("ŞİFRE BOŞ OLAMAZ !", MsgBoxStyle.Exclamation)
            TEXT_SIFRE.Focus()
        ElseIf Trim(TEXT_SIFRE.Text) = KULLANICI_SIFRE Then
            OTURUM_BILGILERINI_AL()
            If LISANS_KONTROL(PROGRAM_KODU, CInt(COMBO_FIRMA.SelectedValue), COMBO_CALISMAYILI.Text) = True Then
                LISANS_GECERLI = True
            Else
                LISANS_GECERLI = False
            End If

            Dim GUNCELLEME As Guncelleme = New Guncelleme

            My.Forms.ANA.BTN_AKTIFKULLANICI.Text = "KULLANICI : " & KULLANICI_ADI_SOYADI
            GIRIS_YAPILDI = True
            OTURUM_ACIK = True
            My.Forms.ANA.Show()
            My.Forms.ANA.BringToFront()
            Me.ShowInTaskbar = False
            Me.Hide()
        Else
            MsgBox("ŞİFRE HATALI !", MsgBoxStyle.Critical)
            TEXT_SIFRE.Focus()
            TEXT_SIFRE.SelectAll()
        End If

    End Sub

    Private Sub COMBO_KULLANICI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_KULLANICI.SelectedIndexChanged
        Dim _dataset As DataSet = New DataSet
        _dataset = ElleFen.Baglanti.SorguDataSet("SELECT * FROM KULLANICILAR WHERE KULLANICI_ADI = '" & Replace(COMBO_KULLANICI.Text, "'", "''") & "'")

        ElleFen.KullaniciID = CInt(_dataset.Tables(0).Rows(0).Item(0))
        KULLANICI_ADI_SOYADI = CStr(_dataset.Tables(0).Rows(0).Item(2))
        KULLANICI_SIFRE = CStr(_dataset.Tables(0).Rows(0).Item(3))

        If CInt(_dataset.Tables(0).Rows(0).Item("YONETICI").ToString()) = 1 Then
            KULLANICI_YONETICI = True
        Else
            KULLANICI_YONETICI = False
        End If

        TEXT_SIFRE.Focus()
    End Sub


    Private Sub BTN_CIK_Click(sender As Object, e As EventArgs) Handles BTN_CIK.Click
        Try
            Application.Exit()
        Catch ex As Exception
            Application.Exit()
            End
        End Try
    End Sub

    Private Sub COMBO_FIRMA_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles COMBO_FIRMA.SelectedIndexChanged
        If FIRMA_ID > 0 Then
            Do
                Try
                    If Not FIRMA_ID = COMBO_FIRMA.SelectedValue Then
                        If INI_SQL_SERVERKULLAN = False Then Call VERILERI_YUKLE()
                    End If
                Catch ex As Exception
                    ElleFen.BuilderSettings.SplitMenu("SELECT * FROM FIRMALAR ORDER BY ID")
                    COMBO_FIRMA.DisplayMember = "FIRMA_ADI"
                    COMBO_FIRMA.ValueMember = "ID"
                    COMBO_FIRMA.DataSource = ElleFen.BuilderSettings.bzs.Tables(0)
                    COMBO_FIRMA.SelectedIndex = 0
                    Continue Do
                End Try
                Exit Do
            Loop
        End If
    End Sub

    Private Sub VERILERI_YUKLE()
        Dim SQL_DATASET_KULLANICI As DataSet = New DataSet
        Dim SQL_DATASET_FIRMA As DataSet = New DataSet
        Dim SQL_DATASET_LISANS As DataSet
        Dim VERITABANI As Class_VeriTabani
        Dim LOG_SINIFI As Class_Log
        Dim SQL_DATASET_AYAR As DataSet

        ElleFen.BuilderSettings.SplitMenu("SELECT * FROM FIRMALAR ORDER BY ID")
        SQL_DATASET_FIRMA = ElleFen.BuilderSettings.bzs
        COMBO_FIRMA.DataSource = SQL_DATASET_FIRMA.Tables(0)
        COMBO_FIRMA.DisplayMember = "FIRMA_ADI"
        COMBO_FIRMA.ValueMember = "ID"
        COMBO_FIRMA.SelectedIndex = 0

        If INI_SQL_SERVERKULLAN Then
            ElleFen.BuilderSettings.SplitMenu("SELECT * FROM CALISMA_YILLARI WHERE FIRMA_ID = '" & COMBO_FIRMA.SelectedValue & "'")
            COMBO_CALISMAYILI.DataSource = ElleFen.BuilderSettings.bzs.Tables(0)
            COMBO_CALISMAYILI.DisplayMember = "YIL"
            COMBO_CALISMAYILI.ValueMember = "ID"
            COMBO_CALISMAYILI.SelectedIndex = 0
        End If

        ElleFen.BuilderSettings.SplitMenu("SELECT * FROM KULLANICILAR WHERE FIRMA_ID = '" & COMBO_FIRMA.SelectedValue & "' AND CALISMA_YILI = '" & Replace(COMBO_CALISMAYILI.Text, "'", "''") & "'")
        SQL_DATASET_KULLANICI = ElleFen.BuilderSettings.bzs

        If SQL_DATASET_KULLANICI.Tables(0).Rows.Count = 0 Then
            If MsgBox("SEÇİLİ FİRMA VE ÇALIŞMA YILINA AİT KULLANICI BULUNAMADI. DEVAM ETMEK İSTİYOR MUSUNUZ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        End If

        If CInt(SQL_DATASET_KULLANICI.Tables(0).Rows(0).Item(4)) = 1 Then
            KULLANICI_KISITLI = True
        ElseIf CInt(SQL_DATASET_KULLANICI.Tables(0).Rows(0).Item(4)) = 0 Then
            KULLANICI_KISITLI = False
        End If

        CALISMA_YILI = COMBO_CALISMAYILI.Text

        Dim FIRMA_SATIR As DataRow = SQL_DATASET_FIRMA.Tables(0).Rows(0)
        FIRMA_ID = CInt(FIRMA_SATIR.Item(0))
        FIRMA_ADI = CStr(FIRMA_SATIR.Item(1))
        FIRMA_UNVANI = CStr(FIRMA_SATIR.Item(2))
        FIRMA_ADRESI = CStr(FIRMA_SATIR.Item(3))
        FIRMA_ILCESI = CStr(FIRMA_SATIR.Item(4))
        FIRMA_ILI = CStr(FIRMA_SATIR.Item(5))
        FIRMA_TELEFONU = CStr(FIRMA_SATIR.Item(6))
        FIRMA_FAKSI = CStr(FIRMA_SATIR.Item(7))
        FIRMA_VERGI_DAIRESI = CStr(FIRMA_SATIR.Item(8))
        FIRMA_VERGI_NO = CStr(FIRMA_SATIR.Item(9))
        FIRMA_LISANS = sifLib.SifreCoz(FIRMA_SATIR.Item(10))
        FIRMA_EPOSTA = FIRMA_SATIR.Item(11).ToString()
        FIRMA_SATIR = Nothing

        GET_CONFIG_VARIABLES()

        SQL_DATASET_LISANS = New DataSet
        SQL_DATASET_LISANS = ElleFen.Baglanti.SorguDataSet("SELECT * FROM FIRMA_LISANS WHERE FIRMA_ID = '" & FIRMA_ID & "' AND CALISMA_YILI = '" & Replace(COMBO_CALISMAYILI.Text, "'", "''") & "'")

        If SQL_DATASET_LISANS.Tables(0).Rows.Count > 0 Then
            Dim LISANS_PARCALARI() As String = sifLib.SifreCoz(SQL_DATASET_LISANS.Tables(0).Rows(0).Item(1).ToString()).Split(";"c)

            If CInt(Trim(LISANS_PARCALARI(0))) < 1 Then
                Dim YENI_LISANS As String = sifLib.Sifrele(FIRMA_LISANS & ";1")
                SQL_DATASET_LISANS = ElleFen.Baglanti.SorguDataSet("UPDATE FIRMA_LISANS SET LISANS = '" & YENI_LISANS & "' WHERE FIRMA_ID = '" & FIRMA_ID & "' AND CALISMA_YILI = '" & Replace(COMBO_CALISMAYILI.Text, "'", "''") & "'")
            End If
        End If

        VERITABANI = New Class_VeriTabani
        VERITABANI.VERITABANI_KONTROL()
        LOG_SINIFI = New Class_Log
        OTURUM_ID = LOG_SINIFI.OTURUM_AC()
        AYARLARI_UYGULA(PROGRAM_AYARLARI)

        SQL_DATASET_AYAR = New DataSet
        SQL_DATASET_AYAR = ElleFen.Baglanti.SorguDataSet("SELECT * FROM AYARLAR")
        If SQL_DATASET_AYAR.Tables(0).Rows.Count = 0 Then
            SQL_DATASET_AYAR = ElleFen.Baglanti.SorguDataSet("INSERT INTO AYARLAR (ID) VALUES (1)")
            SQL_DATASET_AYAR = ElleFen.Baglanti.SorguDataSet("SELECT * FROM AYARLAR")
        End If

        SQL_DATASET_AYAR = New DataSet
        SQL_DATASET_AYAR = ElleFen.Baglanti.SorguDataSet("SELECT * FROM KULLANICILAR ORDER BY KULLANICI_ADI")
        COMBO_KULLANICI.DisplayMember = "KULLANICI_ADI"
        COMBO_KULLANICI.ValueMember = "ID"
        COMBO_KULLANICI.DataSource = SQL_DATASET_AYAR.Tables(0)

    End Sub

    Private Sub GIRIS_Load(sender As Object, e As EventArgs) Handles Me.Load
        VERILERI_YUKLE()
        INI_SQL_SERVERKULLAN = False
    End Sub


    Private Sub GIRIS_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        If INI_ELLEFEN_KILIT = False Then
            Dim SORGU As String = "SELECT * FROM LISANS_KILIT WHERE YIL = '" & DateTime.Now.Year & "'"
            ElleFen.BuilderSettings.SplitMenu(SORGU)

            If ElleFen.BuilderSettings.bzs.Tables(0).Rows.Count = 0 Then
                Dim result As Byte = firma.GetQueueConfig()
            End If

            INI_ELLEFEN_KILIT = True
        End If

    End Sub


    Private Sub COMBO_FIRMA_Click(sender As Object, e As EventArgs) Handles COMBO_FIRMA.Click
    End Sub

    Private Sub COMBO_CALISMAYILI_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_CALISMAYILI.SelectedIndexChanged
        If INI_SQL_SERVERKULLAN = False Then Call VERILERI_YUKLE()
    End Sub

End Class
End Namespace
