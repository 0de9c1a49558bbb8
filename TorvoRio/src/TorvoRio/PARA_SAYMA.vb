Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen
Namespace TorvoRio
Public Class PARA_SAYMA
    Dim cn As New Class1

    ''' <summary>
    ''' The eleven amount boxes get their TextChanged handlers here, after InitializeComponent,
    ''' because the designer creates those controls inside that call; hooking them any earlier would
    ''' reference controls that are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Each box is paired with the handler carrying the same suffix, so adding a box means
        ' adding a matching AddHandler line in this block.
        AddHandler MIKTAR_005.TextChanged, AddressOf MIKTAR_005_TextChanged
        AddHandler MIKTAR_025.TextChanged, AddressOf MIKTAR_025_TextChanged
        AddHandler MIKTAR_010.TextChanged, AddressOf MIKTAR_010_TextChanged
        AddHandler MIKTAR_050.TextChanged, AddressOf MIKTAR_050_TextChanged
        AddHandler MIKTAR_1.TextChanged, AddressOf MIKTAR_1_TextChanged
        AddHandler MIKTAR_5.TextChanged, AddressOf MIKTAR_5_TextChanged
        AddHandler MIKTAR_10.TextChanged, AddressOf MIKTAR_10_TextChanged
        AddHandler MIKTAR_20.TextChanged, AddressOf MIKTAR_20_TextChanged
        AddHandler MIKTAR_50.TextChanged, AddressOf MIKTAR_50_TextChanged
        AddHandler MIKTAR_100.TextChanged, AddressOf MIKTAR_100_TextChanged
        AddHandler MIKTAR_200.TextChanged, AddressOf MIKTAR_200_TextChanged
    End Sub

    Private Sub PARA_SAYMA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        ' This runs on every close, including both Escape paths, so GenelAyarlar.HazirKagit is
        ' reset from My.Settings.VarsayImzala however the form ends.
        GenelAyarlar.HazirKagit = My.Settings.VarsayImzala
    End Sub

    Private Sub PARA_SAYMA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only Escape is acted on; every other key passes through this handler with no effect.
        If e.KeyCode = Keys.Escape Then
            ' When Lng is True, the form closes only if Ozel_Mesaj returns True. Otherwise Escape
            ' closes without asking.
            If Cls_Parametreler2.Lng = True Then
                ' A False answer from Ozel_Mesaj leaves the form open, and that Escape press then
                ' has no further effect.
                Dim kaydet As Boolean = Ozel_Mesaj("KAYIT İŞLEMİNDEN ÇIKMAK İSTİYORMUSUNUZ ?")
                If kaydet = True Then Me.Close()
            Else
                Me.Close()
             
            End If
        End If
    End Sub

    Private Sub PARA_SAYMA_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
