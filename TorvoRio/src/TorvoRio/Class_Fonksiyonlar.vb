Namespace TorvoRio
''' <summary>
''' Runs a statement of the receipt printer; the stored-procedure name it carries for another database
''' server is not used, the statement runs as it is.
''' </summary>
Friend NotInheritable Class Class_Fonksiyonlar
    Friend Shared Function _SQL_Execute_DataSet(ByVal PROSEDUR As String, ByVal SQL As String) As DataSet
        Return ElleFen.SelectionLoader.doj.SORGU(SQL)
    End Function
End Class

''' <summary>
''' A receipt's data set joins the list of data the receipt design gets, as XML.
''' </summary>
Friend Module ListeUzantilari
    <Runtime.CompilerServices.Extension()>
    Friend Sub _FragmentQuery(ByVal LISTE As List(Of String), ByVal VERI As DataSet)
        LISTE.Add(VERI.GetXml())
    End Sub
End Module
End Namespace
