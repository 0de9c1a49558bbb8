Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class FormContextConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ToolStripSeparator
            Return form.ToolStripSeparator15
        End Function

    End Class

    Friend NotInheritable Class FormConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.MenuButton_CariGonderilenHavale = value
        End Sub

    End Class

    Friend NotInheritable Class FormEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_Sirala = value
        End Sub

    End Class

    Friend NotInheritable Class FormEventArgsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKET_EKLE, ByVal value As DC_COMBO)
            form.Combo_Kasa = value
        End Sub

    End Class

    Friend NotInheritable Class FormInfoConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As DataGridViewTextBoxColumn
            Return form.C_ID
        End Function

    End Class

    Friend NotInheritable Class FormInvokerConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As ElleFen.ContextManager
            Return form.VSeperator1
        End Function

    End Class

    Friend NotInheritable Class FormLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKETLER) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

    Friend NotInheritable Class FormLoaderConditionTable

        Friend Shared Sub SplitMenu(ByVal form As KASA_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirAydakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class FormResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.Visible = value
        End Sub

    End Class

    Friend NotInheritable Class FormScopeConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As Label)
            form.Label7 = value
        End Sub

    End Class

    Friend NotInheritable Class FormServiceConditionTable

        Friend Shared Sub SplitMenu(ByVal form As BANKA_HAREKETLER, ByVal value As ToolStripMenuItem)
            form.ÖnceEnYüksekGirenTutarToolStripMenuItem = value
        End Sub

    End Class

    Friend NotInheritable Class FormSiteConditionTable

        Friend Shared Function SplitMenu(ByVal form As BANKA_HAREKET_EKLE) As Button
            Return form.Button_BankaSec
        End Function

    End Class

End Namespace
