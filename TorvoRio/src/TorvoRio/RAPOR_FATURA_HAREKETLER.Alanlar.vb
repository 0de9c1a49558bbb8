' Form constructor that hands four Decimal bound fields to a shared helper and sets a flag from a
' numeric lookup, both before the designer builds the controls.
Namespace TorvoRio
Partial Public Class RAPOR_FATURA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Sub New()

        ElleFen.CommandSettingsPartitionSettings.SplitMenu(BASLANGIC_T)
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(SON_T)
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(BASLANGIC_MIKTAR)
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(SON_MIKTAR)
        ' The flag is True for any nonzero result and False only for zero.
        RAPOR_FATURA_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(200212) <> 0

        ' Bu çaÄŸrı tasarımcı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çaÄŸrısından sonra eklenen kod.

    End Sub


    Dim ClassMerkez As New Class1

    Dim Cls_Fatura_Temp As New Cls_Fatura



#Region " Hızlı Tekrar GireceÄŸin Değerler "

    ''' <summary>
    ''' These start and end bounds are handed to the helper in the constructor, before
    ''' InitializeComponent runs.
    ''' </summary>
    Dim BASLANGIC_T As Decimal
    Dim SON_T As Decimal
    Dim BASLANGIC_MIKTAR As Decimal
    Dim SON_MIKTAR As Decimal

#End Region


End Class
End Namespace
