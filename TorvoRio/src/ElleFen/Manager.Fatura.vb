Namespace ElleFen

    Friend NotInheritable Class Manager

        ' The currency sign shown beside the amount.
        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ISLEM_EKLE, ByVal value As Char)
            form.Label4.Text = value
        End Sub

    End Class

End Namespace
