' Selects the culture used for formatting; CultureType stays Nothing until DilAyarla runs.
Imports System.Globalization

Namespace ElleFen
Module DilAyarlari
    Public CultureType As CultureInfo
    Public clisEN As Dil
    Public Enum Dil
        TR = 0
        EN = 1
        RU = 2
    End Enum

    Public Sub DilAyarla()
        ' clisEN is set to TR just before the Select, so DilAyarla always yields tr-TR.
        clisEN = Dil.TR
        Select Case clisEN
            Case Dil.TR
                CultureType = New CultureInfo("tr-TR")
            Case Dil.EN
                CultureType = New CultureInfo("en-US")
            Case Dil.RU
                CultureType = New CultureInfo("ru-RU")
        End Select
        ' Default number formatting, such as the N format, then uses two decimal places.
        CultureType.NumberFormat.NumberDecimalDigits = 2
    End Sub

End Module
End Namespace
