Namespace ElleFen

    Friend NotInheritable Class DiskManager

        Friend Shared Function SplitMenu(ByVal cell As DataGridViewCell) As Object
            Return cell.Value
        End Function

    End Class

    Friend NotInheritable Class DiskOptions

        Friend Shared Function SplitMenu() As CheckBox
            Return New CheckBox()
        End Function

    End Class

    Friend NotInheritable Class DiskStack

        Friend Shared Function SplitMenu(ByVal controls As Control.ControlCollection, ByVal index As Integer) As Control
            Return controls(index)
        End Function

    End Class

    Friend NotInheritable Class DiskStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal value As Byte, ByVal format As String, ByVal provider As IFormatProvider) As String
            Return value.ToString(format, provider)
        End Function

    End Class

    Friend NotInheritable Class DiskTree

        Friend Shared Function SplitMenu(ByVal row As DataGridViewRow) As DataGridViewCellCollection
            Return row.Cells
        End Function

    End Class

End Namespace
