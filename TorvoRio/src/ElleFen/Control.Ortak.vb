Namespace ElleFen

    Partial Friend NotInheritable Class ControlAttributeConditionTable

        Friend Shared Function SplitMenu(ByVal rights As TorvoRio.Class_KullaniciYetki) As Boolean
            Return rights.CARI_GORME
        End Function

    End Class

    Partial Friend NotInheritable Class ControlConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal style As DataGridViewCellStyle)
            grid.RowHeadersDefaultCellStyle = style
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlEditorConditionTable

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.ControlText
        End Function

    End Class

    Partial Friend NotInheritable Class ControlInvoker

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As DataGridViewContentAlignment)
            style.Alignment = value
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal listeners As List(Of ActionProvider.IconScope)) As Integer
            Return listeners.Count
        End Function

    End Class

    Partial Friend NotInheritable Class ControlScope

        Friend Shared Sub SplitMenu(ByVal toolTip As ToolTip, ByVal control As Control, ByVal caption As String)
            toolTip.SetToolTip(control, caption)
        End Sub

    End Class

    Partial Friend NotInheritable Class ControlSet

        Friend Shared Function SplitMenu() As System.ComponentModel.Container
            Return New System.ComponentModel.Container()
        End Function

    End Class

    Partial Friend NotInheritable Class ControlToken

        Friend Shared Sub SplitMenu(ByVal lockObject As Object, ByRef lockTaken As Boolean)
            System.Threading.Monitor.Enter(lockObject, lockTaken)
        End Sub

    End Class

End Namespace
