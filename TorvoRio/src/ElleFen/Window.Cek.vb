Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class WindowEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator6
        End Function

    End Class

    Friend NotInheritable Class WindowFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal kayit As Class_Kayit_Yeni, ByVal islemKodu As String) As DataSet
            Return kayit.ID_AL(islemKodu)
        End Function

    End Class

    Friend NotInheritable Class WindowStreamToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Label
            Return form.LABEL_FORMBILGI
        End Function

    End Class

End Namespace
