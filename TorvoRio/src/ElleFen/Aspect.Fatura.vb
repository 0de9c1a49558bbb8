Namespace ElleFen

    Friend NotInheritable Class AspectContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator3 = value
        End Sub

    End Class

    Friend NotInheritable Class AspectFactoryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class AspectQueue

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_CekSenet, ByVal id As Long, ByVal column As String, ByVal sil As Boolean)
            sql.CEK_SENET_SIL(id, column, sil)
        End Sub

    End Class

    Friend NotInheritable Class AspectToolboxLayout

        Friend Shared Sub SplitMenu(ByVal rows As DataGridViewRowCollection, ByVal index As Integer)
            rows.RemoveAt(index)
        End Sub

    End Class

End Namespace
