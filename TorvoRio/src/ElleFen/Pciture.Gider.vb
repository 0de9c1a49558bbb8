Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PcitureContextConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ToolStripMenuItem)
            form.EnDusukTutarToolStripMenuItem = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PcitureListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.BTN_EKLE = value
        End Sub

    End Class

    Partial Friend NotInheritable Class PcitureOptions

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As Button
            Return form.Button_BankaSec
        End Function

    End Class

    Partial Friend NotInheritable Class PcitureOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripMenuItem
            Return form.MenuButton_Kasa_Tahsilat_Odeme
        End Function

    End Class

    Partial Friend NotInheritable Class PcitureSettings

        Friend Shared Function SplitMenu(ByVal form As GIDER_GOSTER) As CheckBox
            Return form.Check_OtomatikOdemeYap
        End Function

    End Class

    Partial Friend NotInheritable Class PcitureSettingsConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As DataGridViewTextBoxColumn
            Return form.C_Tutar
        End Function

    End Class

End Namespace
