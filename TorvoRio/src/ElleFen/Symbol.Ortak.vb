Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SymbolOptionsPartitionSettings

        Friend Shared Function SplitMenu(ByVal left As IntPtr, ByVal right As IntPtr) As Boolean
            Return left <> right
        End Function

    End Class

    Friend NotInheritable Class SymbolSettingsPartitionSettings

        Friend Shared Function SplitMenu() As Boolean
            Return Debugger.IsAttached
        End Function

    End Class


    Friend NotInheritable Class SymbolConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Boolean)
            grid.EnableHeadersVisualStyles = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolScope

        Friend Shared Function SplitMenu() As DataSet
            Return New DataSet()
        End Function

    End Class

    Friend NotInheritable Class SymbolSerializer

        Friend Shared Function SplitMenu(ByVal text As String, ByVal startIndex As Integer, ByVal length As Integer) As String
            Return text.Substring(startIndex, length)
        End Function

    End Class

    ''' <summary>
    ''' The cheque/note screens' shared selection: the record, its movement kind and how it was
    ''' reached, set by the caller before the window opens.
    ''' </summary>
    Friend NotInheritable Class SymbolService
        Friend Shared nextVersion As Cls_CekSenet.Cek_Senet_Ekleme_Tipi
        Friend Shared bzb As Cls_CekSenet.Cek_Senet_Hareket_Tipi
        Friend Shared bzd As Long
        Friend Shared bze As Byte
        Friend Shared bzf As ProcessList
        Friend Shared SourceType As Integer
        Friend Shared SourceId As Long
        Friend Shared fis_No As Long
        Friend Enum ProcessList
            nextVersion
        End Enum
    End Class

End Namespace
