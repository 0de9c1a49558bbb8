Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class View

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_IADE) As Label
            Return form.Label_CekNumarasi
        End Function

    End Class

    Friend NotInheritable Class ViewConverter

        Friend Shared Sub SplitMenu(ByVal sql As Class_SQL_CekSenet, ByVal cekSenetId As Long, ByVal id As Long, ByVal tarih As String, ByVal islemTuru As String, ByVal hareketId As Long, ByVal hareketAdi As String, ByVal tutar As String)
            sql.CEK_SENET_ISLEM_HAREKET_GUNCELLE(cekSenetId, id, tarih, islemTuru, hareketId, hareketAdi, tutar)
        End Sub

    End Class

    Friend NotInheritable Class ViewDesignerToolboxLayout

        Friend Shared Sub SplitMenu(ByVal form As CEK_SENET_ANA, ByVal value As DataGridView)
            form.DGV_CEKSENET = value
        End Sub

    End Class

    Friend NotInheritable Class ViewEventArgsToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As Label
            Return form.LBL_VERILENSENET
        End Function

    End Class

    Friend NotInheritable Class ViewInvokerToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripSeparator
            Return form.ToolStripSeparator14
        End Function

    End Class

    Friend NotInheritable Class ViewStackToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As CEK_SENET_ANA) As ToolStripMenuItem
            Return form.SonBirAydakiHareketlerToolStripMenuItem
        End Function

    End Class

End Namespace
