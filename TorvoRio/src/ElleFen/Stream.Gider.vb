Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class StreamEditorConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripSeparator)
            form.ToolStripSeparator10 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class StreamLoader

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As Button
            Return form.Button_KasaSec
        End Function

    End Class

    Partial Friend NotInheritable Class StreamLoaderConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.AlfabetikZAToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class StreamSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.BTN_YAZDIR
        End Function

    End Class

End Namespace
