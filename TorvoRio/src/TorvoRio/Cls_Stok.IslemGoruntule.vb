' Opens the stock-movement window for one movement, after filling it from depot rows, stock lines
' and, for some operations, the linked account document. STOK_ISLEM_GORUNTULE works on the
' STOK_ISLEMYAP object. It first copies a default depot representative and service account onto
' that object when exactly one such row comes back. It then branches on ISLEM_TIPI. Each of the
' four branches loads the movement's depot rows and stock lines, merges them, pushes the data into
' the window's tabs and popups, and sets the movement ID and stock type. DialogGoster receives the
' object only after these settings are made.
Imports TorvoRio.ModMain

Namespace TorvoRio
Partial Public Class Cls_Stok


    ''' <summary>
    ''' STOK_HAREKET_ID drives the depot and stock-line queries. CARI_HAREKET_ID is read only by the
    ''' goods-in and goods-out branches. An ISLEM value outside the four handled cases skips every
    ''' branch, so DialogGoster is never called.
    ''' </summary>
    Public Sub STOK_ISLEM_GORUNTULE(STOK_HAREKET_ID As Long, CARI_HAREKET_ID As Long, ISLEM As ISLEM_TIPI)
        ' _Stf refers to the same object named STOK_ISLEMYAP, so every property set below stays on
        ' that object after this method returns.
        Dim _Stf As STOK_ISLEMYAP = STOK_ISLEMYAP
        Dim FATURA_HAREKET_DS As New DataSet
        Dim STOK_BIRLESIM_DS As New DataSet
        Dim CARI_HAREKET_DS As New DataSet
        Dim DEPO_DS As New DataSet
        ' This call takes no argument, unlike the per-movement calls in each branch; its result
        ' only fills the default depot and service-account fields.
        DEPO_DS = _Depo.DEPO_TEMSILCI_SEC


        ' A result with no tables jumps straight to the branch selection and leaves the depot
        ' fields already on _Stf unchanged.
        If DEPO_DS.Tables.Count = 0 Then
            GoTo DEVAM_GORUNTULE

        End If
        ' Only a single-row result is copied. Zero rows or several rows also leave the fields as
        ' they were, so values from an earlier call can carry over.
        If DEPO_DS.Tables(0).Rows.Count = 1 Then
            _Stf.SECILEN_DEPO_KOD = DEPO_DS.Tables(0).Rows(0).Item("DEPO_TEMSILCI_KODU").ToString
            _Stf.SECILEN_DEPO_ISIM = DEPO_DS.Tables(0).Rows(0).Item("DEPO_TEMSILCI_ADI").ToString
            _Stf.SECILEN_DEPO_ID = DEPO_DS.Tables(0).Rows(0).Item("DEPO_TEMSILCI_ID").ToString
            ' Unlike the three assignments above, these pass the raw column objects, so the
            ' conversion is left to each property's type.
            _Stf.CARI_DOVIZ_ID = DEPO_DS.Tables(0).Rows(0).Item("CARI_DOVIZ_ID")
            _Stf.SERVIS_CARIKODU = DEPO_DS.Tables(0).Rows(0).Item("SERINO")
            _Stf.SERVIS_CARIISIM = DEPO_DS.Tables(0).Rows(0).Item("SERADI")
            _Stf.SERVIS_CARI_ID = DEPO_DS.Tables(0).Rows(0).Item("CARI_ID")


        End If
DEVAM_GORUNTULE:



        Select Case ISLEM
            Case ISLEM_TIPI.STOK_HAREKETGIRIS
                ' Replaces the DEPO_DS read at the top with the rows for this movement; this is
                ' the set that DEPO_SATIR_SEC receives below.
                DEPO_DS = _Depo.DEPO_TEMSILCI_SEC(STOK_HAREKET_ID)
                ' Stock lines are limited to the depot IDs currently held in
                ' _Depo.DEPO_ID_LISTESI.
                FATURA_HAREKET_DS = _Fatura.STOK_HAREKETLERI_SEC(_Depo.DEPO_ID_LISTESI, STOK_HAREKET_ID)
                ' Card selection runs first and its output is then merged. Most tabs get the
                ' merged set, while SAHIS_SIRKET_DONEMSEL_STOK_FISLERI gets the unmerged
                ' FATURA_HAREKET_DS.
                STOK_BIRLESIM_DS = _Genel.STOK_BIRLESTIR(_Genel.STOK_BIRLESTIR_STOK_KART_SEC(FATURA_HAREKET_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_KART_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.ORTAK_STOK_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.DEPO_SATIR_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(DEPO_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.AMBAR_SATIR_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(CARI_HAREKET_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_SATIRLAR_BIRLESTIR, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.SATIR_ANALIZ, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                ' The two list popups are addressed by the strings "54" and "15" rather than by a
                ' named member of _Stf.
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(54.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(15.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.SAHIS_SIRKET_DONEMSEL_STOK_FISLERI, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(FATURA_HAREKET_DS))
                ' Invoice, then e-invoice, then delivery note is searched. The first source that
                ' returns a row wins.
                CARI_HAREKET_DS = _Fatura.FATURALAR_SEC(CARI_HAREKET_ID)
                If CARI_HAREKET_DS.Tables.Count = 0 OrElse CARI_HAREKET_DS.Tables(0).Rows.Count = 0 Then
                    CARI_HAREKET_DS = _EFatura.FATURALAR_SEC(CARI_HAREKET_ID)
                End If

                If CARI_HAREKET_DS.Tables.Count = 0 OrElse CARI_HAREKET_DS.Tables(0).Rows.Count = 0 Then
                    CARI_HAREKET_DS = _Irsaliye.IRSALIYE_SE(CARI_HAREKET_ID)
                End If
                ' Goods-in sends AMBAR_SATIR_SEC through the popup variant
                ' MENU_AKTIF_SEKME_POPUP_ADI, whereas goods-out uses MENU_AKTIF_SEKME_ADI for the
                ' same target.
                _Stf.MENU_AKTIF_SEKME_POPUP_ADI(_Stf.AMBAR_SATIR_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(CARI_HAREKET_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.POPUP_FATURA_SATIR_SINIFLANDIR, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(CARI_HAREKET_DS))

                _Stf.SECILEN_STOK_HAREKET_ID = STOK_HAREKET_ID
                ' Each branch passes its own number (40, 41, 62 or 63) to MENU_SECILI_KAYIT_ID to
                ' get STOK_TIPI, so the branch decides which stock type the window opens with.
                _Stf.STOK_TIPI = _Stf.MENU_SECILI_KAYIT_ID(40)
                CARI_HAREKET_DS = _Fatura.FATURALAR_SEC(CARI_HAREKET_ID)
                If CARI_HAREKET_DS.Tables.Count = 0 OrElse CARI_HAREKET_DS.Tables(0).Rows.Count = 0 Then
                    CARI_HAREKET_DS = _EFatura.FATURALAR_SEC(CARI_HAREKET_ID)
                End If


                If CARI_HAREKET_DS.Tables.Count = 0 OrElse CARI_HAREKET_DS.Tables(0).Rows.Count = 0 Then
                    CARI_HAREKET_DS = _Irsaliye.IRSALIYE_SE(CARI_HAREKET_ID)
                End If
                ' If all three sources come back empty, IRSALIYE_TIPI is left as it was, as the
                ' count branches leave it.
                If CARI_HAREKET_DS.Tables.Count > 0 AndAlso CARI_HAREKET_DS.Tables(0).Rows.Count > 0 Then _Stf.IRSALIYE_TIPI = CARI_HAREKET_DS.Tables(0).Rows(0).Item("IRSALIYETIPI").ToString
                ' Called last in the branch so that the window is handed over with every tab, ID
                ' and type already set.
                Dim Stform As DialogResult = ModMain.DialogGoster(_Stf)
            ' Goods-out runs the same depot, stock-line and merge steps as goods-in. It fills
            ' AMBAR_SATIR_SEC once, after the invoice, e-invoice and delivery-note lookup, and
            ' performs that lookup a single time.
            Case ISLEM_TIPI.STOK_HAREKETCIKIS
                DEPO_DS = _Depo.DEPO_TEMSILCI_SEC(STOK_HAREKET_ID)
                FATURA_HAREKET_DS = _Fatura.STOK_HAREKETLERI_SEC(_Depo.DEPO_ID_LISTESI, STOK_HAREKET_ID)
                STOK_BIRLESIM_DS = _Genel.STOK_BIRLESTIR(_Genel.STOK_BIRLESTIR_STOK_KART_SEC(FATURA_HAREKET_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_KART_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.ORTAK_STOK_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.DEPO_SATIR_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(DEPO_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_SATIRLAR_BIRLESTIR, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.SATIR_ANALIZ, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(54.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(15.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.SAHIS_SIRKET_DONEMSEL_STOK_FISLERI, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(FATURA_HAREKET_DS))
                CARI_HAREKET_DS = _Fatura.FATURALAR_SEC(CARI_HAREKET_ID)
                If CARI_HAREKET_DS.Tables.Count = 0 OrElse CARI_HAREKET_DS.Tables(0).Rows.Count = 0 Then
                    CARI_HAREKET_DS = _EFatura.FATURALAR_SEC(CARI_HAREKET_ID)
                End If

                If CARI_HAREKET_DS.Tables.Count = 0 OrElse CARI_HAREKET_DS.Tables(0).Rows.Count = 0 Then
                    CARI_HAREKET_DS = _Irsaliye.IRSALIYE_SE(CARI_HAREKET_ID)
                End If
                ' By this point CARI_HAREKET_DS holds whichever of the three sources first
                ' returned a row, or the last empty result if none did.
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.AMBAR_SATIR_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(CARI_HAREKET_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.POPUP_FATURA_SATIR_SINIFLANDIR, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(CARI_HAREKET_DS))
                ' For goods out, IRSALIYE_TIPI is set before the movement ID and STOK_TIPI.
                If CARI_HAREKET_DS.Tables.Count > 0 AndAlso CARI_HAREKET_DS.Tables(0).Rows.Count > 0 Then _Stf.IRSALIYE_TIPI = CARI_HAREKET_DS.Tables(0).Rows(0).Item("IRSALIYETIPI").ToString
                _Stf.SECILEN_STOK_HAREKET_ID = STOK_HAREKET_ID
                ' STOK_TIPI is read after SECILEN_STOK_HAREKET_ID has been assigned, the same
                ' order as in the other branches.
                _Stf.STOK_TIPI = _Stf.MENU_SECILI_KAYIT_ID(41)
                Dim Stform As DialogResult = ModMain.DialogGoster(_Stf)
            ' The count-shortage branch does no document lookup. AMBAR_SATIR_SEC,
            ' POPUP_FATURA_SATIR_SINIFLANDIR, SATIR_ANALIZ and IRSALIYE_TIPI are not set here, so
            ' the shared object keeps whatever an earlier call left in them.
            Case ISLEM_TIPI.STOK_SAYIMEKSIGI
                DEPO_DS = _Depo.DEPO_TEMSILCI_SEC(STOK_HAREKET_ID)
                FATURA_HAREKET_DS = _Fatura.STOK_HAREKETLERI_SEC(_Depo.DEPO_ID_LISTESI, STOK_HAREKET_ID)
                STOK_BIRLESIM_DS = _Genel.STOK_BIRLESTIR(_Genel.STOK_BIRLESTIR_STOK_KART_SEC(FATURA_HAREKET_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_KART_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.ORTAK_STOK_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                ' DEPO_SATIR_SEC receives the per-movement depot rows loaded at the start of this
                ' branch.
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.DEPO_SATIR_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(DEPO_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_SATIRLAR_BIRLESTIR, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(54.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(15.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.SAHIS_SIRKET_DONEMSEL_STOK_FISLERI, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(FATURA_HAREKET_DS))

                ' The movement ID is set before STOK_TIPI is read, matching the order used in the
                ' goods-in branch.
                _Stf.SECILEN_STOK_HAREKET_ID = STOK_HAREKET_ID
                _Stf.STOK_TIPI = _Stf.MENU_SECILI_KAYIT_ID(62)
                Dim Stform As DialogResult = ModMain.DialogGoster(_Stf)
            ' The count-surplus branch matches count-shortage, but it does set SATIR_ANALIZ and
            ' makes no DEPO_SATIR_SEC call.
            Case ISLEM_TIPI.STOK_SAYIMFAZLASI
                DEPO_DS = _Depo.DEPO_TEMSILCI_SEC(STOK_HAREKET_ID)
                FATURA_HAREKET_DS = _Fatura.STOK_HAREKETLERI_SEC(_Depo.DEPO_ID_LISTESI, STOK_HAREKET_ID)
                STOK_BIRLESIM_DS = _Genel.STOK_BIRLESTIR(_Genel.STOK_BIRLESTIR_STOK_KART_SEC(FATURA_HAREKET_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.MENU_KART_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_MENU_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.ORTAK_STOK_LISTESI_SEC, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.GLOBAL_SATIRLAR_BIRLESTIR, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.SATIR_ANALIZ, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(54.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                _Stf.MENU_AKTIF_SEKME_LISTE_POPUP(15.ToString, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(STOK_BIRLESIM_DS))
                ' As in every branch, the periodic stock-slip tab is fed from the unmerged stock
                ' lines rather than the merged set.
                _Stf.MENU_AKTIF_SEKME_ADI(_Stf.SAHIS_SIRKET_DONEMSEL_STOK_FISLERI, _Genel.STOK_BIRLESTIR_STOK_KART_SECv2(FATURA_HAREKET_DS))
                _Stf.SECILEN_STOK_HAREKET_ID = STOK_HAREKET_ID
                _Stf.STOK_TIPI = _Stf.MENU_SECILI_KAYIT_ID(63)
                ' After this call, control returns to the shared cleanup below the Select block.
                Dim Stform As DialogResult = ModMain.DialogGoster(_Stf)

        End Select
        ' Clears only this local reference; the STOK_ISLEMYAP object and the values set on it
        ' remain for later calls.
        _Stf = Nothing
    End Sub

End Class
End Namespace
