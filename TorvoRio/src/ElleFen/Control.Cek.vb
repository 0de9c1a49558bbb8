Imports TorvoRio

Namespace ElleFen

    Partial Class ControlConverterProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As TabPage)
            form.TabPage_BankaBilgi = value
        End Sub

    End Class

    Partial Class ControlDesignerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ContextManager
            Return form.VSeperator2
        End Function

    End Class

    Partial Class ControlEditorProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As Label)
            form.Label4 = value
        End Sub

    End Class

    Friend NotInheritable Class ControlOps

        Friend Shared Function GetText(ByVal combo As ComboBox) As Object
            Return combo.SelectedValue
        End Function

        Friend Shared Function GetSelectedValue(ByVal combo As ComboBox) As String
            Return combo.Text
        End Function

        Friend Shared Function GetValueText(ByVal control As Control) As String
            Return control.Text
        End Function

        Friend Shared Function GetEditValue(ByVal control As NumericUpDown) As Decimal
            Return control.Value
        End Function

    End Class

End Namespace
