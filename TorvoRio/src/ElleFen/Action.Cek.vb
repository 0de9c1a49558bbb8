Imports TorvoRio

Namespace ElleFen

    Partial Class ActionContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Label)
            form.LBL_VERILENCEK = value
        End Sub

    End Class

    Friend NotInheritable Class ActionSet

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_COMBO
            Return form.COMBO_CARI
        End Function

    End Class

End Namespace
