Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class TemplateQueuePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As ANA) As Button
            Return form.Button_Giderler
        End Function

    End Class

    Friend NotInheritable Class TemplateSerializer

        Friend Shared Sub SplitMenu(ByVal picture As PictureBox, ByVal value As Image)
            picture.Image = value
        End Sub

    End Class

End Namespace
