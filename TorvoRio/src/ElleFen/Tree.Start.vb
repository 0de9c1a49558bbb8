Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TreeNodeEditorToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As TextBox
            Return form.TXT_FIRMA_VERGI_NO
        End Function

    End Class

    Friend NotInheritable Class TreeNodeListPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_Stok
        End Function

    End Class

    Friend NotInheritable Class TreeNodeQueue

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.BUTTON_CEKSENETBILGI
        End Function

    End Class

    Friend NotInheritable Class TreeNodeToolboxLayout

        Friend Shared Function SplitMenu() As Color
            Return Color.White
        End Function

    End Class

End Namespace
