Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PaneTokenToolboxLayout

        Friend Shared Function SplitMenu() As Integer
            Return System.Runtime.InteropServices.Marshal.GetLastWin32Error()
        End Function

    End Class


    Friend NotInheritable Class PaneDesigner

        Friend Shared Function SplitMenu(ByVal cekSenet As Class_SQL_CekSenet) As Long
            Return cekSenet.CEK_SENET_ID_AL
        End Function

    End Class

    Friend NotInheritable Class PaneInvoker

        Friend Shared Sub SplitMenu(ByVal banka As Class_SQL_Banka, ByVal id As String, ByVal column As String)
            banka.BANKA_HAREKET_SIL(id, column)
        End Sub

    End Class

    Friend NotInheritable Class PaneOptions

        Friend Shared Function SplitMenu(ByVal button As ButtonBase) As FlatButtonAppearance
            Return button.FlatAppearance
        End Function

    End Class

    Friend NotInheritable Class PaneSettings

        Friend Shared Function SplitMenu(ByVal text As String) As Short
            Return CShort(text)
        End Function

    End Class

End Namespace
