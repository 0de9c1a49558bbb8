Namespace ElleFen

    Friend NotInheritable Class TemplateEditorProjectScope

        Friend Shared Function SplitMenu(ByVal rights As TorvoRio.Class_KullaniciYetki) As Boolean
            Return rights.RAPOR_YAZDIR
        End Function

    End Class

End Namespace
