' Moves a Cari record's movement entries to another record, and reverses such a move, by adjusting
' balances through CariOps and KasaOps and writing matching movement lines. Both methods read
' their inputs from the shared CARI_HAREKET_EKLE form instance and run in the same order. First
' they log an operation entry keyed by ElleFen.GenelIslem.IslemKayitID. Then they query the source
' and target rows and apply the two row-based balance changes. Last, for the form's selected
' movement and then its selected Kasa entry, they change the balance and write a movement line.
' HareketKayitlariniGeriAl mirrors HareketKayitlariniAktar step for step, using BakiyeDus and
' HareketYazIptal in place of BakiyeEkle and HareketYaz.
Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' CariID selects the source row (dsEski) and YeniCariID the target row (dsYeni). Every other
    ''' input, such as the date, time, amount, description and the two selected record IDs, comes
    ''' from the shared form, so the form must be filled before this is called.
    ''' </summary>
    Friend Sub HareketKayitlariniAktar(ByVal CariID As Long, ByVal YeniCariID As Long)
        ' Holds the shared form instance, not a copy, so every FormValues read below sees whatever
        ' the form holds at the moment of that call.
        Dim frm As CARI_HAREKET_EKLE = ElleFen.FormAccess.Instance.CariHareketEkle
        ElleFen.GenelIslem.IslemKayitID = ElleFen.GenelIslem.KayitIDBul(CariID, ElleFen.TextTable.Item(62254), ElleFen.TextTable.Item(165602))
        Dim islemBaslik As String = ElleFen.TextTable.Item(208962)
        Dim islemModul As String = ElleFen.TextTable.Item(208281)
        Dim bilgiID As Integer = ElleFen.NumberTable.Item(66708)
        Dim islemTuru As Integer = ElleFen.NumberTable.Item(66712)
        Dim kayitID As Long = ElleFen.GenelIslem.IslemKayitID
        Dim dsEski, dsYeni, dsHareket, dsKasa As DataSet
        ' The date is read from the form again before each date or time use, so each stamp
        ' reflects the form value current at that point in the method.
        Dim tarih As Date = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        Dim tarihMetni As String = ElleFen.ValueConvert.ToText(ElleFen.DateFormat.ShortDate(tarih))
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        ' Logs the operation entry before any balance changes. The date text and the time text are
        ' both formatted from the same TarihDegeri value.
        ElleFen.GenelIslem.IslemBilgisiKaydet(islemBaslik, islemModul, bilgiID, islemTuru, kayitID, tarihMetni, ElleFen.ValueConvert.ToText(ElleFen.DateFormat.ShortTime(tarih)))
        dsEski = ElleFen.DataSets.CreateNew()
        ' The query text is built from a table prefix, the decimal text of the ID and a table
        ' suffix. For CariID 42 it is prefix, then "42", then suffix. CreateNew on the line above
        ' is replaced at once by the query result.
        dsEski = ElleFen.DataSets.Query(ElleFen.TextJoin.Concat3(ElleFen.TextTable.Item(208779), ElleFen.ValueConvert.LongToText(CariID), ElleFen.TextTable.Item(2067)))
        dsYeni = ElleFen.DataSets.CreateNew()
        dsYeni = ElleFen.DataSets.Query(ElleFen.TextJoin.Concat3(ElleFen.TextTable.Item(209017), ElleFen.ValueConvert.LongToText(YeniCariID), ElleFen.TextTable.Item(2067)))
        ' Adds to the balance of the record whose ID is read from one dsEski row field. The amount
        ' is the text of another field of a dsEski row, passed through Donustur. The table index
        ' and row index come from NumberTable, and the final flag is true when its table number is
        ' nonzero.
        ElleFen.CariOps.BakiyeEkle(ElleFen.GenelIslem.SqlCari, ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsEski), ElleFen.NumberTable.Item(66716))), ElleFen.NumberTable.Item(66720)), ElleFen.TextTable.Item(62166))), ElleFen.TextTable.Item(8725), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsEski), ElleFen.NumberTable.Item(66724))), ElleFen.NumberTable.Item(66728)), ElleFen.TextTable.Item(84227)))), ElleFen.NumberTable.Item(66732) <> 0)
        ' The Kasa counterpart of the line above, with both the ID and the amount read from dsYeni
        ' rows. Both lines depend on the queries having returned the rows at the indexes
        ' requested.
        ElleFen.KasaOps.BakiyeEkle(ElleFen.GenelIslem.SqlKasa, ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsYeni), ElleFen.NumberTable.Item(66736))), ElleFen.NumberTable.Item(66740)), ElleFen.TextTable.Item(61190))), ElleFen.TextTable.Item(26465), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsYeni), ElleFen.NumberTable.Item(66744))), ElleFen.NumberTable.Item(66748)), ElleFen.TextTable.Item(86163)))), ElleFen.NumberTable.Item(66752) <> 0)
        dsHareket = ElleFen.DataSets.CreateNew()
        ' Loads the movement selected on the form. The form value goes through ToLong and back to
        ' text, so the query always contains a whole-number ID.
        dsHareket = ElleFen.DataSets.Query(ElleFen.ValueConvert.AsString(ElleFen.TextJoin.Concat2(ElleFen.TextTable.Item(204542), ElleFen.ValueConvert.LongToText(ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.HareketKaydi(frm)))))))
        ElleFen.CariOps.BakiyeEkle(ElleFen.GenelIslem.SqlCari, ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.HareketKaydi(frm))), ElleFen.TextTable.Item(8725), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.NumberTable.Item(66756) <> 0)
        Dim sqlCari As Class_SQL_Cari = ElleFen.GenelIslem.SqlCari
        ' The record this movement line is written against is taken from a dsEski field. That
        ' field's name is the same text passed as cariAlan below.
        Dim cariKayitID As Long = ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsEski), ElleFen.NumberTable.Item(66760))), ElleFen.NumberTable.Item(66764)), ElleFen.TextTable.Item(62254)))
        Dim cariAlan As String = ElleFen.TextTable.Item(62254)
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        Dim cariTarih As String = ElleFen.ValueConvert.DateToText(ElleFen.DateFormat.DateOnly(tarih))
        Dim cariAyrac As String = ElleFen.TextTable.Item(1259)
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        ElleFen.CariOps.HareketYaz(sqlCari, cariKayitID, cariAlan, ElleFen.TextJoin.Concat3(cariTarih, cariAyrac, ElleFen.DateFormat.TimeOnly(tarih)), ElleFen.GenelIslem.KullaniciAdi, ElleFen.TextTable.Item(60175), ElleFen.ValueConvert.TextOf(ElleFen.FormValues.AciklamaDegeri(frm)), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsHareket), ElleFen.NumberTable.Item(66768))), ElleFen.NumberTable.Item(66772)), ElleFen.TextTable.Item(8725))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsHareket), ElleFen.NumberTable.Item(66776))), ElleFen.NumberTable.Item(66780)), ElleFen.TextTable.Item(8986))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsHareket), ElleFen.NumberTable.Item(66784))), ElleFen.NumberTable.Item(66788)), ElleFen.TextTable.Item(8743))))
        dsKasa = ElleFen.DataSets.CreateNew()
        dsKasa = ElleFen.DataSets.Query(ElleFen.ValueConvert.AsString(ElleFen.TextJoin.Concat2(ElleFen.TextJoin.Concat2(ElleFen.TextTable.Item(59482), ElleFen.ValueConvert.LongToText(ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.KasaKaydi(frm))))), ElleFen.TextTable.Item(2067))))
        ElleFen.KasaOps.BakiyeEkle(ElleFen.GenelIslem.SqlKasa, ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.KasaKaydi(frm))), ElleFen.TextTable.Item(26465), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.NumberTable.Item(66792) <> 0)
        Dim sqlKasa As Class_SQL_Kasa = ElleFen.GenelIslem.SqlKasa
        ' The Kasa movement line is written against an ID read from dsYeni, the target row. The
        ' Cari line above uses dsEski, the source row.
        Dim kasaKayitID As Long = ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsYeni), ElleFen.NumberTable.Item(66796))), ElleFen.NumberTable.Item(66800)), ElleFen.TextTable.Item(61268)))
        Dim kasaAlan As String = ElleFen.TextTable.Item(61268)
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        Dim kasaTarih As String = ElleFen.ValueConvert.DateToText(ElleFen.DateFormat.DateOnly(tarih))
        Dim kasaAyrac As String = ElleFen.TextTable.Item(1259)
        ' Unlike the Cari stamp, the time part of the Kasa stamp comes from SaatDegeri. If
        ' TarihDegeri and SaatDegeri hold different times, the two movement lines get different
        ' times on the same date.
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.SaatDegeri(frm))
        ElleFen.KasaOps.HareketYaz(sqlKasa, kasaKayitID, kasaAlan, ElleFen.TextJoin.Concat3(kasaTarih, kasaAyrac, ElleFen.DateFormat.TimeOnly(tarih)), ElleFen.GenelIslem.KullaniciAdi, ElleFen.TextTable.Item(60175), ElleFen.ValueConvert.TextOf(ElleFen.FormValues.AciklamaDegeri(frm)), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsKasa), ElleFen.NumberTable.Item(66804))), ElleFen.NumberTable.Item(66808)), ElleFen.TextTable.Item(26465))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsKasa), ElleFen.NumberTable.Item(66812))), ElleFen.NumberTable.Item(66816)), ElleFen.TextTable.Item(52214))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsKasa), ElleFen.NumberTable.Item(66820))), ElleFen.NumberTable.Item(66824)), ElleFen.TextTable.Item(52233))))
        ' Clears only this local reference. The shared form instance and its values are left as
        ' they are.
        frm = ElleFen.EmptyValues.NoForm
    End Sub

    ''' <summary>
    ''' Reverses a transfer made by HareketKayitlariniAktar for the same pair of IDs. It needs the
    ''' same form values that were present when the transfer ran, because amounts and record IDs are
    ''' read from the form again.
    ''' </summary>
    Friend Sub HareketKayitlariniGeriAl(ByVal CariID As Long, ByVal YeniCariID As Long)
        Dim frm As CARI_HAREKET_EKLE = ElleFen.FormAccess.Instance.CariHareketEkle
        ' Looks up the operation ID the same way as the transfer does, so the undo entry is logged
        ' against that same shared IslemKayitID.
        ElleFen.GenelIslem.IslemKayitID = ElleFen.GenelIslem.KayitIDBul(CariID, ElleFen.TextTable.Item(62254), ElleFen.TextTable.Item(165602))
        Dim islemBaslik As String = ElleFen.TextTable.Item(209151)
        Dim islemModul As String = ElleFen.TextTable.Item(208281)
        Dim bilgiID As Integer = ElleFen.NumberTable.Item(66828)
        Dim islemTuru As Integer = ElleFen.NumberTable.Item(66832)
        Dim kayitID As Long = ElleFen.GenelIslem.IslemKayitID
        Dim dsEski, dsYeni, dsHareket, dsKasa As DataSet
        Dim tarih As Date = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        Dim tarihMetni As String = ElleFen.ValueConvert.ToText(ElleFen.DateFormat.ShortDate(tarih))
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        ElleFen.GenelIslem.IslemBilgisiKaydet(islemBaslik, islemModul, bilgiID, islemTuru, kayitID, tarihMetni, ElleFen.ValueConvert.ToText(ElleFen.DateFormat.ShortTime(tarih)))
        dsEski = ElleFen.DataSets.CreateNew()
        dsEski = ElleFen.DataSets.Query(ElleFen.TextJoin.Concat3(ElleFen.TextTable.Item(208779), ElleFen.ValueConvert.LongToText(CariID), ElleFen.TextTable.Item(2067)))
        dsYeni = ElleFen.DataSets.CreateNew()
        dsYeni = ElleFen.DataSets.Query(ElleFen.TextJoin.Concat3(ElleFen.TextTable.Item(209017), ElleFen.ValueConvert.LongToText(YeniCariID), ElleFen.TextTable.Item(2067)))
        ElleFen.CariOps.BakiyeDus(ElleFen.GenelIslem.SqlCari, ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsEski), ElleFen.NumberTable.Item(66836))), ElleFen.NumberTable.Item(66840)), ElleFen.TextTable.Item(62166))), ElleFen.TextTable.Item(8725), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsEski), ElleFen.NumberTable.Item(66844))), ElleFen.NumberTable.Item(66848)), ElleFen.TextTable.Item(62207)))), ElleFen.NumberTable.Item(66852) <> 0)
        ElleFen.KasaOps.BakiyeDus(ElleFen.GenelIslem.SqlKasa, ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsYeni), ElleFen.NumberTable.Item(66856))), ElleFen.NumberTable.Item(66860)), ElleFen.TextTable.Item(61190))), ElleFen.TextTable.Item(26465), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsYeni), ElleFen.NumberTable.Item(66864))), ElleFen.NumberTable.Item(66868)), ElleFen.TextTable.Item(61231)))), ElleFen.NumberTable.Item(66872) <> 0)
        dsHareket = ElleFen.DataSets.CreateNew()
        dsHareket = ElleFen.DataSets.Query(ElleFen.ValueConvert.AsString(ElleFen.TextJoin.Concat2(ElleFen.TextTable.Item(204542), ElleFen.ValueConvert.LongToText(ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.HareketKaydi(frm)))))))
        ElleFen.CariOps.BakiyeDus(ElleFen.GenelIslem.SqlCari, ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.HareketKaydi(frm))), ElleFen.TextTable.Item(8725), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.NumberTable.Item(66876) <> 0)
        Dim sqlCari As Class_SQL_Cari = ElleFen.GenelIslem.SqlCari
        Dim cariKayitID As Long = ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsEski), ElleFen.NumberTable.Item(66880))), ElleFen.NumberTable.Item(66884)), ElleFen.TextTable.Item(62254)))
        Dim cariAlan As String = ElleFen.TextTable.Item(62254)
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        Dim cariTarih As String = ElleFen.ValueConvert.DateToText(ElleFen.DateFormat.DateOnly(tarih))
        Dim cariAyrac As String = ElleFen.TextTable.Item(1259)
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        ElleFen.CariOps.HareketYazIptal(sqlCari, cariKayitID, cariAlan, ElleFen.TextJoin.Concat3(cariTarih, cariAyrac, ElleFen.DateFormat.TimeOnly(tarih)), ElleFen.GenelIslem.KullaniciAdi, ElleFen.TextTable.Item(59597), ElleFen.ValueConvert.TextOf(ElleFen.FormValues.AciklamaDegeri(frm)), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsHareket), ElleFen.NumberTable.Item(66888))), ElleFen.NumberTable.Item(66892)), ElleFen.TextTable.Item(8725))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsHareket), ElleFen.NumberTable.Item(66896))), ElleFen.NumberTable.Item(66900)), ElleFen.TextTable.Item(8986))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsHareket), ElleFen.NumberTable.Item(66904))), ElleFen.NumberTable.Item(66908)), ElleFen.TextTable.Item(8743))))
        dsKasa = ElleFen.DataSets.CreateNew()
        dsKasa = ElleFen.DataSets.Query(ElleFen.ValueConvert.AsString(ElleFen.TextJoin.Concat2(ElleFen.TextJoin.Concat2(ElleFen.TextTable.Item(204157), ElleFen.ValueConvert.LongToText(ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.KasaKaydi(frm))))), ElleFen.TextTable.Item(2067))))
        ElleFen.KasaOps.BakiyeDus(ElleFen.GenelIslem.SqlKasa, ElleFen.ValueConvert.ToLong(ElleFen.ValueConvert.ValueOf(ElleFen.FormValues.KasaKaydi(frm))), ElleFen.TextTable.Item(26465), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.NumberTable.Item(66912) <> 0)
        Dim sqlKasa As Class_SQL_Kasa = ElleFen.GenelIslem.SqlKasa
        Dim kasaKayitID As Long = ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsYeni), ElleFen.NumberTable.Item(66916))), ElleFen.NumberTable.Item(66920)), ElleFen.TextTable.Item(61268)))
        Dim kasaAlan As String = ElleFen.TextTable.Item(61268)
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.TarihDegeri(frm))
        Dim kasaTarih As String = ElleFen.ValueConvert.DateToText(ElleFen.DateFormat.DateOnly(tarih))
        Dim kasaAyrac As String = ElleFen.TextTable.Item(1259)
        ' As in the transfer, the time part of the Kasa stamp comes from SaatDegeri, while the
        ' Cari stamp takes its time from TarihDegeri.
        tarih = ElleFen.ValueConvert.ToDate(ElleFen.FormValues.SaatDegeri(frm))
        ElleFen.KasaOps.HareketYazIptal(sqlKasa, kasaKayitID, kasaAlan, ElleFen.TextJoin.Concat3(kasaTarih, kasaAyrac, ElleFen.DateFormat.TimeOnly(tarih)), ElleFen.GenelIslem.KullaniciAdi, ElleFen.TextTable.Item(59597), ElleFen.ValueConvert.TextOf(ElleFen.FormValues.AciklamaDegeri(frm)), ElleFen.HelperCalls.Donustur(nextVersion, ElleFen.ValueConvert.TextOf(ElleFen.FormValues.TutarDegeri(frm))), ElleFen.ValueConvert.ToLong(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsKasa), ElleFen.NumberTable.Item(66924))), ElleFen.NumberTable.Item(66928)), ElleFen.TextTable.Item(26465))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsKasa), ElleFen.NumberTable.Item(66932))), ElleFen.NumberTable.Item(66936)), ElleFen.TextTable.Item(52214))), ElleFen.ValueConvert.AsString(ElleFen.DataAccess.RowField(ElleFen.DataAccess.RowAt(ElleFen.DataAccess.RowsOf(ElleFen.DataAccess.TableAt(ElleFen.DataAccess.TablesOf(dsKasa), ElleFen.NumberTable.Item(66940))), ElleFen.NumberTable.Item(66944)), ElleFen.TextTable.Item(52233))))
        ' Drops only the local reference, leaving the shared form untouched for its other users.
        frm = ElleFen.EmptyValues.NoForm
    End Sub

End Class
End Namespace
