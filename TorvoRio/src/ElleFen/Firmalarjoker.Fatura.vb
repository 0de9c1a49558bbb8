Namespace ElleFen

    Friend NotInheritable Class Firmalarjoker

        ' The cash account chosen first, which the movement screen reads as ToolboxProvider.cau.
        Friend Shared ReadOnly Property cau As Long
            Get
                Return ToolboxProvider.cau
            End Get
        End Property

    End Class

End Namespace
