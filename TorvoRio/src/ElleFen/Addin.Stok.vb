Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AddinCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As DC_TEXT)
            form.Text_EvrakNo = value
        End Sub

    End Class

    Friend NotInheritable Class AddinContextPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As DataGridViewTextBoxColumn
            Return form.C_ALISFIYATI
        End Function

    End Class

    Friend NotInheritable Class AddinDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As Panel)
            form.Panel_Hareket = value
        End Sub

    End Class

    Friend NotInheritable Class AddinSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As STOK_ISLEMYAP) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Friend NotInheritable Class AddinSetPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DC_TEXT)
            form.TEXT1 = value
        End Sub

    End Class

    Friend NotInheritable Class AddinTablePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TOPLU_FIYAT) As CheckBox
            Return form.CheckBox1
        End Function

    End Class

    Friend NotInheritable Class AddinTokenPartitionSettings

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Stok, ByVal id As Long, ByVal column As String, ByVal code As String, ByVal barcode As String, ByVal name As String, ByVal kind As String, ByVal group As String, ByVal subGroup As String, ByVal unit As String, ByVal subUnit As String, ByVal unitFactor As String, ByVal criticalQuantity As String, ByVal producer As String, ByVal warranty As String, ByVal warrantyPeriod As String, ByVal vatPercent As Integer, ByVal purchaseVat As String, ByVal saleVat As String, ByVal purchasePrice As String, ByVal purchasePrice2 As String, ByVal purchasePrice3 As String, ByVal purchasePrice4 As String, ByVal purchasePrice5 As String, ByVal salePrice As String, ByVal salePrice2 As String, ByVal salePrice3 As String, ByVal salePrice4 As String, ByVal salePrice5 As String, ByVal active As Boolean, ByVal note As String, ByVal middleGroup As String)
            sql.STOK_KARTI_GUNCELLE(id, column, code, barcode, name, kind, group, subGroup, unit, subUnit, unitFactor, criticalQuantity, producer, warranty, warrantyPeriod, vatPercent, purchaseVat, saleVat, purchasePrice, purchasePrice2, purchasePrice3, purchasePrice4, purchasePrice5, salePrice, salePrice2, salePrice3, salePrice4, salePrice5, active, note, middleGroup)
        End Sub

    End Class

End Namespace
