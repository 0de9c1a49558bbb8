Namespace TorvoRio
''' <summary>
''' Who opened the account list, so that it knows where the chosen account goes.
''' </summary>
Module MUSTERI_SECIMI
    Public Enum AcilisSekli
        FATURA
    End Enum

    Public ACILIS_SEKLI As AcilisSekli
End Module
End Namespace
