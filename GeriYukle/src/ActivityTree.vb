''' <summary>
''' Stands in for the hidden table of numbers that the first commit lacks. Every entry gives the
''' empty value of its type (0), except the entries whose only use the framework refuses at 0:
''' those give the framework's own default for that use.
''' </summary>
Friend NotInheritable Class ActivityTree

    Friend Shared Function SplitMenu(ByVal index As Integer) As Integer
        Select Case index
            Case 252
                ' The title label's TextAlign.
                Return ContentAlignment.TopLeft
            Case 464, 488, 564, 588, 664, 688, 764, 788
                ' The buttons' ImageAlign and TextAlign.
                Return ContentAlignment.MiddleCenter
        End Select
        Return 0
    End Function

    Friend Shared Function am(ByVal index As Integer) As Single
        Select Case index
            Case 216, 292, 344, 436, 536, 636, 736, 804, 856, 916, 968
                ' The font sizes.
                Return Control.DefaultFont.Size
        End Select
        Return 0
    End Function

End Class
