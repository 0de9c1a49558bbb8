Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class ReferenceFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_Odenen = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ReferenceHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As Button)
            form.BTN_MENU = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ReferenceOptions

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As Label
            Return form.Label1
        End Function

    End Class

    Partial Friend NotInheritable Class ReferenceOptionsConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator15
        End Function

    End Class

    Partial Friend NotInheritable Class ReferenceSerializerConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Button
            Return form.BTN_MENU
        End Function

    End Class

    Partial Friend NotInheritable Class ReferenceStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As System.ComponentModel.Component)
            form.Component6 = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ReferenceTree

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_HAREKET_EKLE) As DateTimePicker
            Return form.DT_SAAT
        End Function

    End Class

    Partial Friend NotInheritable Class ReferenceTreeConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As Label
            Return form.LBL_HAREKETSAYISI
        End Function

    End Class

End Namespace
