Namespace TorvoRio
Partial Public Class STOK_TANIMLAR

    'Windows Form Designer tarafından gerektirilir
    Private nextVersion As System.ComponentModel.IContainer

    Dim dgd As New Cls_Stok

    ''' <summary>
    ''' The definition lists are filled when the screen opens.
    ''' </summary>
    Private Sub TANIMLARI_YUKLE(sender As Object, e As EventArgs) Handles Me.Shown
        dgd.STOK_TANIMLAR_TUR_LISTESI_YUKLE()
        dgd.STOK_TANIMLAR_GRUP_ARA()
        dgd.STOK_TANIMLAR_BIRIM_LISTESI_YUKLE()
    End Sub

    ''' <summary>
    ''' Each save button adds the name typed beside it to its definition list and shows the list again.
    ''' </summary>
    Private Sub Button_Kaydet_Tur_Click(sender As Object, e As EventArgs) Handles Button_Kaydet_Tur.Click
        ElleFen.SelectionLoader.don.KOMUT("INSERT INTO STOK_TURLERI (TUR_ADI) VALUES (@P0)", Text_Tur.Text)
        dgd.STOK_TANIMLAR_TUR_LISTESI_YUKLE()
    End Sub

    Private Sub Button_Kaydet_Grup_Click(sender As Object, e As EventArgs) Handles Button_Kaydet_Grup.Click
        ElleFen.SelectionLoader.don.KOMUT("INSERT INTO STOK_GRUPLARI (GRUP_ADI) VALUES (@P0)", Text_Grup.Text)
        Text_Grup.Text = ""
        dgd.STOK_TANIMLAR_GRUP_ARA()
    End Sub

    Private Sub Button_Kaydet_AraGrup_Click(sender As Object, e As EventArgs) Handles Button_Kaydet_AraGrup.Click
        ElleFen.SelectionLoader.don.KOMUT("INSERT INTO STOK_ARA_GRUPLARI (ARA_GRUP_ADI, GRUP_ADI) VALUES (@P0, @P1)", Text_Ara_Grup.Text, Combo_Ara_Grup_Gruplar.Text)
        Text_Ara_Grup.Text = ""
    End Sub

    Private Sub Button_Kaydet_AltGrup_Click(sender As Object, e As EventArgs) Handles Button_Kaydet_AltGrup.Click
        ElleFen.SelectionLoader.don.KOMUT("INSERT INTO STOK_ALT_GRUPLARI (ALT_GRUP_ADI, ARA_GRUP_ADI) VALUES (@P0, @P1)", Text_Alt_Grup.Text, Combo_Alt_Grup_AraGruplar.Text)
        Text_Alt_Grup.Text = ""
        dgd.STOK_TANIMLAR_GRUP_ARA()
    End Sub

    Private Sub Button_Kaydet_Birim_Click(sender As Object, e As EventArgs) Handles Button_Kaydet_Birim.Click
        ElleFen.SelectionLoader.don.KOMUT("INSERT INTO STOK_BIRIMLERI (BIRIM_ADI) VALUES (@P0)", Text_Birim.Text)
        dgd.STOK_TANIMLAR_BIRIM_LISTESI_YUKLE()
    End Sub

End Class
End Namespace
