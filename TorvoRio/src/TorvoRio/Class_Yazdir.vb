' Holds one FastReport Report per instance and hands it to LandaRel calls for printing, previewing
' and closing.
Imports FastReport
Imports FastReport.Barcode
Imports FastReport.Utils

Namespace TorvoRio
Public Class Class_Yazdır

    Enum ETIKET_TIPI
        KUCUK_ETIKET_TEK_FIYAT
        KUCUK_ETIKET_CIFT_FIYAT
    End Enum

    Dim Report As New Report
    ''' <summary>
    ''' Read once when the instance is created, so later setting changes don't reach it.
    ''' </summary>
    Dim DizaynKullan As Boolean = Ayar_Oku_Yaz.Oku("DizaynKullan")
    Dim onizleme As New Class1
    Public SELECT_COMMAND As String

    Sub New()
        SELECT_COMMAND = Class_Veri_Katmani.Select_Command
    End Sub
    Friend Sub Yazdır()
        LandaRel.YazdirDizayn(Report)
    End Sub

    ''' <summary>
    ''' Calls LandaRel three times in a fixed order on the same Report.
    ''' </summary>
    Friend Sub Yazdır(Adet As Integer)
        LandaRel.YazdirDizayn(Report, Adet)
        LandaRel.YazdirOnizleme(Report, DizaynKullan)
        LandaRel.OnizlemeDizayn(Report)
    End Sub

    Friend Sub Onizle()
        LandaRel.YazdirOnizleme(Report, DizaynKullan)
        LandaRel.OnizlemeDizayn(Report)
    End Sub

    Friend Sub Kapat()
        ' The returned flag is not used afterward.
        Dim result As Boolean = LandaRel.Kapat(Report)
    End Sub
End Class
End Namespace
