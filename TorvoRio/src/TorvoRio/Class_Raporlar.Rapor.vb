Namespace TorvoRio
Partial Public Class Class_Raporlar

    ' Each report kind opens its own report window as a dialog over the report centre. The three card
    ' reports open the window that lists those cards; the data set they are handed is not needed there.

    Private Sub HizliRapor()
        My.Forms.RAPOR_GUNSONU_ARA.ShowDialog()
    End Sub

    Private Sub StokKartlarRaporu(ByVal DSR As DataSet)
        My.Forms.RAPOR_STOK_ENVANTER.ShowDialog()
    End Sub

    Private Sub StokHareketRaporu()
        My.Forms.RAPOR_STOK_HAREKETLER.ShowDialog()
    End Sub

    Private Sub StokEnvanterRaporu()
        My.Forms.RAPOR_STOK_ENVANTER.ShowDialog()
    End Sub

    Private Sub KasaKartlarRaporu(ByVal DSR As DataSet)
        My.Forms.RAPOR_KASA_HAREKETLER.ShowDialog()
    End Sub

    Private Sub KasaHareketRaporu()
        My.Forms.RAPOR_KASA_HAREKETLER.ShowDialog()
    End Sub

    Private Sub CariKartlarRaporu(ByVal DSR As DataSet)
        My.Forms.RAPOR_CARI_BAKIYELER.ShowDialog()
    End Sub

    Private Sub CariHareketRaporu()
        My.Forms.RAPOR_CARI_HAREKETLER.ShowDialog()
    End Sub

    Private Sub BankaBakiyelerRaporu()
        My.Forms.RAPOR_BANKA_BAKIYELER.ShowDialog()
    End Sub

    Private Sub BankaHareketlerRaporu()
        My.Forms.RAPOR_BANKA_HAREKETLER.ShowDialog()
    End Sub

    Private Sub FaturaHareketRaporu()
        My.Forms.RAPOR_FATURA_HAREKETLER.ShowDialog()
    End Sub

    Private Sub KarZararAnalizi()
        My.Forms.RAPOR_KARZARAR_ARA.ShowDialog()
    End Sub

    Private Sub CekSenetIslemRaporu()
        My.Forms.CEKSENET_ISLEM_RAPOR.ShowDialog()
    End Sub

    Private Sub CariBakiyeRaporu()
        My.Forms.RAPOR_CARI_BAKIYELER.ShowDialog()
    End Sub

    Private Sub FaturaHareketStokBazliRapor()
        My.Forms.RAPOR_STOKBAZLI_FATURA_HAREKETLER.ShowDialog()
    End Sub

End Class
End Namespace
