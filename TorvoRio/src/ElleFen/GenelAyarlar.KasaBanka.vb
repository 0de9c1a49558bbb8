Namespace ElleFen
Partial Module GenelAyarlar
    Public HazirKagit As Boolean
End Module
End Namespace
