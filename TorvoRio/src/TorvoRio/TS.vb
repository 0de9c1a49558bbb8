Namespace TorvoRio
''' <summary>
''' The currencies a bank list can work in.
''' </summary>
Public Class TS
    Public Class Class_Genel
        Public Enum DIL
            TL
        End Enum
    End Class
End Class
End Namespace
