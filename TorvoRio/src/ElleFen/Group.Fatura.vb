Namespace ElleFen

    Friend NotInheritable Class GroupFactoryToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridViewTextBoxColumn
            Return form.C_NUMARASI
        End Function

    End Class

    Friend NotInheritable Class GroupInfo

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As DataGridView
            Return form.DGV_FATURA
        End Function

    End Class

    Friend NotInheritable Class GroupInvokerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal fatura As TorvoRio.Cls_Fatura, ByVal satir As Integer)
            fatura.FATURA_HESAPLA(satir)
        End Sub

    End Class

    Friend NotInheritable Class GroupResolverToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As ContextManager)
            form.VSeperator1 = value
        End Sub

    End Class

    Friend NotInheritable Class GroupServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As TorvoRio.FATURA_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_NUMARASI = value
        End Sub

    End Class

    Friend NotInheritable Class GroupStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_Cek_Tahsilat_Odeme
        End Function

    End Class

    Friend NotInheritable Class GroupTokenPartitionSettings

        Friend Shared Function SplitMenu(ByVal left As Object, ByVal right As Object) As Object
            Return Microsoft.VisualBasic.CompilerServices.Operators.SubtractObject(left, right)
        End Function

    End Class

End Namespace
