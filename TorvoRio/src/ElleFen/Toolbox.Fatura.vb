Namespace ElleFen

    Friend NotInheritable Class ToolboxInvoker

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Irsaliye, ByVal id As Long, ByVal column As String)
            sql.IRSALIYE_SIL(id, column)
        End Sub

    End Class

    ''' <summary>
    ''' What the invoice screens hand to each other: the kind and mode of the invoice being entered,
    ''' the invoice and movement chosen, and the cheque details that CEK_SENET_EKBILGI fills for a
    ''' payment (see FATURA_HAREKET.CekBankaLink and the properties beside it).
    ''' </summary>
    Friend NotInheritable Class ToolboxToken

        Friend Enum OptionsInfo
            FATURA_HAREKET
            FATURA_ISLEM_EKLE
        End Enum

        Friend Shared nextVersion As TorvoRio.Cls_Fatura.Fatura_Tipi
        Friend Shared Duzenleme As Boolean
        Friend Shared queryList As Boolean
        Friend Shared firstCaption As Long
        Friend Shared Fis_ID As Long
        Friend Shared Fatura_ID As Long
        Friend Shared Hareket_Tipi As TorvoRio.Cls_Fatura.Fatura_Hareket_Tipi
        Friend Shared bzw As Boolean
        Friend Shared bzx As Long
        Friend Shared Acilis_Yeri As Integer
        Friend Shared Islem_Tipi As OptionsInfo
        Friend Shared parentQuery As String
        Friend Shared nextLine As String
        Friend Shared idCount As Integer
        Friend Shared colorMap As String
        Friend Shared cad As Long
        Friend Shared cae As String
        Friend Shared caf As String
        Friend Shared cag As String
        Friend Shared messageID As String
        Friend Shared cah As Long
        Friend Shared firstSession As String
        Friend Shared childSyncObject As String
        Friend Shared rootCancel As String
        Friend Shared previousPath As String
        Friend Shared cai As Long
        Friend Shared dataEnabled As String
        Friend Shared versionLength As String
        Friend Shared keywordsDisposed As String
        Friend Shared windowList As String

    End Class

    Friend NotInheritable Class ToolboxToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As TorvoRio.FATURA_ANA) As DataGridViewTextBoxColumn
            Return form.C_DURUMU
        End Function

    End Class

End Namespace
