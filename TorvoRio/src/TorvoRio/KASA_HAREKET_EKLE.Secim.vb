' Wires this form's buttons to selection windows: each handler stores one or more values obtained
' from IconSet.SplitMenu, then passes a form to ActivityTable.SplitMenu. The two cash-account
' handlers share one flow and write the same two fields before opening KASAKARTI_SEC. AddPage
' prints a receipt through KSHR.MAKBUZ_YAZDIR only when both of its conditions hold.
Imports FirebirdSql.Data.FirebirdClient

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports FastReport
Imports FastReport.Utils

Imports ElleFen


Namespace TorvoRio
Partial Public Class KASA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer

    Private aoi As Cls_KasaHareket

    ''' <summary>
    ''' Friend, so it is visible across the assembly; both cash-account handlers assign it before
    ''' opening KASAKARTI_SEC.
    ''' </summary>
    Friend aoj As Byte

    Private Sub DisableSolution(ByVal e As Object, ByVal m As EventArgs)
    End Sub

    Private Sub AddPage(ByVal e As Object, ByVal m As EventArgs)
        ' And, not AndAlso, evaluates both conditions even when the first is False; printing
        ' happens only when both are True.
        If PcitureContext.SplitMenu(CheckBox_Yazdir) = True And ToolboxProvider.nextVersion = IconSet.SplitMenu(186200) Then KSHR.MAKBUZ_YAZDIR(ToolboxProvider.firstCaption, ToolboxProvider.cas)
    End Sub

    Private Sub ResolveMenu(ByVal e As Object, ByVal m As EventArgs) Handles Button_CariSec.Click
        otherHelper = IconSet.SplitMenu(186204)
        ' otherHelper is assigned first, so it already holds its new value when CARI_SEC opens.
        Dim SecimPenceresi = ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub

    Private Sub SplitMemory(ByVal e As Object, ByVal m As EventArgs) Handles Button_KasaSec.Click
        ' Continues only when ControlsSystemImages returns True for this message shown with
        ' vbInformation; otherwise nothing is assigned and no window opens.
        If ControlsSystemImages("Kaba kasa işlemi için kaynak kasalar yetkiniz çerçevesinde geçerli olacaktır.", vbInformation) = True Then
            aoj = IconSet.SplitMenu(186208)
            ToolboxProvider.cav = IconSet.SplitMenu(186212)
            Dim SecimPenceresi = ActivityTable.SplitMenu(My.Forms.KASAKARTI_SEC)
        End If
    End Sub

    Private Sub DisposeOptions(ByVal e As Object, ByVal m As EventArgs) Handles Button_KasaSec2.Click
        If ControlsSystemImages("Kaba kasa işlemi için kaynak kasalar yetkiniz çerçevesinde geçerli olacaktır.", vbInformation) = True Then
            ' Same flow as SplitMemory, but with different numbers passed to IconSet.SplitMenu.
            aoj = IconSet.SplitMenu(186216)
            ToolboxProvider.cav = IconSet.SplitMenu(186220)
            Dim SecimPenceresi = ActivityTable.SplitMenu(My.Forms.KASAKARTI_SEC)
        End If
    End Sub

    Private Sub JoinToolbox(ByVal e As Object, ByVal m As EventArgs) Handles Button_BankaSec.Click
        ' The shared ConfigOptions value is set before BANKA_SEC opens.
        ConfigOptions.SeciliProcessQueue = IconSet.SplitMenu(186224)
        Dim SecimPenceresi = ActivityTable.SplitMenu(My.Forms.BANKA_SEC)
    End Sub

    Private Sub CleanClient(ByVal e As Object, ByVal m As EventArgs) Handles BTN_MENU.Click
        YeniBakiyeGosterimiGirisi = IconSet.SplitMenu(186228)
        Dim SecimPenceresi = ActivityTable.SplitMenu(ComponentDictionary.SplitMenu.SplitMenu)
    End Sub

    Private Sub SplitMenu(ByVal e As Object, ByVal m As PaintEventArgs) Handles Panel1.Paint
    End Sub

End Class
End Namespace
