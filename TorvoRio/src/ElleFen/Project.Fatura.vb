Namespace ElleFen

    Friend NotInheritable Class ProjectDesigner

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_HAREKET) As TorvoRio.DC_COMBO
            Return form.Combo_Kasa1
        End Function

    End Class

    Friend NotInheritable Class ProjectHelperToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As Button)
            form.Button_FaturaEkle = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ContextManager)
            form.VSeperator4 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ProjectSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_IptalSil
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridViewTextBoxColumn
            Return form.C_TARIH
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectSet

        Friend Shared Function SplitMenu(ByVal left As Object, ByVal right As Object) As Object
            Return Microsoft.VisualBasic.CompilerServices.Operators.AddObject(left, right)
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectSettingsPartitionSettings

        Friend Shared Function SplitMenu(ByVal code As Integer) As Char
            Return ChrW(code)
        End Function

    End Class

    Partial Friend NotInheritable Class ProjectTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator5 = value
        End Sub

    End Class

End Namespace
