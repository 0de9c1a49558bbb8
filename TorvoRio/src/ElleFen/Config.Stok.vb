Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ConfigDesigner

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As PictureBox
            Return form.Picture_StokResim
        End Function

    End Class

    Friend NotInheritable Class ConfigEditorPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_TANIMLAR, ByVal value As TabPage)
            form.TabPage5 = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Label)
            form.TEXT_BARKODU = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigInfoToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DC_TEXT)
            form.Text_Aciklama = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As Button)
            form.BTN_MENU = value
        End Sub

    End Class

    Friend NotInheritable Class ConfigSite

        Friend Shared Function SplitMenu(ByVal value As String, ByVal length As Integer) As String
            Return Microsoft.VisualBasic.Left(value, length)
        End Function

    End Class

    Friend NotInheritable Class ConfigSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal box As PictureBox) As Image
            Return box.Image
        End Function

    End Class

    Friend NotInheritable Class ConfigStack

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_Ara_Grup
        End Function

    End Class

End Namespace
