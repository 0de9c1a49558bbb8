' Creates at module load a single Class_Rapor_GunSonu that all callers share, together with its
' state.
Imports TorvoRio

Namespace ElleFen
Module Degiskenler
    Public clsRprGunSonu As Class_Rapor_GunSonu = New Class_Rapor_GunSonu
End Module
End Namespace
