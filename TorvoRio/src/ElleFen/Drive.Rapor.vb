Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class DriveContextToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As FORM_GRID_DIZAYN)
            form.Hide()
        End Sub

    End Class

    Friend NotInheritable Class DriveInfo

        Friend Shared Function SplitMenu(ByVal form As RAPOR_KARZARAR_ANALIZ) As BalonBilgi
            Return form.Balon6_Ay_7
        End Function

    End Class

End Namespace
