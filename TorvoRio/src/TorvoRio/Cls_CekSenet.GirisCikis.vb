Namespace TorvoRio
Partial Public Class Cls_CekSenet

    Private nextVersion As New Class1

    Friend Sub KaydetGiris()
        Dim frm As CEK_SENET_EKLE = ElleFen.FormAccess.CekSenetEkle
        Dim islemAdi As String = ElleFen.TextResources.GetText(212582)
        Dim formAdi As String = ElleFen.TextResources.GetText(212403)
        Dim islemId As Integer = ElleFen.NumberResources.GetNumber(69052)
        Dim logTuru As Integer = ElleFen.NumberResources.GetNumber(69056)
        Dim kayitId As Long = ElleFen.NumberResources.GetNumber(69060)
        Dim ds As DataSet
        Dim sonId As Long
        Dim tarih As Date = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim tarihMetni As String = ElleFen.ValueConversion.ToText(ElleFen.DateText.DatePart(tarih))
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        ElleFen.AppState.WriteLog(islemAdi, formAdi, CType(islemId, Class_KayitGoster.ISLEM_BILGI_ID), CType(logTuru, ElleFen.SelectionLoader.ViewSerializer), kayitId, tarihMetni, ElleFen.ValueConversion.ToText(ElleFen.DateText.TimePart(tarih)))
        ds = ElleFen.TableOps.NewDataSet()
        ds = ElleFen.TableOps.Query(ElleFen.ValueConversion.ObjectToText(ElleFen.TextOps.Join(ElleFen.TextOps.Join(ElleFen.TextResources.GetText(212422), ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Cari(frm))), ElleFen.TextResources.GetText(2067))))
        Dim cekSenetSql As Class_SQL_CekSenet = ElleFen.AppState.CekSenetSql
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim tarihText As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim ayirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        Dim tarihSaat As String = ElleFen.TextOps.Join3(tarihText, ayirac, ElleFen.DateText.TimeString(tarih))
        Dim kullanici As String = ElleFen.AppState.UserName
        Dim evrakNo As String = ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.EvrakNo(frm))
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.VadeTarihi(frm))
        Dim vadeText As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim vadeAyirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        ElleFen.CekSenetCommands.InsertRecord(cekSenetSql, tarihSaat, kullanici, evrakNo, ElleFen.TextOps.Join3(vadeText, vadeAyirac, ElleFen.DateText.TimeString(tarih)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.Aciklama(frm)), ElleFen.TextResources.GetText(59797), ElleFen.TextResources.GetText(60250), ElleFen.ValueConversion.ToDecimal(ElleFen.ControlOps.GetEditValue(ElleFen.CekSenetFields.Tutar(frm))), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.DovizTuru(frm)), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))), ElleFen.ValueConversion.CleanText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69064))), ElleFen.NumberResources.GetNumber(69068)), ElleFen.TextResources.GetText(8725))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69072))), ElleFen.NumberResources.GetNumber(69076)), ElleFen.TextResources.GetText(8986))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69080))), ElleFen.NumberResources.GetNumber(69084)), ElleFen.TextResources.GetText(8743))))
        sonId = ElleFen.CekSenetCommands.LastId(ElleFen.AppState.CekSenetSql)
        ElleFen.CekSenetCommands.InsertDetail(ElleFen.AppState.CekSenetSql, sonId, ElleFen.NumberResources.GetNumber(69088), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Banka(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Banka(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.Sube(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.HesapNo(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.SeriNo(frm)), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Kesideci(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Kesideci(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.KesideciAdres(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.KesideciTelefon(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.KesideciVergiNo(frm)), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Ciranta(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Ciranta(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.CirantaAdres(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.CirantaTelefon(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.CirantaVergiNo(frm)))
        Dim hareketSql As Class_SQL_CekSenet = ElleFen.AppState.CekSenetSql
        Dim hareketId As Long = sonId
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim hareketTarih As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim hareketAyirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        ElleFen.CekSenetCommands.InsertMovement(hareketSql, hareketId, ElleFen.TextOps.Join3(hareketTarih, hareketAyirac, ElleFen.DateText.TimeString(tarih)), ElleFen.ValueConversion.ToText(ElleFen.NumberResources.GetNumber(69092)), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Cari(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Cari(frm)), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))))
        ElleFen.CariCommands.ApplyGiris(ElleFen.AppState.CariSql, ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Cari(frm))), ElleFen.TextResources.GetText(8725), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))), ElleFen.NumberResources.GetNumber(69096) <> 0)
        Dim cariSql As Class_SQL_Cari = ElleFen.AppState.CariSql
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim cariTarih As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim cariAyirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        ElleFen.CariCommands.InsertGiris(cariSql, ElleFen.TextOps.Join3(cariTarih, cariAyirac, ElleFen.DateText.TimeString(tarih)), ElleFen.AppState.UserName, ElleFen.TextResources.GetText(60250), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.Aciklama(frm)), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))), ElleFen.ValueConversion.CleanText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69100))), ElleFen.NumberResources.GetNumber(69104)), ElleFen.TextResources.GetText(8725))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69108))), ElleFen.NumberResources.GetNumber(69112)), ElleFen.TextResources.GetText(8986))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69116))), ElleFen.NumberResources.GetNumber(69120)), ElleFen.TextResources.GetText(8743))))
        frm = ElleFen.FormAccess.NoForm
    End Sub

    Friend Sub KaydetCikis()
        Dim frm As CEK_SENET_EKLE = ElleFen.FormAccess.CekSenetEkle
        Dim islemAdi As String = ElleFen.TextResources.GetText(212629)
        Dim formAdi As String = ElleFen.TextResources.GetText(212403)
        Dim islemId As Integer = ElleFen.NumberResources.GetNumber(69124)
        Dim logTuru As Integer = ElleFen.NumberResources.GetNumber(69128)
        Dim kayitId As Long = ElleFen.NumberResources.GetNumber(69132)
        Dim ds As DataSet
        Dim sonId As Long
        Dim tarih As Date = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim tarihMetni As String = ElleFen.ValueConversion.ToText(ElleFen.DateText.DatePart(tarih))
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        ElleFen.AppState.WriteLog(islemAdi, formAdi, CType(islemId, Class_KayitGoster.ISLEM_BILGI_ID), CType(logTuru, ElleFen.SelectionLoader.ViewSerializer), kayitId, tarihMetni, ElleFen.ValueConversion.ToText(ElleFen.DateText.TimePart(tarih)))
        ds = ElleFen.TableOps.NewDataSet()
        ds = ElleFen.TableOps.Query(ElleFen.ValueConversion.ObjectToText(ElleFen.TextOps.Join(ElleFen.TextOps.Join(ElleFen.TextResources.GetText(8766), ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Cari(frm))), ElleFen.TextResources.GetText(2067))))
        Dim cekSenetSql As Class_SQL_CekSenet = ElleFen.AppState.CekSenetSql
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim tarihText As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim ayirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        Dim tarihSaat As String = ElleFen.TextOps.Join3(tarihText, ayirac, ElleFen.DateText.TimeString(tarih))
        Dim kullanici As String = ElleFen.AppState.UserName
        Dim evrakNo As String = ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.EvrakNo(frm))
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.VadeTarihi(frm))
        Dim vadeText As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim vadeAyirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        ElleFen.CekSenetCommands.InsertRecord(cekSenetSql, tarihSaat, kullanici, evrakNo, ElleFen.TextOps.Join3(vadeText, vadeAyirac, ElleFen.DateText.TimeString(tarih)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.Aciklama(frm)), ElleFen.TextResources.GetText(59797), ElleFen.TextResources.GetText(60148), ElleFen.ValueConversion.ToDecimal(ElleFen.ControlOps.GetEditValue(ElleFen.CekSenetFields.Tutar(frm))), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.DovizTuru(frm)), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))), ElleFen.ValueConversion.CleanText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69136))), ElleFen.NumberResources.GetNumber(69140)), ElleFen.TextResources.GetText(8725))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69144))), ElleFen.NumberResources.GetNumber(69148)), ElleFen.TextResources.GetText(8986))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69152))), ElleFen.NumberResources.GetNumber(69156)), ElleFen.TextResources.GetText(8743))))
        sonId = ElleFen.CekSenetCommands.LastId(ElleFen.AppState.CekSenetSql)
        ElleFen.CekSenetCommands.InsertDetail(ElleFen.AppState.CekSenetSql, sonId, ElleFen.NumberResources.GetNumber(69160), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Banka(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Banka(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.Sube(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.HesapNo(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.SeriNo(frm)), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Kesideci(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Kesideci(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.KesideciAdres(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.KesideciTelefon(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.KesideciVergiNo(frm)), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Ciranta(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Ciranta(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.CirantaAdres(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.CirantaTelefon(frm)), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.CirantaVergiNo(frm)))
        Dim hareketSql As Class_SQL_CekSenet = ElleFen.AppState.CekSenetSql
        Dim hareketId As Long = sonId
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim hareketTarih As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim hareketAyirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        ElleFen.CekSenetCommands.InsertMovement(hareketSql, hareketId, ElleFen.TextOps.Join3(hareketTarih, hareketAyirac, ElleFen.DateText.TimeString(tarih)), ElleFen.ValueConversion.ToText(ElleFen.NumberResources.GetNumber(69164)), ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Cari(frm))), ElleFen.ControlOps.GetSelectedValue(ElleFen.CekSenetFields.Cari(frm)), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))))
        ElleFen.CariCommands.ApplyCikis(ElleFen.AppState.CariSql, ElleFen.ValueConversion.CleanText(ElleFen.ControlOps.GetText(ElleFen.CekSenetFields.Cari(frm))), ElleFen.TextResources.GetText(8725), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))), ElleFen.NumberResources.GetNumber(69168) <> 0)
        Dim cariSql As Class_SQL_Cari = ElleFen.AppState.CariSql
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemTarihi(frm))
        Dim cariTarih As String = ElleFen.TextOps.Normalize(ElleFen.DateText.DateString(tarih))
        Dim cariAyirac As String = ElleFen.TextResources.GetText(1259)
        tarih = ElleFen.ValueConversion.ToDate(ElleFen.CekSenetFields.IslemSaati(frm))
        ElleFen.CariCommands.InsertCikis(cariSql, ElleFen.TextOps.Join3(cariTarih, cariAyirac, ElleFen.DateText.TimeString(tarih)), ElleFen.AppState.UserName, ElleFen.TextResources.GetText(60148), ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.Aciklama(frm)), ElleFen.CurrencyOps.GetRate(nextVersion, ElleFen.ControlOps.GetValueText(ElleFen.CekSenetFields.ParaBirimi(frm))), ElleFen.ValueConversion.CleanText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69172))), ElleFen.NumberResources.GetNumber(69176)), ElleFen.TextResources.GetText(8725))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69180))), ElleFen.NumberResources.GetNumber(69184)), ElleFen.TextResources.GetText(8986))), ElleFen.ValueConversion.ObjectToText(ElleFen.TableOps.GetField(ElleFen.TableOps.GetRow(ElleFen.TableOps.GetRows(ElleFen.TableOps.GetTable(ElleFen.TableOps.GetTables(ds), ElleFen.NumberResources.GetNumber(69188))), ElleFen.NumberResources.GetNumber(69192)), ElleFen.TextResources.GetText(8743))))
        frm = ElleFen.FormAccess.NoForm
    End Sub

End Class
End Namespace
