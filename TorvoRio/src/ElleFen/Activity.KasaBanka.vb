Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ActivityConverterConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Label
            Return form.Label5
        End Function

    End Class

    Friend NotInheritable Class ActivityEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Button)
            form.BTN_YAZDIR = value
        End Sub

    End Class

    Friend NotInheritable Class ActivityHelperConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_FaturaEkle
        End Function

    End Class

    Friend NotInheritable Class ActivityResolverConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_VirmanCikis
        End Function

    End Class

    Friend NotInheritable Class ActivitySerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.SıfırlaToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class ActivityTokenConditionTable

        Friend Shared Function SplitMenu(ByVal form As KASA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Yazdir
        End Function

    End Class

End Namespace
