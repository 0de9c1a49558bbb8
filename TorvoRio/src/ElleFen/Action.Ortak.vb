Namespace ElleFen

    Partial Friend NotInheritable Class ActionConverter

        Friend Shared Function SplitMenu(ByVal control As Control) As Integer
            Return control.Width
        End Function

    End Class

    Friend NotInheritable Class ActionLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal message As String) As Exception
            Return New Exception(message)
        End Function

    End Class

    Friend NotInheritable Class ActionManager

        Friend Shared Function SplitMenu(ByVal familyName As String, ByVal emSize As Single, ByVal style As FontStyle) As Font
            Return New Font(familyName, emSize, style)
        End Function

    End Class

    Friend NotInheritable Class ActionQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal checkBox As CheckBox, ByVal value As ContentAlignment)
            checkBox.TextAlign = value
        End Sub

    End Class

    Friend NotInheritable Class ActionResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal menu As ContextMenuStrip, ByVal control As Control, ByVal position As Point)
            menu.Show(control, position)
        End Sub

    End Class

    Friend NotInheritable Class ActionSettings

        Friend Shared Sub SplitMenu(ByVal comboBox As ComboBox, ByVal value As Color)
            comboBox.BackColor = value
        End Sub

    End Class

    Friend NotInheritable Class ActionType

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Cari, ByVal SORGU_ID As String, ByVal SORGUKOLON As String)
            sql.CARI_HAREKET_SIL(SORGU_ID, SORGUKOLON)
        End Sub

    End Class

End Namespace
