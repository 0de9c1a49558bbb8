Namespace TorvoRio
Partial Public Class RAPOR_KARZARAR_ANALIZ

    ''' <summary>The year whose months are analysed: the working year until the filter window picks a range.</summary>
    Private YIL As String = If(CALISMA_YILI = "", CStr(Today.Year), CALISMA_YILI)

    ''' <summary>Load (joined in Sub New): fills the month balloons, their nets and the chart.</summary>
    Private Sub SplitMenu(ByVal sender As Object, ByVal e As EventArgs)
        bbg.KAR_ZARAR_NET_YUKLE(YIL)
    End Sub

    ''' <summary>
    ''' The range chosen in RAPOR_KARZARAR_ARA: the year of its first day is analysed and the range text is
    ''' shown above the months. An open window is filled again, a closed one fills itself when it loads.
    ''' </summary>
    Public Sub RAPOR_KARZARAR_F5(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal BASLIK As String)
        YIL = CStr(CDate(ILK_TARIH).Year)
        Label1.Text = BASLIK
        If Visible Then
            bbg.KAR_ZARAR_NET_YUKLE(YIL)
        Else
            Show()
        End If
    End Sub

End Class
End Namespace
