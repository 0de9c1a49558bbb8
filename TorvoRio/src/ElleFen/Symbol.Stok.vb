Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class SymbolAttributePartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_ANA) As ToolStripMenuItem
            Return form.MenuButton_SayimEksigi
        End Function

    End Class

    Friend NotInheritable Class SymbolInfo

        Friend Shared Sub SplitMenu(ByVal appName As String, ByVal section As String, ByVal key As String, ByVal value As String)
            SaveSetting(appName, section, key, value)
        End Sub

    End Class

    Friend NotInheritable Class SymbolListToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As STOK_ISLEMYAP, ByVal value As RadioButton)
            form.Option_2SatisFiyati = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolManagerConditionTable

        Friend Shared Function SplitMenu() As TextBox
            Return New TextBox()
        End Function

    End Class

    Friend NotInheritable Class SymbolManagerPartitionSettings

        Friend Shared Sub SplitMenu(ByVal form As STOK_ANA, ByVal value As DataGridViewTextBoxColumn)
            form.C_ADI = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolOptions

        Friend Shared Function SplitMenu(ByVal form As STOK_GOSTER) As DC_TEXT
            Return form.Text_Stok_Aciklama
        End Function

    End Class

    Friend NotInheritable Class SymbolProviderToolboxLayout

        Friend Shared Sub SplitMenu(ByVal button As RadioButton, ByVal value As Appearance)
            button.Appearance = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolQueueConditionTable

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Padding)
            control.Margin = value
        End Sub

    End Class

    Friend NotInheritable Class SymbolSerializerPartitionSettings

        Friend Shared Function SplitMenu(ByVal form As STOK_TANIMLAR) As DataGridViewTextBoxColumn
            Return form.Column2
        End Function

    End Class

    Friend NotInheritable Class SymbolServicePartitionSettings

        Friend Shared Function SplitMenu(ByVal sql As Class_SQL_Stok) As String
            Return sql.STOK_KODU_URET
        End Function

    End Class

    Friend NotInheritable Class SymbolSet

        Friend Shared Function SplitMenu(ByVal path As String) As Boolean
            Return System.IO.File.Exists(path)
        End Function

    End Class

End Namespace
