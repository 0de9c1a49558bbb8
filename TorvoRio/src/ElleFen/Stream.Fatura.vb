Namespace ElleFen

    Friend NotInheritable Class StreamConverterToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.SonİkiHaftadakiFaturalarToolStripMenuItem
        End Function

    End Class

    Friend NotInheritable Class StreamLayout

        Friend Shared Function SplitMenu(ByVal value As Char) As Integer
            Return AscW(value)
        End Function

    End Class

    Friend NotInheritable Class StreamLayoutToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ContextMenuStrip
            Return form.ContextMenuStrip3
        End Function

    End Class

    Friend NotInheritable Class StreamServiceToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_COMBO
            Return form.Combo_Kdv
        End Function

    End Class

    Friend NotInheritable Class StreamStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As RadioButton
            Return form.Option_1SatisFiyati
        End Function

    End Class

    Friend NotInheritable Class StreamTree

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As DateTimePicker
            Return form.DT_TARIH
        End Function

    End Class

End Namespace
