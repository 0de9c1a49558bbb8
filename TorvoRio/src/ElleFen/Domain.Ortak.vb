Namespace ElleFen

    Friend NotInheritable Class DomainAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As String)
            column.HeaderText = value
        End Sub

    End Class

    Friend NotInheritable Class DomainInfo

        Friend Shared Sub SplitMenu(ByVal row As DataRow, ByVal columnName As String, ByVal value As Object)
            row(columnName) = value
        End Sub

    End Class

    Friend NotInheritable Class DomainSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Boolean)
            grid.ReadOnly = value
        End Sub

    End Class

    Friend NotInheritable Class DomainServiceConditionTable

        Friend Shared Function SplitMenu(ByVal rights As TorvoRio.Class_KullaniciYetki) As Boolean
            Return rights.CARI_ISLEM
        End Function

    End Class

    Friend NotInheritable Class DomainSettings

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As String)
            list.DisplayMember = value
        End Sub

    End Class

    Friend NotInheritable Class DomainSiteToolboxLayout

        Friend Shared Function SplitMenu(ByVal color As Color) As Byte
            Return color.G
        End Function

    End Class

    Friend NotInheritable Class DomainStack

        Friend Shared Function SplitMenu(ByVal left As String, ByVal right As String, ByVal textCompare As Boolean) As Integer
            Return Microsoft.VisualBasic.CompilerServices.Operators.CompareString(left, right, textCompare)
        End Function

    End Class

    Friend NotInheritable Class DomainTreeConditionTable

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal style As DataGridViewCellStyle)
            column.DefaultCellStyle = style
        End Sub

    End Class

    Friend NotInheritable Class DomainType

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView)
            grid.ClearSelection()
        End Sub

    End Class

End Namespace
