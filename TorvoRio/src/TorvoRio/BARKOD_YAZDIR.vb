' A barcode-printing form that drives a preview, print and close cycle through the shared
' ElleFen.SelectionLoader.doq object. On load it records two baseline values taken from the form.
' It then runs a setup step that lists the files of a directory and passes each one to a helper,
' along with a value derived from the form. Leaving either price box re-runs the preview only when
' a helper comparing that box's current value with its baseline returns nonzero. Picking an entry
' in Combo_Etiketler re-runs the preview only when a check passes, and the print and cancel
' buttons act on the same doq object.
Imports FastReport

Namespace TorvoRio
Public Class BARKOD_YAZDIR
    Dim MyObject As Class1 = New Class1
    Dim report1 As New Report
    ''' <summary>
    ''' Both fields start from the same value and are overwritten in Load. The Leave handlers never
    ''' reassign them, so every later comparison is against the load-time value, not the last one
    ''' entered.
    ''' </summary>
    Friend eskiversiyon As String = ElleFen.ProjectTypePartitionSettings.nextVersion
    Friend yeniversiyon As String = ElleFen.ProjectTypePartitionSettings.nextVersion

    Private Sub BARKOD_YAZDIR_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape uses the same helper, called with Me and True, that the cancel button calls as
        ' its last step.
        If ElleFen.EditorLoader.SplitMenu(e) = Keys.Escape Then ElleFen.ClientTablePartitionSettings.SplitMenu(Me, True)
    End Sub

    Private Sub BARKOD_YAZDIR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ElleFen.SelectionLoader.FormEfekt(Me, True)
        ' The baselines are captured before the Try, so they are set even if the setup below
        ' throws.
        eskiversiyon = ElleFen.AssemblyInfo.SplitMenu(ElleFen.DomainConverter.SplitMenu(Me))
        yeniversiyon = ElleFen.AssemblyInfo.SplitMenu(ElleFen.PartitionLoader.SplitMenu(Me))
        'reportDESIGN
        Try
            Dim SORGUDIRECTORY As System.IO.DirectoryInfo
            Dim SORGUFILE As System.IO.FileInfo()
            SORGUDIRECTORY = ElleFen.ContextFactoryPartitionSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(192024)))
            SORGUFILE = ElleFen.ToolboxQueuePartitionSettings.SplitMenu(SORGUDIRECTORY)
            ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.BuilderConverter.SplitMenu(Me)))
            Dim dosya As System.IO.FileInfo
            For Each dosya In SORGUFILE
                ' This runs once per file found. If the directory holds no files, the loop is
                ' skipped and the call after it still runs.
                Dim veri As Integer = ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.BuilderConverter.SplitMenu(Me)), ElleFen.ServerTypePartitionSettings.SplitMenu(dosya))
            Next
            ElleFen.Line.SplitMenu(ElleFen.BuilderConverter.SplitMenu(Me), ElleFen.PcitureScope.SplitMenu(ElleFen.ToolboxOptions.SplitMenu(ElleFen.NodeService.SplitMenu(461506), ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(110377), ElleFen.NetworkTable.SplitMenu(Me)) & "", ElleFen.NodeService.SplitMenu(501131), ElleFen.DialogSetProjectScope.SplitMenu(ElleFen.ActivatorContext.SplitMenu(ElleFen.BuilderConverter.SplitMenu(Me)) = 0))))
        Catch ex As Exception
            ' Any exception in the setup block stops it at that point and is shown as a message
            ' box, while the form itself still loads.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Combo_Etiketler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_Etiketler.SelectedIndexChanged
        ' Returning early on False leaves the current preview unchanged.
        If ElleFen.EditorOptions.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(192024), ElleFen.ClientLayout.SplitMenu(ElleFen.BuilderConverter.SplitMenu(Me)))) = False Then Exit Sub
        ElleFen.SelectionLoader.doq.Onizle()
    End Sub

    Private Sub TEXT_SATISFIYATI1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT_SATISFIYATI1.Leave
        Select Case ElleFen.DomainStack.SplitMenu(eskiversiyon, ElleFen.AssemblyInfo.SplitMenu(ElleFen.DomainConverter.SplitMenu(Me)), False)
            ' Any nonzero result refreshes the preview, and zero leaves it as it is.
            Case Is <> 0
                ElleFen.SelectionLoader.doq.Onizle()
        End Select
    End Sub

    Private Sub TEXT_SATISFIYATI2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEXT_SATISFIYATI2.Leave
        Select Case ElleFen.DomainStack.SplitMenu(yeniversiyon, ElleFen.AssemblyInfo.SplitMenu(ElleFen.PartitionLoader.SplitMenu(Me)), False)
            Case Is <> 0
                ElleFen.SelectionLoader.doq.Onizle()
        End Select
    End Sub

    Private Sub Button_Yazdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Yazdir.Click
        ' Val reads the leading number of the text and CInt rounds half to even. So "3 adet" gives
        ' 3 copies, "2.5" gives 2, and an empty or non-numeric box gives 0.
        ElleFen.SelectionLoader.doq.Yazdır(CInt(Val(TEXT_ADET.Text)))
    End Sub

    Private Sub Button_Vazgec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        ElleFen.SymbolInfo.SplitMenu(ElleFen.NodeService.SplitMenu(461506), ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(110377), ElleFen.NetworkTable.SplitMenu(Me)) & "", ElleFen.NodeService.SplitMenu(501131), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ActivatorContext.SplitMenu(ElleFen.BuilderConverter.SplitMenu(Me))))
        ' Kapat runs after the helper call above and before the form-level helper shared with the
        ' Escape key, so doq is closed before the form is handled.
        ElleFen.SelectionLoader.doq.Kapat()
        ElleFen.ClientTablePartitionSettings.SplitMenu(Me, True)

    End Sub

End Class
End Namespace
