' Menu handlers of the GIDERLER_ANA form each pick a date window. Each one writes a pair of
' strings into TMPM and TMPB, then makes the same call with GDI, a form value and the clicked
' item, and ends with one more call on the form. The grid DGV_GIDER has mouse, column-width and
' value-change handlers, and BTN_YAZDIR runs one of three branches. TMPM, TMPB, GDI and IHR_DT are
' form-level state shared by all handlers. Each date handler writes both strings before its shared
' call, so the pair is current by the time that call runs.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class GIDERLER_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One Class1 instance per form, created with the form and reused by every filter handler and
    ''' by the formatting in YAZDIR_Click, so any state it keeps carries over between clicks.
    ''' </summary>
    Private GDI As New Class1
    ''' <summary>
    ''' DataSet handed as the first argument of the print call in YAZDIR_Click.
    ''' </summary>
    Private IHR_DT As DataSet
    ''' <summary>
    ''' Strings of the current date window; every filter handler overwrites both, so the last menu
    ''' item clicked decides their values.
    ''' </summary>
    Private TMPM, TMPB As String

    Private Sub TARIH_FILTRE_1_Click(sender As Object, e As EventArgs) Handles SonBirHaftakiHareketlerToolStripMenuItem.Click
        ' TARIH is the base date; the next-but-one line makes the same call again instead of
        ' reusing TARIH, so the two strings come from separate calls.
        Dim TARIH As Date = ElleFen.TemplateDesignerConditionTable.SplitMenu()
        ' TMPM is TARIH passed with a constant through BookmarkResolver and then through
        ' DriveEditor; the first two handlers differ only in this constant and in the one given to
        ' the shared call.
        TMPM = ElleFen.DriveEditor.SplitMenu(ElleFen.BookmarkResolver.SplitMenu(TARIH, ElleFen.IconSet.ebg(133760)))
        ' TMPB comes from a fresh call rather than from TARIH and goes through the same
        ' DriveEditor step as TMPM.
        TMPB = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ' Shared call made by every filter handler with GDI, a form value and a value built from
        ' sender plus a per-handler constant; the seven handlers differ only in the strings stored
        ' beforehand and in that constant.
        ElleFen.PageServiceConditionTable.SplitMenu(GDI, ElleFen.IconCollectionConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(133768)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ' Runs after the shared call, so it acts on the form once the new window has been passed
        ' on.
        ElleFen.VectorManagerConditionTable.SplitMenu(Me)
    End Sub

    Private Sub TARIH_FILTRE_2_Click(sender As Object, e As EventArgs) Handles SonİkiHaftakiHareketlerToolStripMenuItem.Click
        Dim TARIH As Date = ElleFen.TemplateDesignerConditionTable.SplitMenu()
        TMPM = ElleFen.DriveEditor.SplitMenu(ElleFen.BookmarkResolver.SplitMenu(TARIH, ElleFen.IconSet.ebg(133772)))
        TMPB = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(GDI, ElleFen.IconCollectionConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(133780)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.VectorManagerConditionTable.SplitMenu(Me)
    End Sub

    Private Sub TARIH_FILTRE_3_Click(sender As Object, e As EventArgs) Handles SonBirAykiHareketlerToolStripMenuItem.Click
        Dim TARIH As Date = ElleFen.TemplateDesignerConditionTable.SplitMenu()
        ' The third to fifth handlers pass TARIH through PageDesignerConditionTable instead of
        ' BookmarkResolver, each with its own constant.
        TMPM = ElleFen.DriveEditor.SplitMenu(ElleFen.PageDesignerConditionTable.SplitMenu(TARIH, ElleFen.IconSet.SplitMenu(133784)))
        TMPB = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(GDI, ElleFen.IconCollectionConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(133788)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.VectorManagerConditionTable.SplitMenu(Me)
    End Sub

    Private Sub TARIH_FILTRE_4_Click(sender As Object, e As EventArgs) Handles SonUcAykiHareketlerToolStripMenuItem.Click
        Dim TARIH As Date = ElleFen.TemplateDesignerConditionTable.SplitMenu()
        TMPM = ElleFen.DriveEditor.SplitMenu(ElleFen.PageDesignerConditionTable.SplitMenu(TARIH, ElleFen.IconSet.SplitMenu(133792)))
        TMPB = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(GDI, ElleFen.IconCollectionConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(133796)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.VectorManagerConditionTable.SplitMenu(Me)
    End Sub

    Private Sub TARIH_FILTRE_5_Click(sender As Object, e As EventArgs) Handles SonAltıAydakiHareketlerToolStripMenuItem.Click
        Dim TARIH As Date = ElleFen.TemplateDesignerConditionTable.SplitMenu()
        TMPM = ElleFen.DriveEditor.SplitMenu(ElleFen.PageDesignerConditionTable.SplitMenu(TARIH, ElleFen.IconSet.SplitMenu(133800)))
        TMPB = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(GDI, ElleFen.IconCollectionConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(133804)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.VectorManagerConditionTable.SplitMenu(Me)
    End Sub

    Private Sub TARIH_FILTRE_6_Click(sender As Object, e As EventArgs) Handles SonBirYıldakiHareketlerToolStripMenuItem.Click
        Dim TARIH As Date = ElleFen.TemplateDesignerConditionTable.SplitMenu()
        ' Only this handler passes TARIH through ActivityManagerConditionTable.
        TMPM = ElleFen.DriveEditor.SplitMenu(ElleFen.ActivityManagerConditionTable.SplitMenu(TARIH, ElleFen.IconSet.SplitMenu(133808)))
        TMPB = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(GDI, ElleFen.IconCollectionConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(133812)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.VectorManagerConditionTable.SplitMenu(Me)
    End Sub

    Private Sub TUM_TARIHLER_Click(sender As Object, e As EventArgs) Handles TümHareketlerToolStripMenuItem.Click
        ' No date is computed here: both strings come straight from NodeService with fixed ids,
        ' then the same shared call follows as in the dated handlers.
        TMPM = ElleFen.NodeService.SplitMenu(325109)
        TMPB = ElleFen.NodeService.SplitMenu(325130)
        ElleFen.PageServiceConditionTable.SplitMenu(GDI, ElleFen.IconCollectionConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(133816)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.VectorManagerConditionTable.SplitMenu(Me)
    End Sub

    ''' <summary>
    ''' Left empty, so value edits in DGV_GIDER trigger nothing from this handler.
    ''' </summary>
    Private Sub DGB_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_GIDER.CellValueChanged
    End Sub

    Private Sub DGB_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV_GIDER.MouseClick
        ' A value taken from the mouse event is compared with a constant; only on a match does the
        ' call run, given two form values and a Point built from two further values of the event.
        If CInt(ElleFen.AspectConditionTable.SplitMenu(e)) = ElleFen.IconSet.SplitMenu(133820) Then ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.ImageConverterConditionTable.SplitMenu(Me), ElleFen.PackageAttributeConditionTable.SplitMenu(Me), New System.Drawing.Point(ElleFen.OutlineServiceConditionTable.SplitMenu(e), ElleFen.IconEditorConditionTable.SplitMenu(e)))
    End Sub

    Private Sub YAZDIR_Click(sender As Object, e As EventArgs) Handles BTN_YAZDIR.Click
        ' The first branch is empty, so when this test holds the click does nothing; the later
        ' branches are tried only when it fails.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.PackageAttributeConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(133824) Then
        ElseIf If(ElleFen.DiskTypeConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(133828) Then
            Dim SONUC As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(347194), CType(ElleFen.IconSet.SplitMenu(133832), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            ' LISTE starts from LineResolver and then gets two entries appended, each formatted
            ' through GDI from a form value with its own FORMATLAMATIPI constant.
            Dim LISTE As List(Of String) = ElleFen.LineResolver.SplitMenu()
            ElleFen.StreamDictionary.SplitMenu(LISTE, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(GDI, ElleFen.OptionsTable.SplitMenu(ElleFen.ReferenceTreeConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(133836), Class1.FORMATLAMATIPI))))
            ElleFen.StreamDictionary.SplitMenu(LISTE, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(GDI, ElleFen.OptionsTable.SplitMenu(ElleFen.ImageTypeConditionTable.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(133840), Class1.FORMATLAMATIPI))))
            ' Print call taking IHR_DT, LISTE, the ISLEMLER_YAZICI, ISLEMLER_KOPYASAYISI and
            ' ISLEMLER_YAZDIRMA_TERCIH values of SelectionLoader.dog and the same form value
            ' twice; CInt throws if ISLEMLER_KOPYASAYISI cannot be converted to Integer, and the
            ' three Nothing arguments are typed explicitly as String, Object and String.
            ElleFen.SelectionLoader.doq.SplitMenu(IHR_DT, ElleFen.NodeService.SplitMenu(347277), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(347310)), LISTE, ElleFen.PageInvoker.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.OutlineFactoryConditionTable.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(327007)), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), CType(Nothing, String), CType(Nothing, Object), CType(Nothing, String), ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, ElleFen.OptionsTable.SplitMenu(ElleFen.OutlineFactoryConditionTable.SplitMenu(Me)), ElleFen.WindowSetPartitionSettings.nextVersion)
        End If
    End Sub

    Private Sub DGB_MouseUp(sender As Object, e As MouseEventArgs) Handles DGV_GIDER.MouseUp
        ' A value from the mouse event selects one of two calls with different NodeService ids;
        ' any other value skips both.
        Select Case ElleFen.VectorStackConditionTable.SplitMenu(e)
            Case ElleFen.IconSet.SplitMenu(133844)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
            Case ElleFen.IconSet.SplitMenu(133848)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End Select
        ' Runs after the Select on every mouse-up, matched or not; its second argument is True
        ' whenever the constant it tests is nonzero.
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PackageAttributeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(133852)), ElleFen.IconSet.SplitMenu(133856) <> 0)
    End Sub

    Private Sub DGB_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs) Handles DGV_GIDER.ColumnWidthChanged
        ' Only while GIDER_HAREKET_GUNCELLE_IZIN is True does a width change pass
        ' SelectionLoader.doz and a form value on; while it is False, resizing columns has no
        ' effect here.
        If GIDER_HAREKET_GUNCELLE_IZIN Then ElleFen.BuilderScopeConditionTable.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.PackageAttributeConditionTable.SplitMenu(Me))
    End Sub
End Class
End Namespace
