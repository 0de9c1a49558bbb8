Namespace ElleFen

    Friend NotInheritable Class EditorConverter

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Color)
            control.ForeColor = value
        End Sub

    End Class

    Friend NotInheritable Class EditorDictionary

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_CekSenet, ByVal CEK_SENET_ID As Long, ByVal TARIH As String, ByVal ISLEM_TURU As String, ByVal ISLEM_HAREKET_ID As Long, ByVal ISLEM_HAREKET_ADI As String, ByVal ISLEM_TUTAR As String)
            sql.CEK_SENET_ISLEM_HAREKET_EKLE(CEK_SENET_ID, TARIH, ISLEM_TURU, ISLEM_HAREKET_ID, ISLEM_HAREKET_ADI, ISLEM_TUTAR)
        End Sub

    End Class

    Friend NotInheritable Class EditorInfo

        Friend Shared Function SplitMenu(ByVal value As Date) As String
            Return value.ToLongTimeString()
        End Function

    End Class

    Friend NotInheritable Class EditorLoader

        Friend Shared Function SplitMenu(ByVal e As KeyEventArgs) As Keys
            Return e.KeyCode
        End Function

    End Class

    Friend NotInheritable Class EditorOptions

        Friend Shared Function SplitMenu(ByVal path As String) As Boolean
            Return System.IO.File.Exists(path)
        End Function

    End Class

    Friend NotInheritable Class EditorResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal picker As DateTimePicker, ByVal value As Font)
            picker.CalendarFont = value
        End Sub

    End Class

    Friend NotInheritable Class EditorSet

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal value As Size)
            form.ClientSize = value
        End Sub

    End Class

    Friend NotInheritable Class EditorSettings

        Friend Shared Function SplitMenu(ByVal value As Object) As Object
            Return Microsoft.VisualBasic.CompilerServices.Operators.NotObject(value)
        End Function

    End Class

    Friend NotInheritable Class EditorSettingsToolboxLayout

        Friend Shared Sub SplitMenu(ByVal control As Control)
            control.Invalidate()
        End Sub

    End Class

    Friend NotInheritable Class EditorTable

        Friend Shared Function SplitMenu() As Color
            Return Color.White
        End Function

    End Class

End Namespace
