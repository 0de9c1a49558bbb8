Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DockingPaneSerializerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As TextBox
            Return form.TXT_FIRMA_TELEFONU
        End Function

    End Class

End Namespace
