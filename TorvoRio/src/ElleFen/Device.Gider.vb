Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeviceFactory

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As Label
            Return form.Label_ToplamYapilanOdemeSayisi
        End Function

    End Class

    Partial Friend NotInheritable Class DeviceFactoryConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator9
        End Function

    End Class

    Partial Friend NotInheritable Class DeviceLayout

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As DCF_TEXT
            Return form.Text_YillikAy
        End Function

    End Class

    Partial Friend NotInheritable Class DeviceLayoutConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.SonİkiHaftakiHareketlerToolStripMenuItem
        End Function

    End Class

    Partial Friend NotInheritable Class DeviceSerializerConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirHaftakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
