' Event handlers for the form, each handing control to another routine of the form; the list
' handler resets the list view and, only when the report list is shown again, passes dei and the
' open group to Replikator.
Imports FirebirdSql.Data.FirebirdClient
Imports FastReport
Imports FastReport.Preview
Imports FastReport.Design

Namespace TorvoRio
Partial Public Class STOK_GOSTER
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer

#Region "Degiskenler"

#End Region

#Region "Metodlar"


    Private Sub DisableCommand(v As Object,
                                  ByVal k As EventArgs)

        Yazdir()

    End Sub

    Private Sub ClearActivator(v As Object,
                                  ByVal k As EventArgs)

        EskiKodGuncelle()

    End Sub

    Private Sub JoinMenu(v As Object,
                                  ByVal k As EventArgs)

        LoadData()

    End Sub

    Private Sub ListRegistry(v As Object,
                                  ByVal k As EventArgs)

        ' Columns are cleared first so the reshown list does not keep the previous column set.
        ListView_Goster_STOKLAR.Columns.Clear()

        LIST_TMP_COMBOBOX_TEMIZLE = ""

        If ReportList_Yeniden_Goster(Me) = True Then

            Dim GRUP_DURUM As String = LISTVIEW_ACILAN_GRUP(Me)

            Replikator.REPLIKA_REPORT_GOSTER_SON_SECILEN(dei, GRUP_DURUM)
        End If

    End Sub

    Private Sub BuildWindow(v As Object,
                                  ByVal k As EventArgs)

        ' Checked is compared with 0, so only clearing the box resets RESIM_KALDIRILDI; checking
        ' it leaves the value unchanged.
        If Check_Ayiklama_BUTON.Checked = 0 Then
            dei.RESIM_KALDIRILDI = 0
        End If

    End Sub

#End Region

End Class
End Namespace
