Namespace ElleFen

    Friend NotInheritable Class Partition

        Friend Shared Function SplitMenu(ByVal cells As DataGridViewCellCollection, ByVal column As Object) As DataGridViewCell
            Return cells(column)
        End Function

    End Class

    Friend NotInheritable Class PartitionInvoker

        Friend Shared Function SplitMenu(ByVal rows As DataRowCollection, ByVal index As Integer) As DataRow
            Return rows(index)
        End Function

    End Class

    Friend NotInheritable Class PartitionScope

        Friend Shared Sub SplitMenu(ByVal control As Object, ByVal value As String)
            control.Text = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Point)
            control.Location = value
        End Sub

    End Class

    Friend NotInheritable Class PartitionTable

        Friend Shared Function SplitMenu(ByVal prompt As Object, ByVal buttons As MsgBoxStyle, ByVal title As Object) As MsgBoxResult
            Return MsgBox(prompt, buttons, title)
        End Function

    End Class

    ''' <summary>
    ''' The expense payment screen's shared selection: the expense and how the payment is made,
    ''' set by the caller before the window opens.
    ''' </summary>
    Friend NotInheritable Class PartitionType
        Friend Shared nextVersion As Long
        Friend Shared cak As Byte
        Friend Shared cal As TemplateConverter
        Friend Shared cap As Integer
        Friend Enum TemplateConverter
            nextVersion
        End Enum
    End Class

End Namespace
