Namespace TorvoRio
''' <summary>
''' The document the cash movement window selects after it is cleared for a new entry.
''' </summary>
Public Class KasaIslemBilgi
    Public Shared VarsayilanBelge As Object
End Class
End Namespace
