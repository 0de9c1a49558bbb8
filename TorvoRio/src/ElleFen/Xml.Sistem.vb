Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class XmlFileSet

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As Label
            Return form.Label_Yedekleme_Yol
        End Function

    End Class

End Namespace
