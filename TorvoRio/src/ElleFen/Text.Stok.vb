Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TextFileAttribute

        Friend Shared Function SplitMenu(ByVal columns As DataColumnCollection, ByVal name As String, ByVal type As Type) As DataColumn
            Return columns.Add(name, type)
        End Function

    End Class

    Friend NotInheritable Class TextFileContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Button)
            form.Button_CariSec = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileLayoutPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DC_COMBO
            Return form.ComboBox1
        End Function

    End Class

    Friend NotInheritable Class TextFileSetPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As DataGridViewTextBoxColumn
            Return form.Column1
        End Function

    End Class

    Friend NotInheritable Class TextFileSite

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_COMBO
            Return form.Combo_Birim
        End Function

    End Class

    Friend NotInheritable Class TextFileTreePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

End Namespace
