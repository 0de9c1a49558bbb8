' Adds a Class_KarZarar field and a Paint handler for the Pnl_Ay1 panel to the report form.
Imports FastReport.Data
Imports System.Windows.Forms.DataVisualization.Charting
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class RAPOR_KARZARAR_ANALIZ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned.
    ''' </summary>
    Dim mRaporKarZarar As Class_KarZarar

    ''' <summary>
    ''' The empty body adds no drawing, so the panel shows only its default painting.
    ''' </summary>
    Private Sub Pnl_Ay1_Paint(sender As Object, e As PaintEventArgs) Handles Pnl_Ay1.Paint

    End Sub

End Class
End Namespace
