Namespace TorvoRio
''' <summary>
''' State shared by the cash windows: which box a chosen cash account goes to, how the cash card
''' window was opened, the default cash account, and the saved layout of the list windows.
''' </summary>
Public Module MODULEKASA

    Public KASA_GELIR_GIDER As KASA_GELIR_GIDER_TURU
    Public KASA_GELIR_GIDER_GIRIS_CIKIS As KASA_GIRIS_CIKIS_TURU

    ''' <summary>
    ''' 0 opens the cash card window for a new card, 1 for the card in Secili_Kayit.
    ''' </summary>
    Public Kasa_Karti_Modu As Byte
    Public Kasa_Karti_Kaynagi As Kasa_Karti_Kaynaklari
    Public KASAKARTEKLE_ISLEM_TURU As KasaIslemTuru
    Public Secili_Kayit As Long
    Public Kayit_ID As Long
    Public Islem_Bilgisi As String
    Public VARSAYILAN_KASA_ID As Long = CLng(Val(AYAR_AL(AYAR_DOSYASI, "VARSAYILAN_KASA_ID")))

    ''' <summary>
    ''' What the user's rights allow in the cash list: changing the grid, printing slips, and the
    ''' period bounds of the settings.
    ''' </summary>
    Public ReadOnly Property GRID_SATIR_SIL_IZIN As Boolean
        Get
            Return ElleFen.SelectionLoader.dof.KASA_EKRANI
        End Get
    End Property

    Public ReadOnly Property KASA_YENILE_IZIN As Boolean
        Get
            Return ElleFen.SelectionLoader.dof.KASA_EKRANI
        End Get
    End Property

    Public AYARLAR_IZIN As String = ""

    Public Enum KASA_SECIM_TURU
        VIRMAN
        TAHSILAT
        TEDIYE
        GELIR
        GIDER
        BANKAYA_YATAN
        BANKADAN_CEKILEN
        CEK_TAHSIL
        SENET_TAHSIL
        SATIS
        ALIS
        PERSONEL
    End Enum

    Public Enum KASA_GELIR_GIDER_TURU
        KASA_ACILIS
    End Enum

    Public Enum KASA_GIRIS_CIKIS_TURU
        KASA_ACILIS_BAKIYE
    End Enum

    Public Enum Kasa_Karti_Kaynaklari
        Kasa_Listesi
        Kasa_Secimi
    End Enum

    Public Enum KasaIslemTuru
        YeniKayit
    End Enum

    Public Enum Islem_Turleri
        Kasa
    End Enum

    Public Enum IslemTuru
        Silme
    End Enum

    ''' <summary>
    ''' How the next cash selection shows the balance; set by the menu button of the movement window.
    ''' </summary>
    Public YeniBakiyeGosterimiGirisi As Integer

    ''' <summary>
    ''' Cash movements matching the detailed search: cash account, date range (TARIH1..TARIH2), number,
    ''' kind, direction (GIRIS = money in, CIKIS = money out), account, bank and a word of the
    ''' description. An empty value sets no condition.
    ''' </summary>
    Public Function KASA_HAREKET_ARA(ByVal BAGLANTI As FirebirdSql.Data.FirebirdClient.FbConnection, ByVal KASA As String, ByVal TARIH1 As String, ByVal TARIH2 As String,
                                     ByVal ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal FILTRE As String, ByVal CARI As String,
                                     ByVal BANKA As String, ByVal ACIKLAMA As String) As DataSet
        Dim Komut As New FirebirdSql.Data.FirebirdClient.FbCommand With {.Connection = BAGLANTI}
        Dim Kosullar As New List(Of String)
        For Each Alan In {("KASA_ID", KASA), ("ISLEM_NO", ISLEM_NO), ("ISLEM_TURU", ISLEM_TURU), ("CARI_ID", CARI), ("BANKA_ID", BANKA)}
            If String.IsNullOrEmpty(Alan.Item2) Then Continue For
            Kosullar.Add(Alan.Item1 & " = @" & Alan.Item1)
            Komut.Parameters.AddWithValue("@" & Alan.Item1, Alan.Item2)
        Next
        If Not String.IsNullOrEmpty(TARIH1) Then
            Kosullar.Add("TARIH BETWEEN @TARIH1 AND @TARIH2")
            Komut.Parameters.AddWithValue("@TARIH1", TARIH1)
            Komut.Parameters.AddWithValue("@TARIH2", TARIH2)
        End If
        If FILTRE = "GIRIS" Then Kosullar.Add("GIREN > 0")
        If FILTRE = "CIKIS" Then Kosullar.Add("CIKAN > 0")
        If Not String.IsNullOrEmpty(ACIKLAMA) Then
            Kosullar.Add("UPPER(ACIKLAMA) LIKE @ACIKLAMA")
            Komut.Parameters.AddWithValue("@ACIKLAMA", "%" & UCase(ACIKLAMA) & "%")
        End If
        Komut.CommandText = "SELECT * FROM KASA_HAREKETLERI" & If(Kosullar.Count = 0, "", " WHERE " & String.Join(" AND ", Kosullar)) & " ORDER BY TARIH, ID"
        Dim Sonuc As New DataSet
        Using Adaptor As New FirebirdSql.Data.FirebirdClient.FbDataAdapter(Komut)
            Adaptor.Fill(Sonuc)
        End Using
        Return Sonuc
    End Function

    ''' <summary>
    ''' A date as the database reads it (year-month-day).
    ''' </summary>
    Public Function TARIH_CEVIR(ByVal TARIH As String) As String
        Return CDate(TARIH).ToString("yyyy-MM-dd")
    End Function

    ''' <summary>
    ''' The row a list holds before one is read.
    ''' </summary>
    Public Function BOS_SATIR() As DataRow
        Return Nothing
    End Function

    Public Function BOS_DATASET() As DataSet
        Return New DataSet
    End Function

    ''' <summary>
    ''' Shows MESAJ and reports whether the user confirmed it.
    ''' </summary>
    Public Function ControlsSystemImages(ByVal MESAJ As String, ByVal STIL As MsgBoxStyle) As Boolean
        Return MsgBox(MESAJ, STIL Or MsgBoxStyle.OkCancel) = MsgBoxResult.Ok
    End Function

    ''' <summary>
    ''' True when an invoice payment or collection is booked on cash movement KASA_HAREKET_ID.
    ''' </summary>
    Public Function FaturaKaydiVarMi(ByVal KASA_HAREKET_ID As Decimal) As Boolean
        Using KOMUT As New FirebirdSql.Data.FirebirdClient.FbCommand("SELECT COUNT(*) FROM FATURA_ISLEM_HAREKET WHERE ISLEM_HAREKET_ID = @ID", ElleFen.Baglanti.SqlCon)
            KOMUT.Parameters.AddWithValue("@ID", KASA_HAREKET_ID)
            If KOMUT.Connection.State <> ConnectionState.Open Then KOMUT.Connection.Open()
            Try
                Return CInt(KOMUT.ExecuteScalar()) > 0
            Finally
                KOMUT.Connection.Close()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Gives the cash card window a new code.
    ''' </summary>
    Public Sub KodVerPage(ByVal FRM As KASA_KARTI_EKLE)
        FRM.Text_Kodu.Text = ElleFen.SelectionLoader.doi.KASA_KODU_URET
    End Sub

    ''' <summary>
    ''' Collects the entries of a search window, name to value, into its Tag for the window that
    ''' opened it.
    ''' </summary>
    Public Sub FORMLARDAKI_TUM_BILGILERI_VERIYE_CEVIR(ByVal FRM As Form)
        Dim Bilgiler As New Dictionary(Of String, Object)
        BILGILERI_TOPLA(FRM, Bilgiler)
        FRM.Tag = Bilgiler
    End Sub

    Private Sub BILGILERI_TOPLA(ByVal KAP As Control, ByVal BILGILER As Dictionary(Of String, Object))
        For Each Nesne As Control In KAP.Controls
            If TypeOf Nesne Is TextBoxBase OrElse TypeOf Nesne Is ComboBox Then BILGILER(Nesne.Name) = Nesne.Text
            If TypeOf Nesne Is CheckBox Then BILGILER(Nesne.Name) = DirectCast(Nesne, CheckBox).Checked
            If TypeOf Nesne Is DateTimePicker Then BILGILER(Nesne.Name) = DirectCast(Nesne, DateTimePicker).Value
            BILGILERI_TOPLA(Nesne, BILGILER)
        Next
    End Sub

    ''' <summary>
    ''' The file that keeps the size and place of the list windows and the widths of their columns.
    ''' </summary>
    Public ReadOnly Property AYAR_DOSYASI As String
        Get
            Return IO.Path.Combine(Application.UserAppDataPath, "FORM_AYARLARI.xml")
        End Get
    End Property

    Private Function AYARLAR_OKU(ByVal DOSYA As String) As DataTable
        Dim Tablo As New DataTable("FORM_AYAR")
        Tablo.Columns.Add("ANAHTAR", GetType(String))
        Tablo.Columns.Add("DEGER", GetType(String))
        Tablo.PrimaryKey = {Tablo.Columns("ANAHTAR")}
        If IO.File.Exists(DOSYA) Then Tablo.ReadXml(DOSYA)
        Return Tablo
    End Function

    Private Sub AYAR_YAZ(ByVal DOSYA As String, ByVal DEGERLER As Dictionary(Of String, String))
        Dim Tablo As DataTable = AYARLAR_OKU(DOSYA)
        For Each Deger In DEGERLER
            Dim Satir As DataRow = Tablo.Rows.Find(Deger.Key)
            If Satir Is Nothing Then
                Tablo.Rows.Add(Deger.Key, Deger.Value)
            Else
                Satir("DEGER") = Deger.Value
            End If
        Next
        Tablo.WriteXml(DOSYA, XmlWriteMode.WriteSchema)
    End Sub

    Private Function AYAR_AL(ByVal DOSYA As String, ByVal ANAHTAR As String) As String
        Dim Satir As DataRow = AYARLAR_OKU(DOSYA).Rows.Find(ANAHTAR)
        If Satir Is Nothing Then Return Nothing
        Return CStr(Satir("DEGER"))
    End Function

    ''' <summary>
    ''' Saves the default cash account with the layouts, where VARSAYILAN_KASA_ID reads it at start.
    ''' </summary>
    Public Sub AYARLARI_KAYDET()
        AYAR_YAZ(AYAR_DOSYASI, New Dictionary(Of String, String) From {{"VARSAYILAN_KASA_ID", CStr(VARSAYILAN_KASA_ID)}})
    End Sub

    Public Sub FORM_AYAR_KAYDET(ByVal DOSYA As String, ByVal FRM As Form)
        If FRM.WindowState <> FormWindowState.Normal Then Exit Sub
        AYAR_YAZ(DOSYA, New Dictionary(Of String, String) From {
            {FRM.Name & ".Konum", FRM.Left & ";" & FRM.Top & ";" & FRM.Width & ";" & FRM.Height}})
    End Sub

    Public Sub FORM_AYAR_YUKLE(ByVal DOSYA As String, ByVal FRM As Form)
        Dim Konum As String = AYAR_AL(DOSYA, FRM.Name & ".Konum")
        If Konum Is Nothing Then Exit Sub
        Dim Parca() As String = Konum.Split(";"c)
        FRM.StartPosition = FormStartPosition.Manual
        FRM.SetBounds(CInt(Parca(0)), CInt(Parca(1)), CInt(Parca(2)), CInt(Parca(3)))
    End Sub

    Public Sub GRID_AYAR_KAYDET(ByVal DOSYA As String, ByVal FRM As Form, ByVal DGV As DataGridView)
        Dim Degerler As New Dictionary(Of String, String)
        For Each Kolon As DataGridViewColumn In DGV.Columns
            Degerler(FRM.Name & "." & DGV.Name & "." & Kolon.Name) = Kolon.Width & ";" & Kolon.DisplayIndex
        Next
        AYAR_YAZ(DOSYA, Degerler)
    End Sub

    Public Sub GRID_AYAR_YUKLE(ByVal DOSYA As String, ByVal FRM As Form, ByVal DGV As DataGridView)
        For Each Kolon As DataGridViewColumn In DGV.Columns
            Dim Deger As String = AYAR_AL(DOSYA, FRM.Name & "." & DGV.Name & "." & Kolon.Name)
            If Deger Is Nothing Then Continue For
            Dim Parca() As String = Deger.Split(";"c)
            Kolon.Width = CInt(Parca(0))
            Kolon.DisplayIndex = Math.Min(CInt(Parca(1)), DGV.Columns.Count - 1)
        Next
    End Sub

    ''' <summary>
    ''' Columns whose saved width is 0 are hidden; the others are shown.
    ''' </summary>
    Public Sub SUTUN_AYAR_YUKLE(ByVal DOSYA As String, ByVal DGV As DataGridView)
        Dim FRM As Form = DGV.FindForm()
        If FRM Is Nothing Then Exit Sub
        For Each Kolon As DataGridViewColumn In DGV.Columns
            Dim Deger As String = AYAR_AL(DOSYA, FRM.Name & "." & DGV.Name & "." & Kolon.Name)
            If Deger IsNot Nothing Then Kolon.Visible = CInt(Deger.Split(";"c)(0)) > 0
        Next
    End Sub

    ''' <summary>
    ''' Gives the grid, or every grid on the form, the list look: whole-row selection, no row headers and no rows
    ''' added by the user.
    ''' </summary>
    Public Sub FORM_TEMA_UYGULA(ByVal KONTROL As Control, ByVal UYGULA As Boolean)
        If Not UYGULA Then Exit Sub
        Dim DGV As DataGridView = TryCast(KONTROL, DataGridView)
        If DGV IsNot Nothing Then
            DGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGV.RowHeadersVisible = False
            DGV.AllowUserToAddRows = False
        End If
        For Each Nesne As Control In KONTROL.Controls
            FORM_TEMA_UYGULA(Nesne, True)
        Next
    End Sub

    ''' <summary>
    ''' Reloads the open cash account choosers after a card is saved.
    ''' </summary>
    Public Sub Kasalari_Yenile()
        For Each Pencere As KASAKARTI_SEC In Application.OpenForms.OfType(Of KASAKARTI_SEC)().ToList()
            Pencere.KASAKARTI_SEC_LISTESI_YUKLE()
        Next
    End Sub

    Public Sub Kasa_Listesi_Doldur(ByVal FRM As KASA_KARTLARI)
        FRM.KASA_KARTILARI_LISTESI_YUKLE()
    End Sub

    Public Sub Kasa_Secimi_Doldur(ByVal FRM As KASA_KARTLARI)
        FRM.KASA_KARTILARI_LISTESI_YUKLE()
    End Sub

End Module
End Namespace
