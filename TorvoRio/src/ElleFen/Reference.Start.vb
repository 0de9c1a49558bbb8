Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ReferenceEditor

        Friend Shared Function SplitMenu(ByVal path As String, ByVal style As AppWinStyle, ByVal wait As Boolean, ByVal timeout As Integer) As Integer
            Return Shell(path, style, wait, timeout)
        End Function

    End Class

    Friend NotInheritable Class ReferenceProviderPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Integer
            Return bilgi.FATURADURUMBACKCOLOR
        End Function

    End Class

    Friend NotInheritable Class ReferenceSerializer

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.P_ANA_FATURADURUMBILGI
        End Function

    End Class

    Friend NotInheritable Class ReferenceSettingsPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As BASLA, ByVal value As ProgressBar)
            form.ProgressBar1 = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceStack

        Friend Shared Function ClearContext(ByVal dizayn As Class_DataGrid_Dizayn) As DataSet
            Return dizayn.RAPOR_BANKA_BAKIYELER_LISTESI_DIZAYN_OKU()
        End Function

    End Class

End Namespace
