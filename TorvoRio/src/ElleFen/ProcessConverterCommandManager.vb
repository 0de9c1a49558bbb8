' Returns the RuntimeTypeHandle of TorvoRio.Fatura_Ekle, fixed at compile time through GetType.
Namespace ElleFen
Friend NotInheritable Class ProcessConverterCommandManager
    Friend Shared Function SplitMenu() As System.RuntimeTypeHandle
        Return GetType(TorvoRio.Fatura_Ekle).TypeHandle
    End Function
End Class
End Namespace
