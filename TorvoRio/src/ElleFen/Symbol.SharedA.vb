Namespace ElleFen

    Friend NotInheritable Class SymbolOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal left As IntPtr, ByVal right As IntPtr) As Boolean
            Return left <> right
        End Function

    End Class

    Friend NotInheritable Class SymbolSettingsPartitionSettings

        Friend Shared Function SplitMenu() As Boolean
            Return Debugger.IsAttached
        End Function

    End Class

End Namespace
