Namespace ElleFen

    Friend NotInheritable Class ConditionResolver

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Cari, ByVal TARIH As String, ByVal ISLEMNO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal BORC_TUTAR As String, ByVal CARI_ID As Long, ByVal CARI_KODU As String, ByVal CARI_UNVANI As String)
            sql.CARI_HAREKET_KAYIT_BORC_EKLE(TARIH, ISLEMNO, ISLEM_TURU, ACIKLAMA, BORC_TUTAR, CARI_ID, CARI_KODU, CARI_UNVANI)
        End Sub

    End Class

    Friend NotInheritable Class ConditionScope

        ' The list layouts read at start-up (one DataSet of LISTE_DIZAYN_BILGILERI rows per list) and the
        ' list whose layout FORM_GRID_DIZAYN is editing.
        Friend Enum DiskTable
            nextVersion
            firstCaption
            queryList
            messageID
            firstSession
            rootCancel
            previousPath
            dataEnabled
            versionLength
            keywordsDisposed
            windowList
            nextLine
            parentQuery
            colorMap
            idCount
            nodeCount
            queryInstance
            cancelAvailable
            uriCollection
            message
        End Enum

        Friend Shared nextVersion As DiskTable
        Friend Shared bzh, firstCaption, queryList, messageID, firstSession, rootCancel, previousPath, dataEnabled, versionLength, keywordsDisposed As DataSet
        Friend Shared windowList, nextLine, parentQuery, colorMap, idCount, uriCollection, message, cancelAvailable, nodeCount, queryInstance As DataSet

        ' Each stored row names a column (F3) and gives its caption (F4), order (F5, from 1) and width (F6).
        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal design As DataSet)
            For Each row As DataRow In design.Tables(0).Rows
                Dim column As DataGridViewColumn = grid.Columns(CStr(row("F3")))
                If column Is Nothing Then Continue For
                column.HeaderText = CStr(row("F4"))
                column.Width = CInt(row("F6"))
                If CInt(row("F5")) - 1 < grid.Columns.Count Then column.DisplayIndex = CInt(row("F5")) - 1
            Next
        End Sub

    End Class

    Friend NotInheritable Class ConditionSite

        Friend Shared Sub SplitMenu(ByVal row As DataGridViewRow, ByVal value As Integer)
            row.Height = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionStreamConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As BorderStyle)
            grid.BorderStyle = value
        End Sub

    End Class

    Friend NotInheritable Class ConditionType

        Friend Shared Function SplitMenu(ByVal controls As Control.ControlCollection) As Integer
            Return controls.Count
        End Function

    End Class

End Namespace
