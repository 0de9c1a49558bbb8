Namespace ElleFen

    Friend NotInheritable Class ContextCollection

        Friend Shared Sub SplitMenu(ByVal label As Label, ByVal value As ContentAlignment)
            label.TextAlign = value
        End Sub

    End Class

    Friend NotInheritable Class ContextConverter

        Friend Shared Function SplitMenu() As Color
            Return Color.DimGray
        End Function

    End Class

    Friend NotInheritable Class ContextEditor

        Friend Shared Function SplitMenu() As ArrayList
            Return New ArrayList()
        End Function

    End Class

    Friend NotInheritable Class ContextInfo

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form)
            form.Show()
        End Sub

    End Class

    Friend NotInheritable Class ContextProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal panel As Panel, ByVal value As BorderStyle)
            panel.BorderStyle = value
        End Sub

    End Class

    Friend NotInheritable Class ContextSet

        Friend Shared Function SplitMenu(ByVal table As DataTable) As DataRow
            Return table.NewRow()
        End Function

    End Class

    Friend NotInheritable Class ContextStack

        Friend Shared Function SplitMenu(ByVal value As Date, ByVal format As Microsoft.VisualBasic.DateFormat) As String
            Return FormatDateTime(value, format)
        End Function

    End Class

    Partial Friend NotInheritable Class ContextStreamConditionTable

        Friend Shared Function SplitMenu(ByVal rights As TorvoRio.Class_KullaniciYetki) As Boolean
            Return rights.KASA_HAREKET_SILME
        End Function

    End Class

    Partial Friend NotInheritable Class ContextTokenToolboxLayout

        Friend Shared Function SplitMenu(ByVal listeners As List(Of ActionProvider.IconScope), ByVal listener As ActionProvider.IconScope) As Boolean
            Return listeners.Contains(listener)
        End Function

    End Class

End Namespace
