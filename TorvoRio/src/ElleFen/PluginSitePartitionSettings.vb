' Casts its Object argument to FastReport DataFooterBand with DirectCast; other types throw.
Namespace ElleFen
Friend NotInheritable Class PluginSitePartitionSettings
    Friend Shared Function SplitMenu(e As Object) As FastReport.DataFooterBand
        Return DirectCast(e, FastReport.DataFooterBand)
    End Function
End Class
End Namespace
