Namespace ElleFen

    Friend NotInheritable Class MusteriEkle

        Friend Shared Function SplitMenu(ByVal value As Object) As Object
            Return System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(value)
        End Function

    End Class

    Friend NotInheritable Class MusteriEkleKullanici

        ' Whether the user may enter the payment in both steps of the window; off until set.
        Friend Shared Property SplitMenu As Boolean

    End Class

End Namespace
