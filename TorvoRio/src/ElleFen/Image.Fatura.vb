Namespace ElleFen

    Friend NotInheritable Class ImageFactoryPartitionSettings

        ' Closing a dialog is hiding it: ShowDialog returns once the form is no longer visible.
        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

    Friend NotInheritable Class ImageInvokerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirYıldakiFaturalarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class ImageOptionsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Label
            Return form.LBL_TOPLAMFATURA
        End Function

    End Class

    Friend NotInheritable Class ImageTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Friend NotInheritable Class ImageTokenConditionTable

        Friend Shared Sub SplitMenu(ByVal controls As Control.ControlCollection, ByVal control As Control)
            controls.Remove(control)
        End Sub

    End Class

End Namespace
