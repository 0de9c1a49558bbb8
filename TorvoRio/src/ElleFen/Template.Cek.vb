Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TemplateDictionaryProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label15
        End Function

    End Class

    Friend NotInheritable Class TemplateEditorToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator10 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateInfoProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Button
            Return form.Button_Kaydet
        End Function

    End Class

    Friend NotInheritable Class TemplateLoaderToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.MenuButton_AlinanCek
        End Function

    End Class

    Friend NotInheritable Class TemplateServiceProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label15 = value
        End Sub

    End Class

    Friend NotInheritable Class TemplateSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.BTN_MENU = value
        End Sub

    End Class

End Namespace
