Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFileAttributeConditionTable

        Friend Shared Sub SplitMenu(ByVal textBox As TextBoxBase, ByVal value As Boolean)
            textBox.Multiline = value
        End Sub

    End Class

    Friend NotInheritable Class XmlFileConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal viewer As Class_Kayit_Yeni, ByVal text As String, ByVal kind As Class_KayitGoster.MUDAHALE_TIPI, ByVal code As Long)
            viewer.MUDAHALE_KAYDET(text, kind, code)
        End Sub

    End Class

    Friend NotInheritable Class XmlFileEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal column As DataGridViewColumn, ByVal value As String)
            column.Name = value
        End Sub

    End Class

    Partial Friend NotInheritable Class XmlFileStream

        Friend Shared Sub SplitMenu(ByVal toolTip As ToolTip, ByVal value As Integer)
            toolTip.AutoPopDelay = value
        End Sub

    End Class

End Namespace
