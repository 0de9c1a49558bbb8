' Holds the per-instance state of a Windows Forms form, including two datasets, a Cls_CariHareket
' object, table and column names, listing counters and query strings.
Imports FirebirdSql.Data.FirebirdClient
Imports System.Drawing.Printing
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim DuragiSinifi As Class1
    ''' <summary>
    ''' Declared Friend, so any code in the same assembly can read or replace this dataset.
    ''' </summary>
    Friend _CariHareketleriDs As DataSet

    Private CariHareket As Cls_CariHareket
    Dim _TABLO_ADI As String
    Dim _KOLON_ADI As String

    Private LISTE_SEKLI As Integer
    Private LISTEDEKI_KAYIT_SAYISI As String
    Private SATIR_SIRA_NO As Integer
    Private SECILEN_SATIR_INDEX As Integer
    Dim QUERY_NAME As String
    Dim COMMAND As String

    Private TempDs As DataSet
End Class
End Namespace
