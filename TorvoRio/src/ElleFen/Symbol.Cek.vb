Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SymbolConverterProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label11 = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolListProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Panel
            Return form.PANEL_TANIMLAR_BAR
        End Function

    End Class

    Friend NotInheritable Class SymbolLoader

        Friend Shared Function SplitMenu(ByVal interval As Integer, ByVal date1 As Date, ByVal date2 As Date, ByVal dayOfWeek As Integer, ByVal weekOfYear As Integer) As Long
            Return DateDiff(CType(interval, DateInterval), date1, date2, CType(dayOfWeek, FirstDayOfWeek), CType(weekOfYear, FirstWeekOfYear))
        End Function

    End Class

    Friend NotInheritable Class SymbolResolverToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_VerilenCek
        End Function

    End Class

End Namespace
