Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class PaneInfo

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.BUTTON_YEDEKLEMEBILGI
        End Function

    End Class

    Friend NotInheritable Class PaneManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal bilgi As Class_AnaMenuBilgi)
            bilgi.ACIKBALONKAPAT()
        End Sub

        Friend Shared Sub SplitMenu(ByVal panel As Panel)
            panel.Hide()
        End Sub

    End Class

    Friend NotInheritable Class PaneQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As BASLA) As PictureBox
            Return form.PictureBox1
        End Function

    End Class

    Friend NotInheritable Class PaneStream

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.P_ANAGIDERLERBILGI
        End Function

    End Class

End Namespace
