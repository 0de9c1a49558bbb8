Namespace ElleFen

    Friend NotInheritable Class FunctionCollection

        Friend Shared Sub SplitMenu(ByVal form As System.Windows.Forms.Form, ByVal value As Boolean)
            form.MinimizeBox = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionConverter

        Friend Shared Sub ClearContext(ByVal textBox As TorvoRio.DCF_TEXT, ByVal value As Boolean)
            textBox.KONTROLFOCUSED = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionEventArgs

        Friend Shared Sub SplitMenu(ByVal style As DataGridViewCellStyle, ByVal value As Font)
            style.Font = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionInvoker

        Friend Shared Function SplitMenu(ByVal value As Integer) As String
            Return CStr(value)
        End Function

    End Class

    Friend NotInheritable Class FunctionLayoutConditionTable

        Friend Shared Sub SplitMenu(ByVal component As System.ComponentModel.ISupportInitialize)
            component.BeginInit()
        End Sub

    End Class

    Friend NotInheritable Class FunctionManager

        Friend Shared Sub SplitMenu(ByVal button As ButtonBase, ByVal value As Boolean)
            button.UseVisualStyleBackColor = value
        End Sub

    End Class

    Friend NotInheritable Class FunctionService

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Cari, ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal ALACAK_TUTAR As String, ByVal CARI_ID As Long, ByVal CARI_KODU As String, ByVal CARI_UNVANI As String)
            sql.CARI_HAREKET_KAYIT_ALACAK_EKLE(TARIH, ISLEMNO, ISLEM_TURU, ACIKLAMA, ALACAK_TUTAR, CARI_ID, CARI_KODU, CARI_UNVANI)
        End Sub

    End Class

    Friend NotInheritable Class FunctionSite

        Friend Shared Sub SplitMenu(ByVal toolTip As ToolTip, ByVal value As Integer)
            toolTip.ReshowDelay = value
        End Sub

    End Class

End Namespace
