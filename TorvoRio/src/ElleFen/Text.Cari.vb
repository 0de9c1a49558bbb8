Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TextFileInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Friend NotInheritable Class TextFileLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripMenuItem
            Return form.MenuButton_BankadanGonderilen
        End Function

    End Class

    Friend NotInheritable Class TextFileScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator7 = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As CARI_HAREKETLER, ByVal value As Label)
            form.Label1 = value
        End Sub

    End Class

    Friend NotInheritable Class TextJoin

        Friend Shared Function Concat2(ByVal first As String, ByVal second As String) As String
            Return first & second
        End Function

        Friend Shared Function Concat3(ByVal first As String, ByVal second As String, ByVal third As String) As String
            Return first & second & third
        End Function

    End Class

    Friend NotInheritable Class TextTable

        Friend Shared Function Item(ByVal key As Integer) As String
            Return NodeService.SplitMenu(key)
        End Function

    End Class

End Namespace
