Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class BitmapCollection

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DateTimePicker
            Return form.DT_GUNLUKSAAT
        End Function

    End Class

    Partial Friend NotInheritable Class BitmapCollectionConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Tanimlar
        End Function

    End Class

    Partial Friend NotInheritable Class BitmapQueue

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_EnDusukOdenenTutar
        End Function

    End Class

    Partial Friend NotInheritable Class BitmapQueueConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator10
        End Function

    End Class

End Namespace
