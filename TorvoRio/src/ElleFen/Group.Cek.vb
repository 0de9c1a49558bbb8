Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class GroupCollectionProjectScope

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As Label
            Return form.Label21
        End Function

    End Class

    Friend NotInheritable Class GroupDictionary

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Label
            Return form.Label_Cari
        End Function

    End Class

    Friend NotInheritable Class GroupInfoToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator7
        End Function

    End Class

    Friend NotInheritable Class GroupInvokerProjectScope

        Friend Shared Sub SplitMenu(ByVal control As NumericUpDown, ByVal value As Decimal)
            control.Maximum = value
        End Sub

    End Class

    Friend NotInheritable Class GroupManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator9
        End Function

    End Class

    Friend NotInheritable Class GroupQueue

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_EKLE) As DC_TEXT
            Return form.Text_Numarasi
        End Function

    End Class

    Partial Class GroupServicePartitionSettings

        ''' <summary>
        ''' The page code under which the movement dialog is set up.
        ''' </summary>
        Friend Shared SAYFA_KODU As String = ""

    End Class

    Friend NotInheritable Class GroupTableToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Button
            Return form.BTN_MENU
        End Function

    End Class

    Friend NotInheritable Class GroupTokenProjectScope

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_EKLE, ByVal value As ToolTip)
            form.ToolTip1 = value
        End Sub

    End Class

    Friend NotInheritable Class GroupTypeToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As ToolStripMenuItem)
            form.SonBirYıldakiHareketlerToolStripMenuItem = value
        End Sub

    End Class

End Namespace
