' Fields and constructor for a partial Windows Forms form. The field initializers set a public
' update flag and five strings before the constructor body runs. The constructor then registers
' closing, key and plain event handlers through ElleFen helpers, and finally calls the
' parameterless SplitMenu.
Imports FirebirdSql.Data.FirebirdClient
Imports System.Math
Imports Microsoft.Win32
Namespace TorvoRio
Partial Public Class BANKA_HAREKETLER
    Inherits System.Windows.Forms.Form


    Dim gt As New Class1
    Dim gv As New Cls_BankaHareket

    ''' <summary>
    ''' CBool throws InvalidCastException if the call's result cannot be converted to Boolean, so
    ''' construction of the form would fail.
    ''' </summary>
    Public BANKA_HAREKET_GUNCELLE_IZIN As Boolean = CBool(ElleFen.IconSet.SplitMenu(110044))

    Dim gy As String = ElleFen.ProjectTypePartitionSettings.nextVersion
    Dim gz As String = ElleFen.ProjectTypePartitionSettings.nextVersion
    Dim ha As String = ElleFen.ProjectTypePartitionSettings.nextVersion
    Dim hb As String = ElleFen.ProjectTypePartitionSettings.nextVersion
    Dim hc As String = ElleFen.ProjectTypePartitionSettings.nextVersion

    Public Sub New()
        ' Each AddressOf SplitMenu binds to the SplitMenu overload whose signature matches that
        ' delegate type.
        ElleFen.AssistantType.SplitMenu(Me, New FormClosingEventHandler(AddressOf SplitMenu))
        ElleFen.ServerProvider.SplitMenu(Me, New KeyEventHandler(AddressOf SplitMenu))
        ElleFen.VectorService.SplitMenu(Me, New EventHandler(AddressOf OrderBuilder))

        ' BU ÇAĞRI TASARIMCI TARAFINDAN GEREKLİDİR.
        SplitMenu()

    End Sub


End Class
End Namespace
