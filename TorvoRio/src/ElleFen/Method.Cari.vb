Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class MethodTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As CARI_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator16
        End Function

    End Class

End Namespace
