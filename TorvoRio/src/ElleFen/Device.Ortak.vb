Namespace ElleFen

    Friend NotInheritable Class DeviceResolver

        Friend Shared Function SplitMenu(ByVal value As Long) As String
            Return CStr(value)
        End Function

    End Class

    Friend NotInheritable Class DeviceService

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Integer)
            control.TabIndex = value
        End Sub

    End Class

    Friend NotInheritable Class DeviceTypeConditionTable

        Friend Shared Sub SplitMenu(ByVal design As TorvoRio.Class_FormDizayn, ByVal form As System.Windows.Forms.Form)
            design.FORM_ACILIRKEN_AYARLAR(form)
        End Sub

    End Class

End Namespace
