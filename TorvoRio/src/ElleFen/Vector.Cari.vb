Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class VectorConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As Button
            Return form.BTN_SIL
        End Function

    End Class

    Friend NotInheritable Class VectorLoaderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CARI_ANA) As Button
            Return form.Button_IslemYap
        End Function

    End Class

    Friend NotInheritable Class VectorSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.İşlemTürüAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

End Namespace
