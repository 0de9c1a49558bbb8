' Returns the RuntimeTypeHandle of TorvoRio.FATURA_ISLEM_EKLE, which is the same value on every
' call.
Namespace ElleFen
Friend NotInheritable Class AssistantSetPartitionSettings

    Friend Shared Function SplitMenu() As RuntimeTypeHandle
        Return GetType(TorvoRio.FATURA_ISLEM_EKLE).TypeHandle
    End Function

End Class
End Namespace
