' Records transfers between two current accounts using the values on the default CARI_HAREKET_EKLE
' form, and prepares that form for editing an existing movement. SaveSymbol and AddToolbar follow
' the same path with debit and credit swapped. Each one registers the operation, then adjusts the
' card balances of the two account IDs passed in, then adjusts balances and logs movements for the
' accounts picked in Combo_Cari1 and Combo_Kasa. BuildActivator fills the form's controls and
' shared ElleFen.StoreFactory fields from a stored movement before showing the form modally. The
' save methods read from that same default form instance and share the Kasa_ID field and the
' CariSQL object.
Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' Debits the source card and credits the target card, then debits the Combo_Cari1 account and
    ''' credits the Combo_Kasa account, logging a movement for each of the last two. Every lookup
    ''' reads one row chosen by IsletmeBilgi indexes, so a query with no such row makes the Rows
    ''' indexer throw partway through, after earlier updates have already been sent.
    ''' </summary>
    Friend Sub SaveSymbol(KaynakCariID As Int64, HedefCariID As Int64)
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' Kasa_ID is a class field, so the number fetched for the source account stays visible to
        ' other members after this method ends. It is also copied into TempInt3 for IslemKaydet.
        Kasa_ID = ElleFen.SelectionLoader.SonNumaraGetir(KaynakCariID, StringID("<Genel Kasa>"), StringID("<Kredi Kartları>"))
        Dim TempKasa As String = StringID("<Toplu İşlem>")
        Dim TempCariAdi As String = StringID("<İşlem Başlığı>")
        ' Both settings are cast to enum types in the IslemKaydet call below. AddToolbar reads
        ' entries 57 and 56 instead, which is what sets its record apart from this one.
        Dim TempInt1 As Int32 = IsletmeBilgi(55)
        Dim TempInt2 As Int32 = IsletmeBilgi(54)
        Dim TempInt3 As Int64 = Kasa_ID
        Dim Tarih As Date = frm.DT_TARIH.Value
        ' The date text and the time text for IslemKaydet are both built from DT_TARIH. DT_SAAT is
        ' not read until the movement records further down.
        Dim TempString1 As String = GosterimDuzenle(TarihYazisi(Tarih))
        Tarih = frm.DT_TARIH.Value

        ElleFen.SelectionLoader.IslemKaydet(TempKasa, TempCariAdi, CType(TempInt1, Class_KayitGoster.ISLEM_BILGI_ID), CType(TempInt2, ElleFen.SelectionLoader.ViewSerializer), TempInt3, TempString1, GosterimDuzenle(SaatYazisi(Tarih)))

        Dim DrCariLogTable As New DataSet
        ' The source and target rows are fetched once and reused for both the balance updates and
        ' the HesapID lookups below. Because a DataSet is a disconnected copy, those later reads
        ' see the values from before this method changed anything.
        DrCariLogTable = ElleFen.SorguDataSet(StringID("<Cari Sorgusu>") & KaynakCariID & StringID("<Sorgu Sonu>"))

        Dim DrCariLogKasaTable As New DataSet
        DrCariLogKasaTable = ElleFen.SorguDataSet(StringID("<Cari Sorgusu>") & HedefCariID & StringID("<Sorgu Sonu>"))

        ' The last argument is a Boolean taken from a setting: a stored 1 gives True and 0 gives
        ' False. The source side uses its own Bakiye column as the amount, while the target side
        ' on the next call uses its Tutar column.
        CariSQL.CARI_KARTI_BORC_BAKIYE_GUNCELLE(CLng(DrCariLogTable.Tables(IsletmeBilgi(59)).Rows(IsletmeBilgi(60)).Item(StringID("<Kayıt No>"))), StringID("<ID>"), _
            nextVersion.C_TEXT(CStr(DrCariLogTable.Tables(IsletmeBilgi(61)).Rows(IsletmeBilgi(62)).Item(StringID("<Bakiye>")))), IsletmeBilgi(63) <> 0)
        CariSQL.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CLng(DrCariLogKasaTable.Tables(IsletmeBilgi(64)).Rows(IsletmeBilgi(65)).Item(StringID("<Kayıt No>"))), StringID("<ID>"), _
            nextVersion.C_TEXT(CStr(DrCariLogKasaTable.Tables(IsletmeBilgi(66)).Rows(IsletmeBilgi(67)).Item(StringID("<Tutar>")))), IsletmeBilgi(68) <> 0)

        Dim DrHareketTable As New DataSet
        ' The card row is read before its balance is changed on the next line. The ID, description
        ' and name passed to the movement log therefore come from that earlier snapshot.
        DrHareketTable = ElleFen.SorguDataSet(CStr(StringID("<Kart Sorgusu>") & frm.Combo_Cari1.SelectedValue & StringID("<Sorgu Sonu>")))
        CariSQL.CARI_KARTI_BORC_BAKIYE_GUNCELLE(CLng(frm.Combo_Cari1.SelectedValue), StringID("<ID>"), nextVersion.C_TEXT(frm.Text_Tutar.Text), IsletmeBilgi(69) <> 0)

        Dim SqlCari As Class_SQL_Cari = CariSQL
        Dim HesapID As Int64 = CLng(DrCariLogTable.Tables(IsletmeBilgi(70)).Rows(IsletmeBilgi(71)).Item(StringID("<Genel Kasa>")))
        Dim HesapKolonu As String = StringID("<Genel Kasa>")
        Tarih = frm.DT_TARIH.Value
        ' The timestamp is built in two parts: the date portion comes from DT_TARIH and the time
        ' portion from DT_SAAT, joined by the separator string. Tarih is reassigned between the
        ' two reads for that reason.
        Dim TarihBilgi As String = SqlTarihDuzenle(SqlTarihYazisi(Tarih))
        Dim Ayrac As String = StringID("<Ayraç>")
        Tarih = frm.DT_SAAT.Value
        ' Logs the debit movement against the account ID held in the source row's column under the
        ' same key passed as HesapKolonu, not against Combo_Cari1's value. The ID, description and
        ' name arguments come from the Combo_Cari1 card row.
        SqlCari.CARI_HAREKET_BORC_GUNCELLE(HesapID, HesapKolonu, TarihBilgi & Ayrac & SqlSaatYazisi(Tarih), AktifKullanici, StringID("<Dekonta Göre>"), _
            frm.Text_Aciklama.Text, nextVersion.C_TEXT(frm.Text_Tutar.Text), _
            CLng(DrHareketTable.Tables(IsletmeBilgi(72)).Rows(IsletmeBilgi(73)).Item(StringID("<ID>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(74)).Rows(IsletmeBilgi(75)).Item(StringID("<Açıklama>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(76)).Rows(IsletmeBilgi(77)).Item(StringID("<Cari Adı>"))))

        DrHareketTable = New DataSet
        ' DrHareketTable is replaced with the Combo_Kasa card row, because the Combo_Cari1
        ' movement that needed the previous row has already been logged.
        DrHareketTable = ElleFen.SorguDataSet(CStr(StringID("<Kart Sorgusu>") & frm.Combo_Kasa.SelectedValue & StringID("<Sorgu Sonu>")))
        CariSQL.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CLng(frm.Combo_Kasa.SelectedValue), StringID("<ID>"), nextVersion.C_TEXT(frm.Text_Tutar.Text), IsletmeBilgi(78) <> 0)

        Dim SqlKasa As Class_SQL_Cari = CariSQL
        ' Mirrors the debit block above on the credit side, taking the account ID from the target
        ' row rather than the source row.
        Dim KasaHesapID As Int64 = CLng(DrCariLogKasaTable.Tables(IsletmeBilgi(79)).Rows(IsletmeBilgi(80)).Item(StringID("<Genel Kasa>")))
        Dim KasaHesapKolonu As String = StringID("<Genel Kasa>")
        Tarih = frm.DT_TARIH.Value
        Dim KasaTarihBilgi As String = SqlTarihDuzenle(SqlTarihYazisi(Tarih))
        Dim KasaAyrac As String = StringID("<Ayraç>")
        Tarih = frm.DT_SAAT.Value
        SqlKasa.CARI_HAREKET_ALACAK_GUNCELLE(KasaHesapID, KasaHesapKolonu, KasaTarihBilgi & KasaAyrac & SqlSaatYazisi(Tarih), AktifKullanici, StringID("<Kasaya Giriş>"), _
            frm.Text_Aciklama.Text, nextVersion.C_TEXT(frm.Text_Tutar.Text), _
            CLng(DrHareketTable.Tables(IsletmeBilgi(81)).Rows(IsletmeBilgi(82)).Item(StringID("<ID>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(83)).Rows(IsletmeBilgi(84)).Item(StringID("<Açıklama>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(85)).Rows(IsletmeBilgi(86)).Item(StringID("<Cari Adı>"))))
        ' Only the local reference is cleared; the form's default instance and its control values
        ' stay in My.Forms.
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Same sequence as SaveSymbol with every debit and credit call swapped. The source card is
    ''' credited from its Tutar column, the target is debited from its Bakiye column, Combo_Cari1 is
    ''' credited and Combo_Kasa is debited, and the movement description keys are swapped to match.
    ''' </summary>
    Friend Sub AddToolbar(KaynakCariID As Int64, HedefCariID As Int64)
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        Kasa_ID = ElleFen.SelectionLoader.SonNumaraGetir(KaynakCariID, StringID("<Genel Kasa>"), StringID("<Kredi Kartları>"))
        ' A different title key, together with settings 57 and 56 below, distinguishes this
        ' operation's record from the one SaveSymbol writes.
        Dim TempKasa As String = StringID("<Kredi Kartı İşlemi>")
        Dim TempCariAdi As String = StringID("<İşlem Başlığı>")
        Dim TempInt1 As Int32 = IsletmeBilgi(57)
        Dim TempInt2 As Int32 = IsletmeBilgi(56)
        Dim TempInt3 As Int64 = Kasa_ID
        Dim Tarih As Date = frm.DT_TARIH.Value
        Dim TempString1 As String = GosterimDuzenle(TarihYazisi(Tarih))
        Tarih = frm.DT_TARIH.Value

        ElleFen.SelectionLoader.IslemKaydet(TempKasa, TempCariAdi, CType(TempInt1, Class_KayitGoster.ISLEM_BILGI_ID), CType(TempInt2, ElleFen.SelectionLoader.ViewSerializer), TempInt3, TempString1, GosterimDuzenle(SaatYazisi(Tarih)))

        Dim DrCariLogTable As New DataSet
        DrCariLogTable = ElleFen.SorguDataSet(StringID("<Cari Sorgusu>") & KaynakCariID & StringID("<Sorgu Sonu>"))
        Dim DrCariLogKasaTable As New DataSet
        DrCariLogKasaTable = ElleFen.SorguDataSet(StringID("<Cari Sorgusu>") & HedefCariID & StringID("<Sorgu Sonu>"))

        CariSQL.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CLng(DrCariLogTable.Tables(IsletmeBilgi(87)).Rows(IsletmeBilgi(88)).Item(StringID("<Kayıt No>"))), StringID("<ID>"), _
            nextVersion.C_TEXT(CStr(DrCariLogTable.Tables(IsletmeBilgi(89)).Rows(IsletmeBilgi(90)).Item(StringID("<Tutar>")))), IsletmeBilgi(91) <> 0)
        CariSQL.CARI_KARTI_BORC_BAKIYE_GUNCELLE(CLng(DrCariLogKasaTable.Tables(IsletmeBilgi(92)).Rows(IsletmeBilgi(93)).Item(StringID("<Kayıt No>"))), StringID("<ID>"), _
            nextVersion.C_TEXT(CStr(DrCariLogKasaTable.Tables(IsletmeBilgi(94)).Rows(IsletmeBilgi(95)).Item(StringID("<Bakiye>")))), IsletmeBilgi(96) <> 0)

        Dim DrHareketTable As New DataSet
        DrHareketTable = ElleFen.SorguDataSet(CStr(StringID("<Kart Sorgusu>") & frm.Combo_Cari1.SelectedValue & StringID("<Sorgu Sonu>")))
        CariSQL.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CLng(frm.Combo_Cari1.SelectedValue), StringID("<ID>"), nextVersion.C_TEXT(frm.Text_Tutar.Text), IsletmeBilgi(97) <> 0)

        Dim SqlCari As Class_SQL_Cari = CariSQL
        Dim HesapID As Int64 = CLng(DrCariLogTable.Tables(IsletmeBilgi(98)).Rows(IsletmeBilgi(99)).Item(StringID("<Genel Kasa>")))
        Dim HesapKolonu As String = StringID("<Genel Kasa>")
        Tarih = frm.DT_TARIH.Value
        Dim TarihBilgi As String = SqlTarihDuzenle(SqlTarihYazisi(Tarih))
        Dim Ayrac As String = StringID("<Ayraç>")
        Tarih = frm.DT_SAAT.Value
        ' Credit movement for the source account, tagged with the same key SaveSymbol uses for its
        ' own credit leg.
        SqlCari.CARI_HAREKET_ALACAK_GUNCELLE(HesapID, HesapKolonu, TarihBilgi & Ayrac & SqlSaatYazisi(Tarih), AktifKullanici, StringID("<Kasaya Giriş>"), _
            frm.Text_Aciklama.Text, nextVersion.C_TEXT(frm.Text_Tutar.Text), _
            CLng(DrHareketTable.Tables(IsletmeBilgi(100)).Rows(IsletmeBilgi(101)).Item(StringID("<ID>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(102)).Rows(IsletmeBilgi(103)).Item(StringID("<Açıklama>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(104)).Rows(IsletmeBilgi(105)).Item(StringID("<Cari Adı>"))))

        DrHareketTable = New DataSet
        DrHareketTable = ElleFen.SorguDataSet(CStr(StringID("<Kart Sorgusu>") & frm.Combo_Kasa.SelectedValue & StringID("<Sorgu Sonu>")))
        CariSQL.CARI_KARTI_BORC_BAKIYE_GUNCELLE(CLng(frm.Combo_Kasa.SelectedValue), StringID("<ID>"), nextVersion.C_TEXT(frm.Text_Tutar.Text), IsletmeBilgi(106) <> 0)

        Dim SqlKasa As Class_SQL_Cari = CariSQL
        Dim KasaHesapID As Int64 = CLng(DrCariLogKasaTable.Tables(IsletmeBilgi(107)).Rows(IsletmeBilgi(108)).Item(StringID("<Genel Kasa>")))
        Dim KasaHesapKolonu As String = StringID("<Genel Kasa>")
        Tarih = frm.DT_TARIH.Value
        Dim KasaTarihBilgi As String = SqlTarihDuzenle(SqlTarihYazisi(Tarih))
        Dim KasaAyrac As String = StringID("<Ayraç>")
        Tarih = frm.DT_SAAT.Value
        ' Debit movement for the target account, using the ID, description and name from the
        ' Combo_Kasa card row read just above.
        SqlKasa.CARI_HAREKET_BORC_GUNCELLE(KasaHesapID, KasaHesapKolonu, KasaTarihBilgi & KasaAyrac & SqlSaatYazisi(Tarih), AktifKullanici, StringID("<Dekonta Göre>"), _
            frm.Text_Aciklama.Text, nextVersion.C_TEXT(frm.Text_Tutar.Text), _
            CLng(DrHareketTable.Tables(IsletmeBilgi(109)).Rows(IsletmeBilgi(110)).Item(StringID("<ID>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(111)).Rows(IsletmeBilgi(112)).Item(StringID("<Açıklama>"))), _
            CStr(DrHareketTable.Tables(IsletmeBilgi(113)).Rows(IsletmeBilgi(114)).Item(StringID("<Cari Adı>"))))
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Loads a stored movement into the form and opens it as a modal dialog. The account list is
    ''' bound to Combo_Cari1 before SelectedValue is assigned, because selecting by value needs an
    ''' existing data source with ValueMember set.
    ''' </summary>
    Friend Sub BuildActivator(HareketID As Int64)
        ' Sets a shared byte on ElleFen.StoreFactory from a setting before any query runs. CByte
        ' throws if that setting lies outside 0 to 255.
        ElleFen.StoreFactory.nextVersion = CByte(IsletmeBilgi(58))
        Dim DrCariTable As New DataSet
        DrCariTable = ElleFen.SorguDataSet(StringID("<Select * From Cari_Hesap_Karti>"))
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DataSource = DrCariTable.Tables(IsletmeBilgi(115))
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DisplayMember = StringID("<Cari Adı>")
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.ValueMember = StringID("<ID>")

        Dim DrHareketTable As New DataSet
        DrHareketTable = ElleFen.SorguDataSet(StringID("<Hareket Sorgusu>") & HareketID)
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ' HareketID, and below it the movement type and document number, are stored on shared
        ' ElleFen objects before ShowDialog, so they are in place when the dialog opens.
        ElleFen.StoreFactory.firstCaption = HareketID
        ' Both pickers are set from the same stored Tarih value, matching how the save methods
        ' take the date from one and the time from the other.
        frm.DT_TARIH.Value = CDate(DrHareketTable.Tables(IsletmeBilgi(116)).Rows(IsletmeBilgi(117)).Item(StringID("<Tarih>")))
        frm.DT_SAAT.Value = CDate(DrHareketTable.Tables(IsletmeBilgi(118)).Rows(IsletmeBilgi(119)).Item(StringID("<Tarih>")))
        frm.Text_Aciklama.Text = CStr(DrHareketTable.Tables(IsletmeBilgi(120)).Rows(IsletmeBilgi(121)).Item(StringID("<Hareket Açıklaması>")))
        frm.Text_EvrakNo.Text = CStr(DrHareketTable.Tables(IsletmeBilgi(122)).Rows(IsletmeBilgi(123)).Item(StringID("<Belge No>")))
        frm.Combo_Cari1.Text = CStr(DrHareketTable.Tables(IsletmeBilgi(124)).Rows(IsletmeBilgi(125)).Item(StringID("<Cari Unvanı>")))
        ' This overrides the Text set on the previous line by selecting the bound row whose ID
        ' equals the stored Kayıt No.
        frm.Combo_Cari1.SelectedValue = CInt(DrHareketTable.Tables(IsletmeBilgi(126)).Rows(IsletmeBilgi(127)).Item(StringID("<Kayıt No>")))
        ' The stored amount passes through Formatla with a format type taken from a setting before
        ' it is shown. The save methods send Text_Tutar back through C_TEXT.
        frm.Text_Tutar.Text = CStr(nextVersion.Formatla(CStr(DrHareketTable.Tables(IsletmeBilgi(128)).Rows(IsletmeBilgi(129)).Item(StringID("<Tutar>"))), CType(IsletmeBilgi(130), Class1.FORMATLAMATIPI)))
        ElleFen.StoreFactory.SeciliCariHareketTipi = CType(IsletmeBilgi(131), Cari_Hareket_Tipi)
        ElleFen.SelectionLoader.firstPropStore = frm.Text_EvrakNo.Text
        ' ShowDialog blocks until the form closes, so the caller continues only after the user has
        ' finished with the loaded movement.
        Dim Sonuc As DialogResult = My.Forms.CARI_HAREKET_EKLE.ShowDialog()
        frm = Nothing
    End Sub

End Class
End Namespace
