Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MenuAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.İşlemTürüAlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemManager

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As DC_TEXT
            Return form.Text_Aciklama
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemStackConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.TümHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemTableConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Partial Friend NotInheritable Class MenuListConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator2
        End Function

    End Class

    Partial Friend NotInheritable Class MenuLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator1 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As CheckBox
            Return form.CheckBox_Yazdir
        End Function

    End Class

    Partial Friend NotInheritable Class MenuSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As DataGridView)
            form.DGV_KASA = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Kasa_Sec = value
        End Sub

    End Class

End Namespace
