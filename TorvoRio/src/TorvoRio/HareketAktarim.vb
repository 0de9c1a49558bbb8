Namespace TorvoRio
''' <summary>
''' How the bank movement window was opened from the bank list: as a carry-over, and which entry
''' of the operations menu was chosen.
''' </summary>
Public Class HareketAktarim
    Public Shared AcilisTuru As AcilisTurleri
    Public Shared MenuSecimi As Integer
    Public Shared IslemTuru As IslemTurleri

    Public Enum AcilisTurleri
        Devir
    End Enum

    Public Enum IslemTurleri
        Extre
    End Enum
End Class
End Namespace
