Namespace ElleFen

    Friend NotInheritable Class AssistantConditionTable

        Friend Shared Sub SplitMenu(ByVal textBox As TextBox, ByVal value As ScrollBars)
            textBox.ScrollBars = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantProviderConditionTable

        Friend Shared Sub SplitMenu(ByVal strip As ToolStrip, ByVal value As ToolStripRenderMode)
            strip.RenderMode = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantQueue

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Cari, ByVal SORGU_ID As Long, ByVal SORGUKOLON As String, ByVal TUTAR As String, ByVal ARTI As Boolean)
            sql.CARI_KARTI_BORC_BAKIYE_GUNCELLE(SORGU_ID, SORGUKOLON, TUTAR, ARTI)
        End Sub

    End Class

    Friend NotInheritable Class AssistantSet

        Friend Shared Sub SplitMenu(ByVal toolTip As ToolTip, ByVal value As Boolean)
            toolTip.IsBalloon = value
        End Sub

    End Class

    Friend NotInheritable Class AssistantType

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal handler As FormClosingEventHandler)
            AddHandler form.FormClosing, handler
        End Sub

    End Class

End Namespace
