Namespace ElleFen

    Friend NotInheritable Class WindowListConditionTable

        Friend Shared Function SplitMenu() As TabPage
            Return New TabPage()
        End Function

    End Class

    Friend NotInheritable Class WindowManager

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.RAPOR_GUNSONU_ARA) As CheckBox
            Return form.CheckBox_KasaToplamlari
        End Function

    End Class

End Namespace
