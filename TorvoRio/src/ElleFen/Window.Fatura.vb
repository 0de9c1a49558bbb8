Namespace ElleFen

    Friend NotInheritable Class Window

        Friend Shared Function SplitMenu(ByVal control As Control) As Control.ControlCollection
            Return control.Controls
        End Function

    End Class

    Friend NotInheritable Class WindowLoaderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Yazdir = value
        End Sub

    End Class

    Friend NotInheritable Class WindowSetToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.Button_Goster = value
        End Sub

    End Class

    Friend NotInheritable Class WindowToken

        Friend Shared Function SplitMenu(ByVal value As Object) As Boolean
            Return Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(value)
        End Function

    End Class

End Namespace
