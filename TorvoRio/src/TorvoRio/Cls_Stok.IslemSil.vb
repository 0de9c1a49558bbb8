' Deletes one stock movement chosen by STOK_HAREKET_ID, using one of four near-identical branches
' for entry, exit, count shortage and count surplus movements; every database read, deletion, log
' entry and user message goes through the cls helper. Each branch writes a delete log, counts
' matching rows in the entry or exit table, recounts the delivery-point rows, and reads the
' movement's own fields before anything is removed. It then deletes either the whole invoice
' chain, the single movement, or nothing (with a warning), and finishes with sequence, document
' and balance updates and an Updated message. The class fields FaturaKaynak_ID and _Sender are
' written here and read within the same call, so they must not be reordered.
Imports FirebirdSql.Data.FirebirdClient


Namespace TorvoRio
Partial Public Class Cls_Stok

    ''' <summary>
    ''' Helper instance behind every call in STOK_ISLEM_SIL; it must be assigned before the method
    ''' runs, because the first statement already dereferences it and would throw a
    ''' NullReferenceException on Nothing.
    ''' </summary>
    Private cls As Class1

    ''' <summary>
    ''' ISLEM selects the branch; a value matching none of the four cases falls through the Select
    ''' and does nothing, without logging or deleting.
    ''' </summary>
    Public Sub STOK_ISLEM_SIL(STOK_HAREKET_ID As Int64, ByVal ISLEM As ISLEM_TIPI)



        ' Sets the shared FaturaKaynak_ID before branching, because each branch later filters the
        ' delivery-point rows on it.
        FaturaKaynak_ID = cls.SIFIRLA(STOK_HAREKET_ID, PAGE_NAME.Fis, EVENT_NAME.Delete)

        ' The four branches differ only in the log target, entry versus exit tables, the
        ' consignment reason checked and the page passed to the balance update.
        Select Case ISLEM
            Case ISLEM_TIPI.STOK_HAREKETGIRIS
                ' The log is written before any check, so it is recorded even when the movement is
                ' later refused by the Case Is > 1 arm.
                cls.DATABASE_LOG_KAYIT(GELEN_PAGE_NAME.Fis, EVENT_NAME.Delete, HEDEF_PAGE_NAME.StokHareketGiris, EVENT_NAME.Update,
                                       ISLEM_KAYNAK_BILGI_ID.GiristenSiliniyor, ISLEM_HEDEF_BILGI_ID.Silme,
                                       TAKIP_BILGISI,
                                       True, FirmaNo)
                Dim GirisDs As New DataSet
                GirisDs = cls.STOK_HAREKET_GIRIS_SELECT()
                ' Counts rows in the entry table whose STOK_HAREKET_ID equals the argument, e.g.
                ' the filter text "STOK_HAREKET_ID=42"; the result (0, 1 or more) decides the
                ' untracked fallback further down.
                Dim GirisSecli As Int64 = GirisDs.Tables(0).Select("STOK_HAREKET_ID=" & STOK_HAREKET_ID).Length
                ' Nothing for Integer and Decimal is 0, so both stay 0 unless the movement is
                ' linked to an invoice line.
                Dim SubeMiktar As Integer = Nothing
                Dim SubeBakiye As Decimal = Nothing
                Dim Filter As New DataSet
                Filter = cls.GRUP_SECILI_FILTRE(PAGE_NAME.Fis, STOK_HAREKET_ID)
                ' Overwrites the shared _Sender field with the delivery-point data built from the
                ' grouping filter for this movement.
                _Sender = cls.ROOT(Filter, "TESLIM_YERI_FILTRE", Nothing, FirmaNo)
                ' Counts only rows not marked deleted and belonging to the FaturaKaynak_ID set at
                ' the top; this count is handed to XLYG_ADT.
                Dim TeslimYeriSayisi As Int64 = _Sender.Tables(0).Select("SILINMIS=FALSE AND FATURA_KAYNAK_ID=" & FaturaKaynak_ID).Length
                cls.XLYG_ADT(_Namespace, TeslimYeriSayisi, cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID), cls.SPLIT(STOK_HAREKETI_GIRIS_FILTRE), FORM_SENDER, SubActive)
                ' Both XLYG_ADT and RootEqualized run before any deletion and before the movement
                ' row is read below.
                cls.RootEqualized(_Namespace, STOK_HAREKET_ID, PAGE_NAME.Fis)
                Dim HareketDs As New DataSet
                ' Reads the movement row itself; every field below is taken from Rows(0), so an
                ' empty result throws before anything is deleted, and a DBNull in any of these
                ' columns fails the conversion.
                HareketDs = cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "STOK_HAREKET_ID", STOK_HAREKET_ID, FirmaNo)
                Dim CariId As Int64 = HareketDs.Tables(0).Rows(0).Item("CARI_ID")
                Dim FaturaHareketId As Int64 = HareketDs.Tables(0).Rows(0).Item("FATURA_HAREKET_ID")
                Dim BelgeNo As String = HareketDs.Tables(0).Rows(0).Item("BELGE_NO")
                Dim KaynakGun As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_GUN")
                Dim KaynakAy As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_AY")
                Dim KaynakYil As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_YIL")
                Dim BelgeId As Int64 = HareketDs.Tables(0).Rows(0).Item("BELGE_ID")

                ' Keeps its default 0 unless the invoice block below assigns it; the Case
                ' FaturaKayitSayisi = 1 arm depends on this.
                Dim FaturaKayitSayisi As Int64

                '#Eğer Fatura Kaynağından siliniyorsa


                If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then
                    ' For Int64, Nothing is 0, so the condition above is simply FaturaHareketId
                    ' being non-zero, meaning the movement came from an invoice line.
                    Dim SubeToplamDs As DataSet = cls.FATURA_HAREKET_SUBE_TOPLAM_SELECT(FaturaHareketId, Nothing, Nothing, FirmaNo)
                    ' Number of invoice-entry rows carrying this invoice line id; exactly 1 sends
                    ' the tracked path to the invoice-chain deletion.
                    FaturaKayitSayisi = cls.FATURA_GIRIS().Tables(0).Select("FATURA_HAREKET_ID=" & FaturaHareketId).Length
                    SubeMiktar = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                    ' SubeBakiye is the value later passed to the balance update; it is 0 when
                    ' there is no invoice line.
                    SubeBakiye = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                End If

                If Not cls.TAKIP_EDILDIMI Then ' Eger olusturulan belge izlenmiyorsa ilk kayıt bu olacaktır.

                    ' Same non-zero test as above: invoice-linked movements are removed together
                    ' with their invoice line.
                    If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then   '#Eğer Fatura Kaynağından siliniyorsa
                        Dim FaturaGirisDt As DataSet = cls.FATURA_GIRIS()
                        FaturaKayitSayisi = FaturaGirisDt.Tables(0).Select("FATURA_HAREKET_ID=" & FaturaHareketId).Length
                        ' ROOT returns every stock movement tied to the invoice line, and all of
                        ' them are deleted; the invoice line and its parameters are removed only
                        ' afterwards.
                        cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                        cls.FATURA_HAREKET_SIL(FaturaHareketId)
                        cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)
                    Else
                        ' A movement with no invoice line is deleted on its own; the second
                        ' argument is False here, as on every invoice- or account-linked path.
                        cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)
                    End If

                Else

                    ' Select Case True takes the first arm whose condition holds: with
                    ' FaturaKayitSayisi = 1 and CariId = 5 the invoice-chain arm runs and the
                    ' CariId arm is skipped.
                    Select Case True

                        Case FaturaKayitSayisi = 1 'Eğer Faturanın Girişi Silinecekse ve Silinen Faturanın Stok Girişi Belgeye Bağlı ise
                            cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                            cls.FATURA_HAREKET_SIL(FaturaHareketId)
                            cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)

                        ' Reached only when the invoice count is not 1; an account-linked movement
                        ' is deleted alone, with False as the second argument.
                        Case CariId <> 0           'Eğer Belgeye Bağlıysa
                            cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)

                        Case Else

                            ' Fallback for movements with neither a single invoice row nor an
                            ' account: the entry-table match count decides.
                            Select Case GirisSecli

                                Case 1 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    ' Counts 1 and 0 both delete the movement with True as the
                                    ' second argument; only these standalone paths pass True.
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)


                                ' More than one matching entry row shows the message and leaves
                                ' the method, so none of the sequence, document, XLYG_DELETE,
                                ' balance or message steps below run.
                                Case Is > 1

                                    MsgBox(Cls_Dil.HakEdisKayitUzerindenSilKayitlariSilinemez)
                                    Exit Sub


                                Case 0 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)

                            End Select

                    End Select

                End If

                ' Consignment numbering is adjusted only when the movement's BelgeId equals the
                ' configured exit consignment reason, using LogicControl.AZALT with the captured
                ' BelgeNo.
                If BelgeId = PARAMETRELER.KONSINYE_CIKIS_KAYIT_NEDENI Then
                    cls.StokHareketKonsinyeHakedisBelgeSira(PERIOD.FIRMA, "KONSINYE_HAKEDIS_BELGE_NO", LogicControl.AZALT, BelgeNo)
                End If

                ' Runs on every path that reaches here, including when FaturaHareketId is 0.
                cls.SATICI_SIRA_NO_ARTIR(FaturaHareketId, cls.TABLO_ADI.CRM_FATURA_HAREKETI_GIRIS, SiraKontrolNesneTipi.FATURA_SIL, BelgeNo)
                ' Uses the document number, day, month, year and BelgeId captured from HareketDs
                ' before the deletion ran.
                cls.BELGE_DATA_UPDATE(PERIOD.FIRMA, TABLE_NAME.STOK_HAREKETI_GIRIS, STOK_HAREKET_ID, BelgeNo, KaynakGun, KaynakAy, KaynakYil, BelgeId, FateControl.LASTCODE)
                ' Same CHILD selection that was passed to XLYG_ADT before the deletion.
                cls.XLYG_DELETE(_Namespace, _
                                      cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID),
                                       FORM_SENDER, SubActive)
                ' HareketDs is the snapshot read before deletion; SubeBakiye is 0 unless an
                ' invoice line was found.
                cls.REMOTE_KAYNAK_AKTARIMI_BAKIYE_GUNCELLE(PAGE_NAME.StokHareketGiris, PERIOD.FIRMA, HareketDs, SubeBakiye)
                ' Reached only when the method did not exit early on the duplicate-row arm.
                cls.Message(FORM_SENDER, OtomasyonMessage.Updated, False)

            ' Exit movements follow the same steps as entries, but with the exit table,
            ' FATURA_CIKIS and the exit invoice table.
            Case ISLEM_TIPI.STOK_HAREKETCIKIS

                cls.DATABASE_LOG_KAYIT(GELEN_PAGE_NAME.Fis, EVENT_NAME.Delete, HEDEF_PAGE_NAME.StokHareketCikis, EVENT_NAME.Update,
                                      ISLEM_KAYNAK_BILGI_ID.CikistanSilniniyor, ISLEM_HEDEF_BILGI_ID.Silme,
                                      TAKIP_BILGISI,
                                      True, FirmaNo)

                Dim CikisDs As New DataSet
                CikisDs = cls.STOK_HAREKET_CIKIS_SELECT()
                ' Counts matching rows in the exit table; the count drives the fallback Select
                ' further down.
                Dim CikisSecli As Int64 = CikisDs.Tables(0).Select("STOK_HAREKET_ID=" & STOK_HAREKET_ID).Length
                Dim SubeMiktar As Integer = Nothing
                Dim SubeBakiye As Decimal = Nothing
                Dim Filter As New DataSet
                Filter = cls.GRUP_SECILI_FILTRE(PAGE_NAME.Fis, STOK_HAREKET_ID)
                _Sender = cls.ROOT(Filter, "TESLIM_YERI_FILTRE", Nothing, FirmaNo)
                Dim TeslimYeriSayisi As Int64 = _Sender.Tables(0).Select("SILINMIS=FALSE AND FATURA_KAYNAK_ID=" & FaturaKaynak_ID).Length
                cls.XLYG_ADT(_Namespace, TeslimYeriSayisi, cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID), cls.SPLIT(STOK_HAREKETI_CIKIS_FILTRE), FORM_SENDER, SubActive)
                cls.RootEqualized(_Namespace, STOK_HAREKET_ID, PAGE_NAME.Fis)
                Dim HareketDs As New DataSet
                HareketDs = cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "STOK_HAREKET_ID", STOK_HAREKET_ID, FirmaNo)
                Dim CariId As Int64 = HareketDs.Tables(0).Rows(0).Item("CARI_ID")
                Dim FaturaHareketId As Int64 = HareketDs.Tables(0).Rows(0).Item("FATURA_HAREKET_ID")
                Dim BelgeNo As String = HareketDs.Tables(0).Rows(0).Item("BELGE_NO")
                Dim KaynakGun As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_GUN")
                Dim KaynakAy As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_AY")
                Dim KaynakYil As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_YIL")
                Dim BelgeId As Int64 = HareketDs.Tables(0).Rows(0).Item("BELGE_ID")

                Dim FaturaKayitSayisi As Int64

                If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then
                    Dim SubeToplamDs As DataSet = cls.FATURA_HAREKET_SUBE_TOPLAM_SELECT(FaturaHareketId, Nothing, Nothing, FirmaNo)
                    ' Invoice count for this branch comes from the exit invoice rows.
                    FaturaKayitSayisi = cls.FATURA_CIKIS().Tables(0).Select("FATURA_HAREKET_ID=" & FaturaHareketId).Length
                    SubeMiktar = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                    SubeBakiye = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                End If

                ' Untracked movements skip the count-based checks and are deleted directly, with
                ' or without their invoice chain.
                If Not cls.TAKIP_EDILDIMI Then ' Eger olusturulan belge izlenmiyorsa ilk kayıt bu olacaktır.

                    If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then
                        ' #Eğer Fatura Kaynağından siliniyorsa
                        Dim FATURA_CIKIS As DataSet = cls.FATURA_CIKIS()
                        Dim FaturaCikisLength As Int64 = FATURA_CIKIS.Tables(0).Select("FATURA_HAREKET_ID=" & FaturaHareketId).Length
                        ' Deletes all movements linked to the invoice line first, then the invoice
                        ' line and its parameters.
                        cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                        cls.FATURA_HAREKET_SIL(FaturaHareketId)
                        cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)
                    Else
                        cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)
                    End If


                Else

                    ' First matching arm wins: invoice count of 1, then a non-zero CariId, then
                    ' the exit-table count.
                    Select Case True

                        Case FaturaKayitSayisi = 1 'Eğer Faturanın Girişi Silinecekse ve Silinen Faturanın Stok Girişi Belgeye Bağlı ise
                            cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                            cls.FATURA_HAREKET_SIL(FaturaHareketId)
                            cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)

                        Case CariId <> 0           'Eğer Belgeye Bağlıysa
                            cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)

                        Case Else

                            Select Case CikisSecli

                                Case 1 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)


                                ' Several exit rows with this id block the deletion and skip every
                                ' step after the Select.
                                Case Is > 1

                                    MsgBox(Cls_Dil.HakEdisKayitUzerindenSilKayitlariSilinemez)
                                    Exit Sub


                                Case 0 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)

                            End Select

                    End Select

                End If

                ' This branch compares BelgeId with the entry consignment reason before adjusting
                ' the consignment sequence.
                If BelgeId = PARAMETRELER.KONSINYE_GIRIS_KAYIT_NEDENI Then
                    cls.StokHareketKonsinyeHakedisBelgeSira(PERIOD.FIRMA, "KONSINYE_HAKEDIS_BELGE_NO", LogicControl.AZALT, BelgeNo)
                End If

                ' Sequence call targets the exit invoice table, and runs even without an invoice
                ' line.
                cls.SATICI_SIRA_NO_ARTIR(FaturaHareketId, cls.TABLO_ADI.CRM_FATURA_HAREKETI_CIKIS, SiraKontrolNesneTipi.FATURA_SIL, BelgeNo)
                cls.BELGE_DATA_UPDATE(PERIOD.FIRMA, TABLE_NAME.STOK_HAREKETI_CIKIS, STOK_HAREKET_ID, BelgeNo, KaynakGun, KaynakAy, KaynakYil, BelgeId, FateControl.LASTCODE)
                cls.XLYG_DELETE(_Namespace, cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID), FORM_SENDER, SubActive)
                ' Balance update is tagged with the exit page and uses the pre-deletion HareketDs.
                cls.REMOTE_KAYNAK_AKTARIMI_BAKIYE_GUNCELLE(PAGE_NAME.StokHareketCikis, PERIOD.FIRMA, HareketDs, SubeBakiye)
                cls.Message(FORM_SENDER, OtomasyonMessage.Updated, False)

            ' Count shortages use the exit tables and filters, like the exit branch, but log and
            ' update under their own page.
            Case ISLEM_TIPI.STOK_SAYIMEKSIGI

                cls.DATABASE_LOG_KAYIT(GELEN_PAGE_NAME.Fis, EVENT_NAME.Delete, HEDEF_PAGE_NAME.StokSayimEksigi, EVENT_NAME.Update,
                                       ISLEM_KAYNAK_BILGI_ID.StokSayimEksigindenSilniniyor, ISLEM_HEDEF_BILGI_ID.Silme,
                                       TAKIP_BILGISI,
                                       True, FirmaNo)
                Dim CikisDs As New DataSet
                CikisDs = cls.STOK_HAREKET_CIKIS_SELECT()
                ' The exit-table count here also drives the fallback arms below.
                Dim CikisSecli As Int64 = CikisDs.Tables(0).Select("STOK_HAREKET_ID=" & STOK_HAREKET_ID).Length
                Dim SubeMiktar As Integer = Nothing
                Dim SubeBakiye As Decimal = Nothing
                Dim Filter As New DataSet
                Filter = cls.GRUP_SECILI_FILTRE(PAGE_NAME.Fis, STOK_HAREKET_ID)
                _Sender = cls.ROOT(Filter, "TESLIM_YERI_FILTRE", Nothing, FirmaNo)
                Dim TeslimYeriSayisi As Int64 = _Sender.Tables(0).Select("SILINMIS=FALSE AND FATURA_KAYNAK_ID=" & FaturaKaynak_ID).Length
                cls.XLYG_ADT(_Namespace, TeslimYeriSayisi, cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID), cls.SPLIT(STOK_HAREKETI_CIKIS_FILTRE), FORM_SENDER, SubActive)
                cls.RootEqualized(_Namespace, STOK_HAREKET_ID, PAGE_NAME.Fis)
                Dim HareketDs As New DataSet
                HareketDs = cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "STOK_HAREKET_ID", STOK_HAREKET_ID, FirmaNo)
                Dim CariId As Int64 = HareketDs.Tables(0).Rows(0).Item("CARI_ID")
                Dim FaturaHareketId As Int64 = HareketDs.Tables(0).Rows(0).Item("FATURA_HAREKET_ID")
                Dim BelgeNo As String = HareketDs.Tables(0).Rows(0).Item("BELGE_NO")
                Dim KaynakGun As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_GUN")
                Dim KaynakAy As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_AY")
                Dim KaynakYil As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_YIL")
                Dim BelgeId As Int64 = HareketDs.Tables(0).Rows(0).Item("BELGE_ID")

                Dim FaturaKayitSayisi As Int64

                ' Unlike the entry and exit branches, this block does not assign
                ' FaturaKayitSayisi; it only reads the branch totals.
                If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then
                    Dim SubeToplamDs As DataSet = cls.FATURA_HAREKET_SUBE_TOPLAM_SELECT(FaturaHareketId, Nothing, Nothing, FirmaNo)
                    SubeMiktar = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                    SubeBakiye = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                End If

                ' Untracked shortages are deleted directly, with their invoice chain when
                ' FaturaHareketId is non-zero.
                If Not cls.TAKIP_EDILDIMI Then ' Eger olusturulan belge izlenmiyorsa ilk kayıt bu olacaktır.

                    If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then
                        ' #Eğer Fatura Kaynağından siliniyorsa
                        Dim FATURA_CIKIS As DataSet = cls.FATURA_CIKIS()
                        Dim FaturaCikisLength As Int64 = FATURA_CIKIS.Tables(0).Select("FATURA_HAREKET_ID=" & FaturaHareketId).Length
                        ' Removes every movement tied to the invoice line before the invoice line
                        ' and its parameters.
                        cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                        cls.FATURA_HAREKET_SIL(FaturaHareketId)
                        cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)
                    Else
                        cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)
                    End If


                Else

                    Select Case True

                        ' FaturaKayitSayisi is still 0 in this branch, so this arm does not match;
                        ' control passes to the CariId test and then to the exit-table count.
                        Case FaturaKayitSayisi = 1 'Eğer Faturanın Girişi Silinecekse ve Silinen Faturanın Stok Girişi Belgeye Bağlı ise
                            cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                            cls.FATURA_HAREKET_SIL(FaturaHareketId)
                            cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)

                        Case CariId <> 0           'Eğer Belgeye Bağlıysa
                            cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)

                        Case Else

                            ' With no account, 0 or 1 matching exit rows delete the movement, and
                            ' more than one exits with the message.
                            Select Case CikisSecli

                                Case 1 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)


                                Case Is > 1

                                    MsgBox(Cls_Dil.HakEdisKayitUzerindenSilKayitlariSilinemez)
                                    Exit Sub


                                Case 0 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)

                            End Select
                    End Select

                End If

                ' Consignment sequence adjustment is tied to the exit consignment reason in this
                ' branch.
                If BelgeId = PARAMETRELER.KONSINYE_CIKIS_KAYIT_NEDENI Then
                    cls.StokHareketKonsinyeHakedisBelgeSira(PERIOD.FIRMA, "KONSINYE_HAKEDIS_BELGE_NO", LogicControl.AZALT, BelgeNo)
                End If

                cls.SATICI_SIRA_NO_ARTIR(FaturaHareketId, cls.TABLO_ADI.CRM_FATURA_HAREKETI_CIKIS, SiraKontrolNesneTipi.FATURA_SIL, BelgeNo)
                ' Document data is updated against the exit movement table with the values
                ' captured before deletion.
                cls.BELGE_DATA_UPDATE(PERIOD.FIRMA, TABLE_NAME.STOK_HAREKETI_CIKIS, STOK_HAREKET_ID, BelgeNo, KaynakGun, KaynakAy, KaynakYil, BelgeId, FateControl.LASTCODE)
                cls.XLYG_DELETE(_Namespace, cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID), FORM_SENDER, SubActive)
                ' Balance update is tagged with the count-shortage page.
                cls.REMOTE_KAYNAK_AKTARIMI_BAKIYE_GUNCELLE(PAGE_NAME.StokSayimEksigi, PERIOD.FIRMA, HareketDs, SubeBakiye)
                cls.Message(FORM_SENDER, OtomasyonMessage.Updated, False)

            ' Count surpluses use the entry tables and filters, like the entry branch, under their
            ' own log and page.
            Case ISLEM_TIPI.STOK_SAYIMFAZLASI

                cls.DATABASE_LOG_KAYIT(GELEN_PAGE_NAME.Fis, EVENT_NAME.Delete, HEDEF_PAGE_NAME.StokSayimFazlasi, EVENT_NAME.Update,
                                       ISLEM_KAYNAK_BILGI_ID.StokSayimFazlasindanSilniniyor, ISLEM_HEDEF_BILGI_ID.Silme,
                                       TAKIP_BILGISI,
                                       True, FirmaNo)
                Dim GirisDs As New DataSet
                GirisDs = cls.STOK_HAREKET_GIRIS_SELECT()
                ' The entry-table count here decides the fallback arms below.
                Dim GirisSecli As Int64 = GirisDs.Tables(0).Select("STOK_HAREKET_ID=" & STOK_HAREKET_ID).Length
                Dim SubeMiktar As Integer = Nothing
                Dim SubeBakiye As Decimal = Nothing
                Dim Filter As New DataSet
                Filter = cls.GRUP_SECILI_FILTRE(PAGE_NAME.Fis, STOK_HAREKET_ID)
                _Sender = cls.ROOT(Filter, "TESLIM_YERI_FILTRE", Nothing, FirmaNo)
                Dim TeslimYeriSayisi As Int64 = _Sender.Tables(0).Select("SILINMIS=FALSE AND FATURA_KAYNAK_ID=" & FaturaKaynak_ID).Length
                cls.XLYG_ADT(_Namespace, TeslimYeriSayisi, cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID), cls.SPLIT(STOK_HAREKETI_GIRIS_FILTRE), FORM_SENDER, SubActive)
                cls.RootEqualized(_Namespace, STOK_HAREKET_ID, PAGE_NAME.Fis)
                Dim HareketDs As New DataSet
                HareketDs = cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "STOK_HAREKET_ID", STOK_HAREKET_ID, FirmaNo)
                Dim CariId As Int64 = HareketDs.Tables(0).Rows(0).Item("CARI_ID")
                Dim FaturaHareketId As Int64 = HareketDs.Tables(0).Rows(0).Item("FATURA_HAREKET_ID")
                Dim BelgeNo As String = HareketDs.Tables(0).Rows(0).Item("BELGE_NO")
                Dim KaynakGun As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_GUN")
                Dim KaynakAy As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_AY")
                Dim KaynakYil As Integer = HareketDs.Tables(0).Rows(0).Item("KAYNAK_YIL")
                Dim BelgeId As Int64 = HareketDs.Tables(0).Rows(0).Item("BELGE_ID")

                Dim FaturaKayitSayisi As Int64

                ' As in the shortage branch, this block reads the branch totals but leaves
                ' FaturaKayitSayisi at 0.
                If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then
                    Dim SubeToplamDs As DataSet = cls.FATURA_HAREKET_SUBE_TOPLAM_SELECT(FaturaHareketId, Nothing, Nothing, FirmaNo)
                    SubeMiktar = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                    SubeBakiye = SubeToplamDs.Tables(0).Rows(0).Item("FATURA_HAREKET_SUBE_ALIS_MIKTAR")
                End If

                If Not cls.TAKIP_EDILDIMI Then ' Eger olusturulan belge izlenmiyorsa ilk kayıt bu olacaktır.

                    If FaturaHareketId <> 0 Or FaturaHareketId <> Nothing Then
                        ' #Eğer Fatura Kaynağından siliniyorsa
                        Dim FaturaGirisDt As DataSet = cls.FATURA_GIRIS()
                        ' This assignment sits only on the untracked path, which never reaches the
                        ' Select Case True below.
                        FaturaKayitSayisi = FaturaGirisDt.Tables(0).Select("FATURA_HAREKET_ID=" & FaturaHareketId).Length
                        cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                        cls.FATURA_HAREKET_SIL(FaturaHareketId)
                        cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)
                    Else
                        cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)
                    End If


                Else

                    Select Case True

                        ' On the tracked path FaturaKayitSayisi is 0 here, so this arm is passed
                        ' over for the CariId and entry-count tests.
                        Case FaturaKayitSayisi = 1 'Eğer Faturanın Girişi Silinecekse ve Silinen Faturanın Stok Girişi Belgeye Bağlı ise
                            cls.STOK_HAREKET_SIL(cls.ROOT(cls.PARENT(PAGE_NAME.Fis), "FATURA_HAREKET_ID", FaturaHareketId, FirmaNo), False, FirmaNo, True)
                            cls.FATURA_HAREKET_SIL(FaturaHareketId)
                            cls.STOK_SILINDIGI_TAKDIRDE_PARAMETRELERI_SIL(FaturaHareketId)

                        Case CariId <> 0           'Eğer Belgeye Bağlıysa
                            cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, False, FirmaNo, True)

                        Case Else

                            ' More than one matching entry row stops the method before the
                            ' sequence and balance steps.
                            Select Case GirisSecli

                                Case 1 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)

                                Case Is > 1

                                    MsgBox(Cls_Dil.HakEdisKayitUzerindenSilKayitlariSilinemez)
                                    Exit Sub

                                Case 0 'Eğer Fatura veya diğer belgelere giriş sonucu oluşmamışsa,
                                    cls.STOK_HAREKET_SIL(STOK_HAREKET_ID, True, FirmaNo, True)

                            End Select

                    End Select

                End If

                ' This branch compares BelgeId with the entry consignment reason.
                If BelgeId = PARAMETRELER.KONSINYE_GIRIS_KAYIT_NEDENI Then
                    cls.StokHareketKonsinyeHakedisBelgeSira(PERIOD.FIRMA, "KONSINYE_HAKEDIS_BELGE_NO", LogicControl.AZALT, BelgeNo)
                End If

                ' Sequence call targets the entry invoice table with the captured BelgeNo.
                cls.SATICI_SIRA_NO_ARTIR(FaturaHareketId, cls.TABLO_ADI.CRM_FATURA_HAREKETI_GIRIS, SiraKontrolNesneTipi.FATURA_SIL, BelgeNo)
                cls.BELGE_DATA_UPDATE(PERIOD.FIRMA, TABLE_NAME.STOK_HAREKETI_GIRIS, STOK_HAREKET_ID, BelgeNo, KaynakGun, KaynakAy, KaynakYil, BelgeId, FateControl.LASTCODE)
                cls.XLYG_DELETE(_Namespace, cls.CHILD(PAGE_NAME.Fis, FILTRE_TIPI.Select_LastCode, STOK_HAREKET_ID), FORM_SENDER, SubActive)
                ' Balance update is tagged with the count-surplus page and uses the pre-deletion
                ' snapshot.
                cls.REMOTE_KAYNAK_AKTARIMI_BAKIYE_GUNCELLE(PAGE_NAME.StokSayimFazlasi, PERIOD.FIRMA, HareketDs, SubeBakiye)
                cls.Message(FORM_SENDER, OtomasyonMessage.Updated, False)

        End Select

    End Sub


End Class
End Namespace
