Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ResourceOptions

        Friend Shared Function SplitMenu(ByVal yedekleme As Class_Yedekleme) As System.ComponentModel.BackgroundWorker
            Return yedekleme.BG_YEDEKLE
        End Function

    End Class

    Friend NotInheritable Class ResourceToken

        Friend Shared Sub SplitMenu()
            Application.DoEvents()
        End Sub

    End Class

End Namespace
