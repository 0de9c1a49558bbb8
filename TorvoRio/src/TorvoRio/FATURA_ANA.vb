' Partial form whose constructor sets a public flag, then builds the designer controls and calls
' OLAYLARI_BAGLA; its fields hold a DataSet and two strings.
Imports System.Data
Imports System.ServiceModel
Imports FastReport
Imports FastReport.Data
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FATURA_ANA
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' True for any nonzero SplitMenu result, and set before InitializeComponent runs.
        FATURA_ANA_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(306204) <> 0
        InitializeComponent()
        OLAYLARI_BAGLA()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim RISK_NESNE As New Class1
    Dim FATURALAR_DataSet As DataSet
    Dim FATURALAR_SORGU As String
    Dim FATURALAR_GRID_COLUMS As String
    Public FATURA_ANA_GUNCELLE_IZIN As Boolean

End Class
End Namespace
