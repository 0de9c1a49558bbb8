Namespace ElleFen

    Friend NotInheritable Class MenuConditionTable

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As Color)
            style.SelectionForeColor = value
        End Sub

    End Class

    Friend NotInheritable Class MenuDictionaryConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal style As DataGridViewCellStyle)
            grid.DefaultCellStyle = style
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuInfo

        Friend Shared Function SplitMenu(ByVal columns As DataGridViewColumnCollection, ByVal index As Integer) As DataGridViewColumn
            Return columns(index)
        End Function

    End Class

    Partial Friend NotInheritable Class MenuItemCollection

        Friend Shared Sub SplitMenu(ByVal control As Control, ByVal value As Point)
            control.Location = value
        End Sub

    End Class


    Partial Friend NotInheritable Class MenuItemConverter

        Friend Shared Sub SplitMenu(ByVal target As Object, ByVal value As Boolean)
            target.Visible = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemFactoryConditionTable

        Friend Shared Sub SplitMenu(ByVal design As TorvoRio.Class_FormDizayn, ByVal form As System.Windows.Forms.Form, ByVal grid As DataGridView)
            design.FORM_KAPANIRKEN(form, grid)
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuItemResolverConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As DataGridViewColumnHeadersHeightSizeMode)
            grid.ColumnHeadersHeightSizeMode = value
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuLayout

        Friend Shared Function SplitMenu(ByVal items As ComboBox.ObjectCollection, ByVal item As Object) As Integer
            Return items.Add(item)
        End Function

    End Class

    Partial Friend NotInheritable Class MenuSettings

        Friend Shared Sub SplitMenu(ByVal kasa As TorvoRio.Class_SQL_Kasa, ByVal id As Long, ByVal column As String, ByVal amount As String, ByVal add As Boolean)
            kasa.KASA_KARTI_GIREN_BAKIYE_GUNCELLE(id, column, amount, add)
        End Sub

    End Class

    Partial Friend NotInheritable Class MenuSite

        Friend Shared Function SplitMenu(ByVal control As Object) As String
            Return control.Text
        End Function

    End Class

    Partial Friend NotInheritable Class MenuStack

        Friend Shared Function SplitMenu(ByVal text As String) As String
            Return Trim(text)
        End Function

    End Class

    Friend NotInheritable Class MenuTable

        Friend Shared Function SplitMenu(ByVal collection As BaseCollection) As Integer
            Return collection.Count
        End Function

    End Class

    Friend NotInheritable Class MenuType

        Friend Shared Function SplitMenu(ByVal value As Object) As Double
            Return CDbl(value)
        End Function

    End Class

End Namespace
