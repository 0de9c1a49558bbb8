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

    Friend aoj As Byte

    Private Sub DisableSolution(ByVal e As Object, ByVal m As EventArgs)
    End Sub

    Private Sub AddPage(ByVal e As Object, ByVal m As EventArgs)
        ' Uses And, not AndAlso, so the mode check is evaluated even when the form check fails;
        ' the entry is saved only when both are True.
        If ModifyPresentation(ReadControls(Me)) = True And ReadSettings = ResolveValue(186200) Then KasaKalemGirisi(aoi, ReadPresentation, ReadTarget)
    End Sub

    Private Sub ResolveMenu(ByVal e As Object, ByVal m As EventArgs)
        otherHelper = ResolveValue(186204)
        Dim SecimPenceresi = ThemeWebSplitterPanel(WindowsFormExtentions)
    End Sub

    Private Sub SplitMemory(ByVal e As Object, ByVal m As EventArgs)
        ' Everything below runs only when the prompt call returns True; otherwise nothing is
        ' assigned and no selection window is created.
        If ControlsSystemImages("Kaba kasa işlemi için kaynak kasalar yetkiniz çerçevesinde geçerli olacaktır.", vbInformation) = True Then
            aoj = ResolveValue(186208)
            OncekiKaynakKasa = ResolveValue(186212)
            Dim SecimPenceresi = ThemeWebSplitterPanel(WindowsFormExtentions)
        End If
    End Sub

    Private Sub DisposeOptions(ByVal e As Object, ByVal m As EventArgs)
        ' Same prompt and flow as the previous handler; only the values assigned to aoj and
        ' OncekiKaynakKasa differ.
        If ControlsSystemImages("Kaba kasa işlemi için kaynak kasalar yetkiniz çerçevesinde geçerli olacaktır.", vbInformation) = True Then
            aoj = ResolveValue(186216)
            OncekiKaynakKasa = ResolveValue(186220)
            Dim SecimPenceresi = ThemeWebSplitterPanel(WindowsFormExtentions)
        End If
    End Sub

    Private Sub JoinToolbox(ByVal e As Object, ByVal m As EventArgs)
        EskiBakiyeGosterimiGirisi = ResolveValue(186224)
        Dim SecimPenceresi = ThemeWebSplitterPanel(WindowsFormExtentions)
    End Sub

    Private Sub CleanClient(ByVal e As Object, ByVal m As EventArgs)
        YeniBakiyeGosterimiGirisi = ResolveValue(186228)
        Dim SecimPenceresi = ThemeWebSplitterPanel(WindowsFormExtentions)
    End Sub

    Private Sub SplitMenu(ByVal e As Object, ByVal m As PaintEventArgs)
    End Sub

End Class
End Namespace
