Imports TorvoRio

Namespace ElleFen

    Partial Class PageContext

        Friend Shared Sub ClearContext(ByVal control As Object, ByVal value As Boolean)
            control.KONTROLFOCUSED = value
        End Sub

    End Class

    Partial Class PageDictionaryToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Label)
            form.LBL_TOPLAMKAYIT = value
        End Sub

    End Class

    Partial Class PageEditorToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.SonBirHaftadakiHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Class PageLoaderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_VADE = value
        End Sub

    End Class

    Friend NotInheritable Class PageSetProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label10
        End Function

    End Class

    Friend NotInheritable Class PageStackConditionTable

        Friend Shared Function SplitMenu() As NumericUpDown
            Return New NumericUpDown()
        End Function

    End Class

End Namespace
