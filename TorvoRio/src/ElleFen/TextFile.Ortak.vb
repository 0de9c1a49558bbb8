Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TextFileCollection

        Friend Shared Function SplitMenu(ByVal type As Type) As System.ComponentModel.ComponentResourceManager
            Return New System.ComponentModel.ComponentResourceManager(type)
        End Function

    End Class

    Friend NotInheritable Class TextFileFactory

        Friend Shared Function SplitMenu() As Button
            Return New Button()
        End Function

    End Class

    Friend NotInheritable Class TextFileLayout

        Friend Shared Sub SplitMenu(ByVal banka As Class_SQL_Banka, ByVal id As Long, ByVal column As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal cikan As String, ByVal bankaId As Long, ByVal bankaKodu As String, ByVal bankaAdi As String)
            banka.BANKA_HAREKET_CIKIS_GUNCELLE(id, column, tarih, islemNo, islemTuru, aciklama, cikan, bankaId, bankaKodu, bankaAdi)
        End Sub

    End Class

    Friend NotInheritable Class TextFileQueue

        Friend Shared Sub SplitMenu(ByVal list As ListControl, ByVal value As Boolean)
            list.FormattingEnabled = value
        End Sub

    End Class

    Friend NotInheritable Class TextFileService

        Friend Shared Function SplitMenu(ByVal combo As ComboBox) As ComboBox.ObjectCollection
            Return combo.Items
        End Function

    End Class

    Friend NotInheritable Class TextFileSet

        Friend Shared Function SplitMenu(ByVal text As String) As Date
            Return CDate(text)
        End Function

    End Class

    Friend NotInheritable Class TextFileStackConditionTable

        Friend Shared Function SplitMenu() As TabControl
            Return New TabControl()
        End Function

    End Class

    Friend NotInheritable Class TextFileTable

        Friend Shared Function SplitMenu(ByVal value As Date) As Integer
            Return value.Year
        End Function

    End Class

End Namespace
