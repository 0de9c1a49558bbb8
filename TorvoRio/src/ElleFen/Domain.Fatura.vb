Namespace ElleFen

    Friend NotInheritable Class DomainDesigner

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Fatura, ByVal faturaId As Long)
            sql.FATURA_DURUM_GUNCELLE(faturaId)
        End Sub

    End Class

    Friend NotInheritable Class DomainInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.BTN_MENU = value
        End Sub

    End Class

End Namespace
