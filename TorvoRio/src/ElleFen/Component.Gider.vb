Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ComponentFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component9 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ComponentInvokerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component13 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ComponentSetConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.AlfabetikAZToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ComponentSiteConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ComponentType

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Giderler, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal tutar As String, ByVal aciklama As String, ByVal giderId As Integer, ByVal giderKodu As String, ByVal giderAdi As String)
            sql.GIDER_HAREKET_EKLE(tarih, islemNo, islemTuru, tutar, aciklama, giderId, giderKodu, giderAdi)
        End Sub

    End Class

    Partial Friend NotInheritable Class ComponentTypeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator3
        End Function

    End Class

End Namespace
