Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class WindowLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As TextBox
            Return form.TXT_FIRMA_UNVANI
        End Function

    End Class

End Namespace
