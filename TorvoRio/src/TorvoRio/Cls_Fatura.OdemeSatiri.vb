' Turns a payment means and an invoice kind into one payment row on the invoice-entry form's
' movement grid, and declares the enums that this and other invoice code key on. FATURA_ISLEM_EKLE
' picks a description, a Fatura_Hareket_Tipi member and a fixed code from the two inputs. It then
' fills a 20-slot array from the form's date, document number and total, plus two values derived
' from the given document text, and appends it with Rows.Add. Both the stored movement type and
' the Select Case branches depend on the enums' implicit numbering.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports FirebirdSql.Data.FirebirdClient
Imports System.Security.Cryptography
Imports System.Windows.Forms
Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' Appends exactly one grid row per call. The Fatura_Ekle fields must already be filled,
    ''' because the row copies their date, document number and total at the moment of the call.
    ''' </summary>
    Friend Sub FATURA_ISLEM_EKLE(ByVal Tipi As Fatura_Tipi, ByVal IslemTipi As FATURA_ISLEM_EKLE_ISLEM_TIPI, ByVal Evrak As String)
        Dim IslemAdi As String = String.Empty
        Dim Aciklama As String = String.Empty
        Dim TAHSILATSTR As Long = 0
        ' Stays at its default, 0 (Kasa_Mal_Alis_Faturasi_Odeme), when Tipi is none of the six
        ' kinds tested below, such as Alinan_Hizmet_Faturasi or any delivery-note kind; Aciklama
        ' then stays empty.
        Dim HAreketTipi As Fatura_Hareket_Tipi
        ' Tipi can match at most one of the independent If lines in a branch. An IslemTipi outside
        ' the four members matches no branch, so the row gets empty texts and a code of 0.
        Select Case IslemTipi
            Case FATURA_ISLEM_EKLE_ISLEM_TIPI.KASA
                If Tipi = Fatura_Tipi.Mal_Alis_Faturasi Then Aciklama = "Kasa ( Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Kasa_Mal_Alis_Faturasi_Odeme
                If Tipi = Fatura_Tipi.Toptan_Satis_Faturasi Then Aciklama = "Kasa ( Fat.Tahsilat )" : HAreketTipi = Fatura_Hareket_Tipi.Kasa_Toptan_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Perakende_satis_Faturasi Then Aciklama = "Kasa ( Fat.Tahsilat )" : HAreketTipi = Fatura_Hareket_Tipi.Kasa_Perakende_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Mal_Alis_Iade_Faturasi Then Aciklama = "Kasa ( Fat.Tahsilat )" : HAreketTipi = Fatura_Hareket_Tipi.Kasa_Mal_Alis_Iade_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Toptan_Satis_Iade_Faturasi Then Aciklama = "Kasa ( Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Kasa_Toptan_Satis_Iade_Faturasi_Odeme
                If Tipi = Fatura_Tipi.Perakende_Satis_Iade_Faturasi Then Aciklama = "Kasa ( Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Kasa_Perakende_Satis_Iade_Faturasi_Odeme
                ' The code set here goes to row slot 11 and depends only on the payment means, not
                ' on the invoice kind. IslemAdi is Ödeme in every branch, so only the description
                ' and the movement type separate collections from payments.
                TAHSILATSTR = 18 : IslemAdi = "Ödeme"
            Case FATURA_ISLEM_EKLE_ISLEM_TIPI.BANKA
                ' Example: Toptan_Satis_Faturasi with BANKA gives Banka ( Fat. Tahsilat ) and
                ' Banka_Toptan_Satis_Faturasi_Tahsilat, which is 7, because the bank block starts
                ' at 6 and the wholesale sale is second in every block.
                If Tipi = Fatura_Tipi.Mal_Alis_Faturasi Then Aciklama = "Banka ( Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Banka_Mal_Alis_Faturası_Odeme
                If Tipi = Fatura_Tipi.Toptan_Satis_Faturasi Then Aciklama = "Banka ( Fat. Tahsilat )" : HAreketTipi = Fatura_Hareket_Tipi.Banka_Toptan_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Perakende_satis_Faturasi Then Aciklama = "Banka ( Fat. Tahsilat )" : HAreketTipi = Fatura_Hareket_Tipi.Banka_Perakende_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Mal_Alis_Iade_Faturasi Then Aciklama = "Banka ( Fat. Tahsilat )" : HAreketTipi = Fatura_Hareket_Tipi.Banka_Mal_Alis_Iade_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Toptan_Satis_Iade_Faturasi Then Aciklama = "Banka ( Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Banka_Toptan_Satis_Iade_Faturasi_Odeme
                If Tipi = Fatura_Tipi.Perakende_Satis_Iade_Faturasi Then Aciklama = "Banka ( Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Banka_Perakende_Satis_Iade_Faturasi_Odeme
                TAHSILATSTR = 22 : IslemAdi = "Ödeme"
            Case FATURA_ISLEM_EKLE_ISLEM_TIPI.CEK
                If Tipi = Fatura_Tipi.Mal_Alis_Faturasi Then Aciklama = "Çek ( Senet Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Cek_Mal_Alis_Faturası_Odeme
                If Tipi = Fatura_Tipi.Toptan_Satis_Faturasi Then Aciklama = "Çek ( Senet Fatura Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Cek_Toptan_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Perakende_satis_Faturasi Then Aciklama = "Çek ( Senet Fatura Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Cek_Perakende_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Mal_Alis_Iade_Faturasi Then Aciklama = "Çek ( Senet Fatura Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Cek_Mal_Alis_Iade_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Toptan_Satis_Iade_Faturasi Then Aciklama = "Çek ( Senet Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Cek_Toptan_Satis_Iade_Faturasi_Odeme
                If Tipi = Fatura_Tipi.Perakende_Satis_Iade_Faturasi Then Aciklama = "Çek ( Senet Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Cek_Perakende_Satis_Iade_Faturasi_Odeme
                IslemAdi = "Ödeme" : TAHSILATSTR = 3
            Case FATURA_ISLEM_EKLE_ISLEM_TIPI.SENET
                If Tipi = Fatura_Tipi.Mal_Alis_Faturasi Then Aciklama = "Senet ( Senet Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Senet_Mal_Alis_Faturası_Odeme
                If Tipi = Fatura_Tipi.Toptan_Satis_Faturasi Then Aciklama = "Senet ( Senet Fatura Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Senet_Toptan_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Perakende_satis_Faturasi Then Aciklama = "Senet ( Senet Fatura Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Senet_Perakende_Satis_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Mal_Alis_Iade_Faturasi Then Aciklama = "Senet ( Senet Fatura Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Senet_Mal_Alis_Iade_Faturasi_Tahsilat
                If Tipi = Fatura_Tipi.Toptan_Satis_Iade_Faturasi Then Aciklama = "Senet ( Senet Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Senet_Toptan_Satis_Iade_Faturasi_Odeme
                If Tipi = Fatura_Tipi.Perakende_Satis_Iade_Faturasi Then Aciklama = "Senet ( Senet Fat. Ödeme )" : HAreketTipi = Fatura_Hareket_Tipi.Senet_Perakende_Satis_Iade_Faturasi_Odeme
                IslemAdi = "Ödeme" : TAHSILATSTR = 5
        End Select

        ' Refers to the form's default instance rather than creating a new form, so the row lands
        ' in the grid of that shared instance.
        Dim yeni As Fatura_Ekle = Fatura_Ekle

        ' Twenty slots, 0 to 19, are passed by position as cell values. Slots 12 and 14 to 19 are
        ' never set and stay Nothing.
        Dim ISLEMDIZI(19) As Object
        ' Slot 0 numbers the row one past the current count, so with 3 rows present the new row
        ' gets 4. The date is stored as its default string form, not as a DateTime.
        ISLEMDIZI(0) = yeni.dgv_hareketler.Rows.Count + 1 : ISLEMDIZI(1) = 2 : ISLEMDIZI(2) = yeni.dtp_tarih.Value.ToString : ISLEMDIZI(3) = yeni.tb_belge_No.Text : ISLEMDIZI(4) = Aciklama
        ISLEMDIZI(5) = IslemAdi : ISLEMDIZI(6) = yeni.tb_FATURA_TOPLAM_TUTARI.Text : ISLEMDIZI(7) = 0 : ISLEMDIZI(8) = yeni.tb_FATURA_TOPLAM_TUTARI.Text
        ' Slots 10 and 9 receive what Yardimci.EvrakNo_Seri_Ver and
        ' nextVersion.EvrakNo_Sirasini_Ver derive from the same Evrak text; the order on the line
        ' does not matter because each slot is written once.
        ISLEMDIZI(10) = Yardimci.EvrakNo_Seri_Ver(Evrak) : ISLEMDIZI(11) = TAHSILATSTR : ISLEMDIZI(9) = nextVersion.EvrakNo_Sirasini_Ver(Evrak, Class1.FORMATLAMATIPI.INT)
        ' Stored as the enum member itself, so any code that reads slot 13 back depends on
        ' Fatura_Hareket_Tipi keeping its declared order.
        ISLEMDIZI(13) = HAreketTipi
        yeni.dgv_hareketler.Rows.Add(ISLEMDIZI)

        ' Clears only the local reference; the default form instance and its grid, now holding the
        ' new row, are unaffected.
        yeni = Nothing
    End Sub

    ''' <summary>
    ''' Its first four members are those of FATURA_ISLEM_EKLE_ISLEM_TIPI, which is the enum
    ''' FATURA_ISLEM_EKLE takes; the others name what is done to an invoice's movements.
    ''' </summary>
    Public Enum FATURA_HAREKET_ISLEM_TIPI : KASA : BANKA : CEK : SENET : FATURA_HAREKET_EKLE : FATURA_HAREKET_DUZENLE : FATURA_HAREKET_SIL : FATURA_HAREKET_DETAY : YENI_KAYIT_ISLEMI = FATURA_HAREKET_EKLE : HAREKET_DUZENLEME_FATURASI = FATURA_HAREKET_DUZENLE : FATURA_YOK = FATURA_HAREKET_DETAY : End Enum
    ''' <summary>
    ''' The first 24 members take implicit values 0 to 23 in declaration order, in blocks of six per
    ''' method. Inserting or reordering one of them renumbers every later one.
    ''' The last nine, from SATIS_FATURASI on, are the invoice kinds that
    ''' Cls_Fatura_OdemeTahsilat's split posting chooses by (Cls_Fatura.FaturaTipi).
    ''' </summary>
    Public Enum Fatura_Hareket_Tipi : Kasa_Mal_Alis_Faturasi_Odeme : Kasa_Toptan_Satis_Faturasi_Tahsilat : Kasa_Perakende_Satis_Faturasi_Tahsilat : Kasa_Mal_Alis_Iade_Faturasi_Tahsilat : Kasa_Toptan_Satis_Iade_Faturasi_Odeme : Kasa_Perakende_Satis_Iade_Faturasi_Odeme : Banka_Mal_Alis_Faturası_Odeme : Banka_Toptan_Satis_Faturasi_Tahsilat : Banka_Perakende_Satis_Faturasi_Tahsilat : Banka_Mal_Alis_Iade_Faturasi_Tahsilat : Banka_Toptan_Satis_Iade_Faturasi_Odeme : Banka_Perakende_Satis_Iade_Faturasi_Odeme : Cek_Mal_Alis_Faturası_Odeme : Cek_Toptan_Satis_Faturasi_Tahsilat : Cek_Perakende_Satis_Faturasi_Tahsilat : Cek_Mal_Alis_Iade_Faturasi_Tahsilat : Cek_Toptan_Satis_Iade_Faturasi_Odeme : Cek_Perakende_Satis_Iade_Faturasi_Odeme : Senet_Mal_Alis_Faturası_Odeme : Senet_Toptan_Satis_Faturasi_Tahsilat : Senet_Perakende_Satis_Faturasi_Tahsilat : Senet_Mal_Alis_Iade_Faturasi_Tahsilat : Senet_Toptan_Satis_Iade_Faturasi_Odeme : Senet_Perakende_Satis_Iade_Faturasi_Odeme : Alim_Fatura_Hareket : Alim_Iade_Hareket : Mal_Alim_Hareket : Mal_Iade_Hareket : Satis_Fatura_Hareket : Satis_Iade_Hareket : MALALIMIOP : MALSATISOP : SATISIADEOP : IADESATISOP : ALIS_FATURA : FATURA : Cek : Senet : AKCEKI : ALINAN_SENET : IADE_CEKI : IADE_SENEDI : ODEME_CEKI : ODEME_SENEDI : SATINALMA_CEKI : SATINALMA_SENEDI : TAHSILAT_CEKI : TAHSILAT_SENEDI : SATIS_FATURASI : PERAKENDE_SATIS_FATURASI : IADE_FATURASI : ALIS_FATURASI : ALIS_IADE_FATURASI : ALINAN_PROFORMA_FATURA : VERILEN_PROFORMA_FATURA : ALINAN_SIPARIS_FORMU : SATINALMA_SIPARIS_FORMU : End Enum
    ''' <summary>
    ''' The invoice kinds run from 0 to 7; the delivery-note kinds and the other documents follow, and
    ''' the members after NAKLIYE are other names of earlier ones.
    ''' </summary>
    Public Enum Fatura_Tipi : Mal_Alis_Faturasi : Toptan_Satis_Faturasi : Perakende_satis_Faturasi : Alinan_Hizmet_Faturasi : Verilen_Hizmet_Faturasi : Mal_Alis_Iade_Faturasi : Toptan_Satis_Iade_Faturasi : Perakende_Satis_Iade_Faturasi : Mal_Alis_Irsaliyesi : Toptan_Satis_Irsaliyesi : Perakende_satis_Irsaliyesi : Mal_Alis_Iade_Irsaliyesi : Toptan_Satis_Iade_Irsaliyesi : Perakende_Satis_Iade_Irsaliyesi : FARKLI_AMBARDAN_SATIS : FARKLI_AMBARA_ALIS : OZELLESTIRILMIS : NAKLIYE : ALIS = Mal_Alis_Faturasi : SATIS = Toptan_Satis_Faturasi : ALIS_IADE = Mal_Alis_Iade_Faturasi : SATIS_IADE = Toptan_Satis_Iade_Faturasi : Alis_Fatura = Mal_Alis_Faturasi : Satis_Fatura = Toptan_Satis_Faturasi : Alis_Iade_Fatura = Mal_Alis_Iade_Faturasi : Satis_Iade_Fatura = Toptan_Satis_Iade_Faturasi : Alis_Irsaliye = Mal_Alis_Irsaliyesi : Satis_Irsaliye = Toptan_Satis_Irsaliyesi : Alis_Iade_Irsaliye = Mal_Alis_Iade_Irsaliyesi : Satis_Iade_Irsaliye = Toptan_Satis_Iade_Irsaliyesi : End Enum
    ''' <summary>
    ''' The four Select Case branches of FATURA_ISLEM_EKLE key on these values, 0 to 3. A new member
    ''' without its own branch would produce a row with empty texts.
    ''' </summary>
    Public Enum FATURA_ISLEM_EKLE_ISLEM_TIPI : KASA : BANKA : CEK : SENET : End Enum
    ''' <summary>
    ''' DAHİL is 0 and HARİÇ is 1. Every later name is an alias carrying the same value, so
    ''' KDV_Dahil, KDVDAHI and DAHİL compare equal.
    ''' </summary>
    Public Enum KDVDURUMU : DAHİL : HARİÇ : KDV_Dahil = DAHİL : KDV_Haric = HARİÇ : KDVDAHI = DAHİL : KdvHaricUygula = HARİÇ : End Enum
    Public Enum ISKONTODURUMU : YUZDE : TUTAR : Iskontolu = YUZDE : Iskontosuz = TUTAR : End Enum


End Class


End Namespace
