Namespace TorvoRio
Public Class KILIT_AC
    ''' <summary>
    ''' Created in the constructor before InitializeComponent runs.
    ''' </summary>
    Private builder As Class1

    Public Sub New()
        builder = New Class1()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Compares the pressed key with a looked-up key code and, on a match, passes this form to
    ''' DeviceTreePartitionSettings.SplitMenu together with a second looked-up value.
    ''' </summary>
    Private Sub KILIT_AC_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = ElleFen.IconSet.SplitMenu(371108) Then ElleFen.DeviceTreePartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(371112))
    End Sub

    Private Sub KILIT_AC_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The label shows a looked-up prefix followed by SelectionLoader.dms.
        LBL_KULLANICI.Text = ElleFen.NodeService.SplitMenu(437668) & ElleFen.SelectionLoader.dms
    End Sub

    ''' <summary>
    ''' Both branches follow one pattern: fetch a DataSet, compare TEXT_SIFRE.Text with one cell
    ''' picked by looked-up table, row and column keys, then either show a message or make ANA
    ''' visible and hand this form on.
    ''' </summary>
    Private Sub BTN_OK_Click(sender As Object, e As EventArgs) Handles BTN_OK.Click
        Dim ds As New DataSet
        If CheckBox1.Checked Then
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(550623))
            ' A missing table, row or column raises an exception here instead of reaching the
            ' mismatch branch.
            If Not TEXT_SIFRE.Text = ds.Tables(ElleFen.IconSet.SplitMenu(371116)).Rows(ElleFen.IconSet.SplitMenu(371120)).Item(ElleFen.IconSet.SplitMenu(371124)) Then
                MsgBox(ElleFen.NodeService.SplitMenu(550718), ElleFen.IconSet.SplitMenu(371132), ElleFen.FormCollectionPartitionSettings.nextVersion)
                ' TEXT_SIFRE is passed to ImageOptions.ClearContext only after the message box
                ' closes.
                ElleFen.ImageOptions.ClearContext(TEXT_SIFRE)
            Else
                My.Forms.ANA.Visible = ElleFen.IconSet.SplitMenu(371136)
                ElleFen.DeviceTreePartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(371140))
            End If
        Else
            ' Unlike the checked branch, the query text here has SelectionLoader.dmr appended, so
            ' the row found depends on that value.
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(550743) & ElleFen.SelectionLoader.dmr)
            If Not TEXT_SIFRE.Text = ds.Tables(ElleFen.IconSet.SplitMenu(371144)).Rows(ElleFen.IconSet.SplitMenu(371148)).Item(ElleFen.IconSet.SplitMenu(371152)) Then
                MsgBox(ElleFen.NodeService.SplitMenu(550718), ElleFen.IconSet.SplitMenu(371160), ElleFen.FormCollectionPartitionSettings.nextVersion)
                ElleFen.ImageOptions.ClearContext(TEXT_SIFRE)
            Else
                My.Forms.ANA.Visible = ElleFen.IconSet.SplitMenu(371164)
                ElleFen.DeviceTreePartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(371168))
            End If
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
    End Sub

    Private Sub CheckBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckBox1.MouseClick
        Dim x As Boolean = ElleFen.ActivitySerializer.SplitMenu(TEXT_SIFRE)
    End Sub

End Class
End Namespace
