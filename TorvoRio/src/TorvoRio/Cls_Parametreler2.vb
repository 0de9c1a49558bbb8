Namespace TorvoRio
''' <summary>
''' Switches read by the counting window. Lng makes Escape there ask before it closes.
''' </summary>
Public Class Cls_Parametreler2
    Public Shared Lng As Boolean
End Class
End Namespace
