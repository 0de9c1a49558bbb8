Namespace ElleFen

    Friend NotInheritable Class AssemblyCollectionToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.Button_DetayliAra = value
        End Sub

    End Class

    Friend NotInheritable Class AssemblyDesignerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator6
        End Function

    End Class

    Friend NotInheritable Class AssemblyTree

        Friend Shared Function SplitMenu(ByVal left As Object, ByVal right As Object) As Object
            Return Microsoft.VisualBasic.CompilerServices.Operators.MultiplyObject(left, right)
        End Function

    End Class

End Namespace
