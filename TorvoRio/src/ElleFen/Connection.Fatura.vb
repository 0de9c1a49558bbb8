Namespace ElleFen

    Friend NotInheritable Class ConnectionAttributeToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As Button
            Return form.BTN_MENU
        End Function

    End Class

    Friend NotInheritable Class ConnectionHelper

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.Fatura_Ekle) As Button
            Return form.Button_CariSec
        End Function

    End Class

    Friend NotInheritable Class ConnectionListToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolStripMenuItem
            Return form.MenuButton_FaturaEkle
        End Function

    End Class

    Friend NotInheritable Class ConnectionManagerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ContextManager
            Return form.VSeperator2
        End Function

    End Class

    Friend NotInheritable Class ConnectionQueueToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As ToolTip
            Return form.ToolTip1
        End Function

    End Class

    Friend NotInheritable Class ConnectionStack

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Irsaliye, ByVal id As Long, ByVal column As String)
            sql.IRSALIYE_EKBILGI_SIL(id, column)
        End Sub

    End Class

End Namespace
