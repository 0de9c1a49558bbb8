Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class OutlineFactory

        Friend Shared Function SplitMenu(ByVal form As ANA) As Panel
            Return form.P_ANA_KRITIKSTOKBILGI
        End Function

    End Class

    Partial Friend NotInheritable Class OutlineQueueToolboxLayout

        Friend Shared Sub SplitMenu(ByVal picture As PictureBox, ByVal value As PictureBoxSizeMode)
            picture.SizeMode = value
        End Sub

    End Class

End Namespace
