Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PluginContext

        Friend Shared Sub SplitMenu(ByVal form As ContainerControl, ByVal value As AutoScaleMode)
            form.AutoScaleMode = value
        End Sub

    End Class

    Friend NotInheritable Class PluginDictionary

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As Object)
            list.SelectedValue = value
        End Sub

    End Class

    Friend NotInheritable Class PluginHelper

        Friend Shared Sub SplitMenu(ByVal cari As Class_SQL_Cari, ByVal id As Long, ByVal column As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal borc As String, ByVal cariId As Long, ByVal cariKodu As String, ByVal cariUnvani As String)
            cari.CARI_HAREKET_BORC_GUNCELLE(id, column, tarih, islemNo, islemTuru, aciklama, borc, cariId, cariKodu, cariUnvani)
        End Sub

    End Class

    Friend NotInheritable Class PluginSetConditionTable

        Friend Shared Function SplitMenu() As DateTimePicker
            Return New DateTimePicker()
        End Function

    End Class

    Friend NotInheritable Class PluginSettingsToolboxLayout

        Friend Shared Function SplitMenu(ByVal e As DataGridViewCellEventArgs) As Integer
            Return e.RowIndex
        End Function

    End Class

    Friend NotInheritable Class PluginStream

        Friend Shared Function SplitMenu(ByVal text As String) As Double
            Return CDbl(text)
        End Function

    End Class

End Namespace
