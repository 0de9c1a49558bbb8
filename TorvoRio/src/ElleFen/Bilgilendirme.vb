' Holds the text that MailServisi places at the start of notification mail bodies.
Namespace ElleFen
Module Bilgilendirme
    Public servis_SqlString As String = "TBLFIRMALAR"
End Module
End Namespace
