Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class StreamDictionary

        Friend Shared Sub SplitMenu(ByVal list As List(Of String), ByVal item As String)
            list.Add(item)
        End Sub

    End Class

    Friend NotInheritable Class StreamInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal picker As DateTimePicker, ByVal value As DateTimePickerFormat)
            picker.Format = value
        End Sub

    End Class

    Friend NotInheritable Class StreamInvoker

        Friend Shared Function SplitMenu(ByVal value As Object) As Boolean
            Return IsNothing(value)
        End Function

    End Class

    Friend NotInheritable Class StreamListConditionTable

        Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Size)
            form.MinimumSize = value
        End Sub

    End Class

    Friend NotInheritable Class StreamStack

        Friend Shared Sub ClearContext(ByVal control As Control)
            control.SuspendLayout()
        End Sub

        Friend Shared Sub SplitMenu(ByVal form As Form)
            form.SuspendLayout()
        End Sub

    End Class

    Friend NotInheritable Class StreamTable

        Friend Shared Sub SplitMenu(ByVal banka As Class_SQL_Banka, ByVal id As Long, ByVal column As String, ByVal amount As String, ByVal add As Boolean)
            banka.BANKA_KARTI_TOPLAM_CEKILEN_GUNCELLE(id, column, amount, add)
        End Sub

    End Class

End Namespace
