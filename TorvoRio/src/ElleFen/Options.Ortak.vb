Namespace ElleFen

    Partial Friend NotInheritable Class OptionsAttribute

        Friend Shared Sub SplitMenu(ByVal banka As TorvoRio.Class_SQL_Banka, ByVal id As Long, ByVal column As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal aciklama As String, ByVal giren As String, ByVal bankaId As Long, ByVal bankaKodu As String, ByVal bankaAdi As String)
            banka.BANKA_HAREKET_GIRIS_GUNCELLE(id, column, tarih, islemNo, islemTuru, aciklama, giren, bankaId, bankaKodu, bankaAdi)
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsDesigner

        Friend Shared Function SplitMenu(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer) As Color
            Return Color.FromArgb(red, green, blue)
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsLoader

        Friend Shared Function SplitMenu(ByVal value As Date) As Integer
            Return value.Day
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsManager

        Friend Shared Function SplitMenu(ByVal dataSet As DataSet) As DataTableCollection
            Return dataSet.Tables
        End Function

    End Class

    Partial Friend NotInheritable Class OptionsQueue

        Friend Shared Sub SplitMenu(ByVal target As Object, ByVal value As Boolean)
            target.Enabled = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsSerializer

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
            form.ShowInTaskbar = value
        End Sub

    End Class

    Partial Friend NotInheritable Class OptionsTable

        Friend Shared Function SplitMenu(ByVal control As Object) As String
            Return control.Text
        End Function

    End Class

End Namespace
