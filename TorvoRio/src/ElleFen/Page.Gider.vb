Imports TorvoRio

Namespace ElleFen

    Partial Friend NotInheritable Class PageConverter

        Friend Shared Function SplitMenu() As System.ComponentModel.Component
            Return New System.ComponentModel.Component()
        End Function

    End Class

    Partial Friend NotInheritable Class PageList

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_Giderler, ByVal id As Long, ByVal column As String, ByVal tarih As String, ByVal islemNo As String, ByVal islemTuru As String, ByVal tutar As String, ByVal aciklama As String, ByVal giderId As Integer, ByVal giderKodu As String, ByVal giderAdi As String)
            sql.GIDER_HAREKET_GUNCELLE(id, column, tarih, islemNo, islemTuru, tutar, aciklama, giderId, giderKodu, giderAdi)
        End Sub

    End Class

    Partial Friend NotInheritable Class PageListConditionTable

        Friend Shared Function SplitMenu(ByVal form As GIDERLER_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator4
        End Function

    End Class

    Partial Friend NotInheritable Class PageSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal form As GIDERLER_ANA, ByVal value As ElleFen.ContextManager)
            form.VSeperator1 = value
        End Sub

    End Class

End Namespace
