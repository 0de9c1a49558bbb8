Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class Server

        Friend Shared Function SplitMenu(ByVal value As Double) As String
            Return CStr(value)
        End Function

    End Class

    Friend NotInheritable Class ServerAttribute

        Friend Shared Sub SplitMenu(ByVal form As Control, ByVal value As Color)
            form.BackColor = value
        End Sub

    End Class

    Friend NotInheritable Class ServerInfo

        Friend Shared Function SplitMenu(ByVal value As Object) As Date
            Return CDate(value)
        End Function

    End Class

    Friend NotInheritable Class ServerManagerConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripItem, ByVal value As String)
            item.Text = value
        End Sub

    End Class

    Friend NotInheritable Class ServerOptions

        Friend Shared Sub SplitMenu(ByVal cari As Class_SQL_Cari, ByVal id As Long, ByVal column As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal alacak As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            cari.CARI_HAREKET_ALACAK_GUNCELLE(id, column, tarih, islemNo, islemTuru, aciklama, alacak, cariId, cariKodu, cariUnvani)
        End Sub

    End Class

    Friend NotInheritable Class ServerProvider

        Friend Shared Sub SplitMenu(ByVal form As Control, ByVal handler As KeyEventHandler)
            AddHandler form.KeyDown, handler
        End Sub

    End Class

    Friend NotInheritable Class ServerStackConditionTable

        Friend Shared Sub SplitMenu(ByVal keys As String)
            SendKeys.Send(keys)
        End Sub

    End Class

End Namespace
