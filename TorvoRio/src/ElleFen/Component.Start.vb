Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ComponentDesignerPartitionSettings

        Friend Shared Function SplitMenu(ByVal grid As DataGridView, ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal cutOverflow As Boolean) As Rectangle
            Return grid.GetCellDisplayRectangle(columnIndex, rowIndex, cutOverflow)
        End Function

    End Class

    Friend NotInheritable Class ComponentResolverToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As ComboBox
            Return form.COMBO_FIRMA_ILI
        End Function

    End Class

    Friend NotInheritable Class ComponentSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Boolean
            Return bilgi.CEKSENETVADE_KONTROL_YUKLE()
        End Function

    End Class

    Friend NotInheritable Class ComponentSet

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.BUTTON_FATURADURUMBILGI
        End Function

    End Class

    Friend NotInheritable Class ComponentSettingsToolboxLayout

        Friend Shared Sub ClearContext(ByVal form As Form, ByVal value As Boolean)
            form.TopMost = value
        End Sub

    End Class

    Friend NotInheritable Class ComponentSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_Banka
        End Function

    End Class

    Friend NotInheritable Class ComponentStackToolboxLayout

        Friend Shared Sub ClearContext(ByVal form As ANA)
            form.Close()
        End Sub

    End Class

    Friend NotInheritable Class ComponentTreePartitionSettings

        Friend Shared Sub SplitMenu(ByVal timer As Timer)
            timer.Start()
        End Sub

    End Class

End Namespace
