Namespace TorvoRio
''' <summary>
''' What the bank list window is in the middle of: a locked delete, an open record entry, an open
''' movement entry or a new record. Each one makes the matching list action stop with a message.
''' </summary>
Public Class FormDurumu
    Public Shared SilmeKilitli As Boolean
    Public Shared KayitModu As Boolean
    Public Shared HareketKaydi As Boolean
    Public Shared YeniKayit As Boolean
End Class
End Namespace
