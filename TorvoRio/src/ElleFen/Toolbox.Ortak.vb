Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ToolboxEventArgs

        Friend Shared Sub SplitMenu(ByVal control As Object, ByVal value As FlatStyle)
            control.FlatStyle = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Padding)
            control.Padding = value
        End Sub

    End Class

    Friend NotInheritable Class ToolboxList

        Friend Shared Sub SplitMenu(ByVal appearance As FlatButtonAppearance, ByVal value As Color)
            appearance.BorderColor = value
        End Sub

    End Class

    ''' <summary>
    ''' The cash movement screen's shared selection: the movement kind and the records it starts
    ''' from, set by the caller before the window opens.
    ''' </summary>
    Friend NotInheritable Class ToolboxProvider
        Friend Shared nextVersion As Byte
        Friend Shared firstCaption As Long
        Friend Shared queryList As Long
        Friend Shared cas As Cls_KasaHareket.Kasa_Hareket_Tipi
        Friend Shared cat As Short
        Friend Shared cau As Long
        Friend Shared cav As BuilderHelper
        Friend Shared caw As Integer
        Friend Enum BuilderHelper
            nextVersion
        End Enum
    End Class

    Friend NotInheritable Class ToolboxSet

        Friend Shared Function SplitMenu(ByVal value As Decimal) As Integer
            Return CInt(value)
        End Function

    End Class

End Namespace
