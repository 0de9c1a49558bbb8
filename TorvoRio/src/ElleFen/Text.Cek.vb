Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TextFileContextProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label20
        End Function

    End Class

    Friend NotInheritable Class TextFileDictionary

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_BankaHesapNo
        End Function

    End Class

    Friend NotInheritable Class TextFileServiceToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.MenuButton_KasadanIslemYap = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As Button)
            form.Button_Goster = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileTokenProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As DC_TEXT)
            form.Text_Borclu_Adres = value
        End Sub

    End Class

    Friend NotInheritable Class TextOps

        Friend Shared Function Normalize(ByVal value As Date) As String
            Return CStr(value)
        End Function

        Friend Shared Function Join(ByVal first As Object, ByVal second As Object) As String
            Return String.Concat(first, second)
        End Function

        Friend Shared Function Join3(ByVal first As String, ByVal second As String, ByVal third As String) As String
            Return String.Concat(first, second, third)
        End Function

    End Class

    Friend NotInheritable Class TextResources

        Friend Shared Function GetText(ByVal key As Integer) As String
            Return NodeService.SplitMenu(key)
        End Function

    End Class

End Namespace
