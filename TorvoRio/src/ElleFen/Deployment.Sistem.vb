Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentEditor

        Friend Shared Function SplitMenu(ByVal path As String) As Long
            Return FileLen(path)
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentOptions

        Friend Shared Function SplitMenu(ByVal form As AYARLAR) As DC_COMBO
            Return form.Combo_OdemeYapilacakBanka
        End Function

    End Class

End Namespace
