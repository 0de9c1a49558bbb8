Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ProjectSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal capacity As Integer) As System.Text.StringBuilder
            Return New System.Text.StringBuilder(capacity)
        End Function

    End Class


    Friend NotInheritable Class ProjectContextConditionTable

        Friend Shared Function SplitMenu(ByVal strip As ToolStrip) As ToolStripItemCollection
            Return strip.Items
        End Function

    End Class

    Friend NotInheritable Class ProjectDictionary

        Friend Shared Sub SplitMenu(ByVal cari As Class_SQL_Cari, ByVal id As Long, ByVal column As String, ByVal amount As String, ByVal add As Boolean)
            cari.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(id, column, amount, add)
        End Sub

    End Class

    Friend NotInheritable Class ProjectLayout

        Friend Shared Sub SplitMenu(ByVal control As Object, ByVal value As String)
            control.Text = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectProvider

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.Panel_Ana
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Integer)
            control.TabIndex = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As AnchorStyles)
            control.Anchor = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectStack

        Friend Shared Function SplitMenu() As Label
            Return New Label()
        End Function

    End Class

End Namespace
