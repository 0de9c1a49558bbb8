Namespace ElleFen

    Friend NotInheritable Class Connection

        Friend Shared Sub SplitMenu(ByVal textBox As TextBoxBase, ByVal value As Integer)
            textBox.MaxLength = value
        End Sub

    End Class

    Friend NotInheritable Class ConnectionInfo

        Friend Shared Function SplitMenu(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Boolean
            Return Microsoft.VisualBasic.CompilerServices.Operators.ConditionalCompareObjectEqual(left, right, textCompare)
        End Function

    End Class

    Friend NotInheritable Class ConnectionListPartitionSettings

        Friend Shared Function SplitMenu(ByVal checkRemote As ActivityService.StoreDesigner, ByVal hProcess As IntPtr, ByRef debuggerPresent As Integer) As Integer
            Return checkRemote.Invoke(hProcess, debuggerPresent)
        End Function

    End Class

    Friend NotInheritable Class ConnectionManager

        Friend Shared Sub ClearContext(ByVal textBox As TorvoRio.DC_TEXT, ByVal value As Boolean)
            textBox.KONTROLFOCUSED = value
        End Sub

    End Class

    Friend NotInheritable Class ConnectionSet

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As Object)
            list.DataSource = value
        End Sub

    End Class

    Friend NotInheritable Class ConnectionSite

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Banka, ByVal TARIH As String, ByVal ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal CIKAN As String, ByVal BANKA_ID As Long, ByVal BANKA_KODU As String, ByVal BANKA_ADI As String)
            sql.BANKA_HAREKET_KAYIT_CIKIS_EKLE(TARIH, ISLEM_NO, ISLEM_TURU, ACIKLAMA, CIKAN, BANKA_ID, BANKA_KODU, BANKA_ADI)
        End Sub

    End Class

    Friend NotInheritable Class ConnectionToken

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As DockStyle)
            control.Dock = value
        End Sub

    End Class

End Namespace
