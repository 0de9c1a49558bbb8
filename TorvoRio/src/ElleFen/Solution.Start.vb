Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SolutionCollection

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_HAREKET_EKLE) As Control
            Return form.LABEL_FORMBILGI
        End Function

    End Class

End Namespace
