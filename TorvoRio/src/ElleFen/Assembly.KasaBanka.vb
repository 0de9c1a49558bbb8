Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class AssemblyAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator10 = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblySetConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Button
            Return form.BTN_MENU
        End Function

    End Class

    Friend NotInheritable Class AssemblyStackConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

End Namespace
