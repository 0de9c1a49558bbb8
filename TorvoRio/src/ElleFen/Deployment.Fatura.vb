Namespace ElleFen

    Partial Friend NotInheritable Class DeploymentAttribute

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.TEXT1
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.Button_Iptal_Sil
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As TorvoRio.DC_TEXT
            Return form.Text_VergiNo
        End Function

    End Class

End Namespace
