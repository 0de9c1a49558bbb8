' Event handlers for the KASA_ANA form, each routing a button, menu item or grid event to helper
' calls on ElleFen members. JoinMenu runs a chain of guards, DataSet queries and user prompts, any
' of which can end the handler early, before one final
' ElleFen.XmlFileConverterConditionTable.SplitMenu call. The sort handlers share one pattern:
' store a constant in ElleFen.SelectionLoader.dpb, reload through the aah field, then refresh the
' form. Other handlers open forms through ElleFen.ActivityTable.SplitMenu or pass a value taken
' from the form to ElleFen.AssemblySettings.SplitMenu. State shared between handlers lives in the
' aah field and in settings objects reached through ElleFen.SelectionLoader.
Namespace TorvoRio
Partial Public Class KASA_ANA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds an IContainer; no handler in this part of the class reads or writes it.
    ''' </summary>
    Private nextVersion As System.ComponentModel.IContainer
    ''' <summary>
    ''' Shared by the sort and refresh handlers, each of which passes it as the first argument to
    ''' ElleFen.PageServiceConditionTable.SplitMenu.
    ''' </summary>
    Private aah As Class1

    ''' <summary>
    ''' In every handler here, e is the sender and m the event data, the reverse of the usual
    ''' naming. Keep that in mind when reading calls such as ElleFen.ReferenceLoader.SplitMenu(e,
    ''' ...), which receive the sender.
    ''' </summary>
    Private Sub JoinMenu(ByVal e As System.Object, ByVal m As System.EventArgs) Handles BTN_SIL.Click
        ' The whole handler does nothing unless a value derived from the form differs from a
        ' constant. Both inner checks that follow can also end it before any query is made.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me))) <> ElleFen.IconSet.SplitMenu(152132) Then
            If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(152136) Then Exit Sub
            ' The third argument turns a number into a Boolean by comparing it with zero, so the
            ' callee receives True or False rather than a number.
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(152140))), Nothing, ElleFen.IconSet.SplitMenu(152144) <> 0) Then Exit Sub
            ' If(..., 1, 0) turns the Boolean result into 0 or 1 before comparing it with a
            ' constant. On a match only a message box is shown; its answer in cevap is not read,
            ' and no data is touched.
            If If(ElleFen.ContextStreamConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(152148) Then
                Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(360669), ElleFen.IconSet.SplitMenu(152152), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                ' Any exception raised in either branch is caught by this Try, which shows the
                ' error message and refreshes the form.
                Try
                    ' This initial DataSet is replaced on both branches below, at the KayitVarMi
                    ' branch and at the Else branch, before kasaVeri is first read.
                    Dim kasaVeri As DataSet = ElleFen.SymbolScope.SplitMenu()
                    ' ElleFen.SelectionLoader.KayitVarMi decides between two paths. Both paths end
                    ' with the same XmlFileConverterConditionTable call and form refresh, but they
                    ' run different checks before that call and pass it a different second
                    ' argument.
                    If ElleFen.SelectionLoader.KayitVarMi(ElleFen.NodeService.SplitMenu(167474), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(152156)))), ElleFen.NodeService.SplitMenu(61268)) Then
                        ' The query argument is assembled by two nested
                        ' ElleFen.LineManager.SplitMenu calls from a fixed piece, a value read
                        ' from the form, and an empty string. The result replaces kasaVeri.
                        kasaVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360033), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(152160)))), "")))
                        ' A number read from kasaVeri is compared with a constant. On a match, a
                        ' message is shown and the handler stops before either follow-up query
                        ' runs.
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152164)))) = ElleFen.IconSet.SplitMenu(152168) Then
                            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), ElleFen.IconSet.SplitMenu(152172), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        End If
                        Dim hareketVeri As DataSet = ElleFen.SymbolScope.SplitMenu()
                        ' The follow-up query is built from a value read out of kasaVeri, so it
                        ' depends on the check above having passed.
                        hareketVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360744), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152176))), ElleFen.IconSet.SplitMenu(152180)), ElleFen.NodeService.SplitMenu(61021))), ElleFen.NodeService.SplitMenu(2067))))
                        ' When this count exceeds the constant, the user is only asked. Their
                        ' answer ends the handler only if it equals the constant on the next line;
                        ' otherwise execution continues to the bagliVeri check.
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(hareketVeri), ElleFen.IconSet.SplitMenu(152184)))) > ElleFen.IconSet.SplitMenu(152188) Then
                            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134312), ElleFen.IconSet.SplitMenu(152192), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(152196) Then Exit Sub
                        End If
                        Dim bagliVeri As DataSet = ElleFen.SymbolScope.SplitMenu()
                        bagliVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360894), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152200))), ElleFen.IconSet.SplitMenu(152204)), ElleFen.NodeService.SplitMenu(61021))), ElleFen.NodeService.SplitMenu(2067))))
                        ' Unlike the hareketVeri check, a count above the constant here stops the
                        ' handler unconditionally after the message, with no prompt.
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(bagliVeri), ElleFen.IconSet.SplitMenu(152208)))) > ElleFen.IconSet.SplitMenu(152212) Then
                            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(361056), ElleFen.IconSet.SplitMenu(152216), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        End If
                        ' A final confirmation runs even if the prompt at the hareketVeri check
                        ' was already answered, so on this path the user can be asked twice. This
                        ' prompt passes a value from ElleFen.NodeService as its third argument
                        ' where the other calls pass
                        ' ElleFen.FormCollectionPartitionSettings.nextVersion.
                        If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), ElleFen.IconSet.SplitMenu(152220), ElleFen.NodeService.SplitMenu(239105)) = ElleFen.IconSet.SplitMenu(152224) Then Exit Sub
                        ' On this path the second argument is a value read from kasaVeri; the Else
                        ' branch passes an empty string in the same position. The fourth argument
                        ' is derived from kasaVeri on both paths.
                        ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152228))), ElleFen.IconSet.SplitMenu(152232)), ElleFen.NodeService.SplitMenu(61021))), ElleFen.IconSet.SplitMenu(152236), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152240))), ElleFen.IconSet.SplitMenu(152244)), ElleFen.NodeService.SplitMenu(57727))))
                        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
                    Else
                        ' The Else path runs a different query into kasaVeri, built the same way
                        ' as on the other path but from a different fixed piece.
                        kasaVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360351), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(152248)))), "")))
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152252)))) = ElleFen.IconSet.SplitMenu(152256) Then
                            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), ElleFen.IconSet.SplitMenu(152260), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        End If
                        ' The Boolean check uses a value read from kasaVeri. When it holds, the
                        ' message is built by combining text with that same value before the
                        ' handler stops.
                        If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152264))), ElleFen.IconSet.SplitMenu(152268)), ElleFen.NodeService.SplitMenu(326165)), ElleFen.NodeService.SplitMenu(251198), ElleFen.IconSet.SplitMenu(152272) <> 0))) Then
                            Dim cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(326174), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152276))), ElleFen.IconSet.SplitMenu(152280)), ElleFen.NodeService.SplitMenu(326165))), ElleFen.NodeService.SplitMenu(326191)), ElleFen.IconSet.SplitMenu(152284), ElleFen.FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        End If
                        Dim kontrolVeri As DataSet = ElleFen.SymbolScope.SplitMenu()
                        ' This query is built from kasaVeri like the ones on the other path. Its
                        ' result only selects which of the two prompts below is shown.
                        kontrolVeri = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(361198), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152288))), ElleFen.IconSet.SplitMenu(152292)), ElleFen.NodeService.SplitMenu(86030))), ElleFen.NodeService.SplitMenu(2067))))
                        ' Exactly one of the two prompts runs on this path, whichever the count
                        ' selects. Either prompt can end the handler if the answer matches its
                        ' constant.
                        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kontrolVeri), ElleFen.IconSet.SplitMenu(152296)))) > ElleFen.IconSet.SplitMenu(152300) Then
                            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134312), ElleFen.IconSet.SplitMenu(152304), ElleFen.FormCollectionPartitionSettings.nextVersion) = ElleFen.IconSet.SplitMenu(152308) Then Exit Sub
                        Else
                            If ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), ElleFen.IconSet.SplitMenu(152312), ElleFen.NodeService.SplitMenu(239105)) = ElleFen.IconSet.SplitMenu(152316) Then Exit Sub
                        End If
                        ' The second argument is an empty string here, where the other path passes
                        ' a value from kasaVeri. The refresh on the next line runs only if this
                        ' call does not throw.
                        ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", ElleFen.IconSet.SplitMenu(152320), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(kasaVeri), ElleFen.IconSet.SplitMenu(152324))), ElleFen.IconSet.SplitMenu(152328)), ElleFen.NodeService.SplitMenu(57727))))
                        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
                End Try
            End If
        End If
    End Sub

    Private Sub ListRegistry(ByVal e As System.Object, ByVal m As System.EventArgs) Handles Button_ParaSayma.Click
        ' Opens another form through ElleFen.ActivityTable.SplitMenu. The returned DialogResult is
        ' stored in cevap but not read.
        Dim cevap As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.PARA_SAYMA)
    End Sub

    ''' <summary>
    ''' One handler serves two controls, the button and the menu item, so both behave identically.
    ''' </summary>
    Private Sub BuildWindow(ByVal e As System.Object, ByVal m As System.EventArgs) Handles BTN_KASALAR.Click, MenuButton_Kasa_Kartlari.Click
        ' ElleFen.ToolboxProvider.caw is set before the form is opened, so the value is already in
        ' place while the form is shown.
        ElleFen.ToolboxProvider.caw = ElleFen.IconSet.SplitMenu(152332)
        Dim cevap As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.KASA_KARTLARI)
    End Sub
    ''' <summary>
    ''' The handlers from here through ConnectGroup differ only in two constants. Each writes its
    ''' constant to SelectionLoader.dpb, reloads through aah with a value built from the sender,
    ''' then refreshes. A new sort item should follow the same three-step order.
    ''' </summary>
    Private Sub ViewIcon(ByVal e As System.Object, ByVal m As System.EventArgs) Handles ÖnceEnEskiKaydedilenToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152336)
        ' ElleFen.ReferenceLoader.SplitMenu receives the sender e, so the clicked menu item is
        ' part of the value handed to ElleFen.PageServiceConditionTable.SplitMenu.
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152340)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub

    Private Sub InsertMenu(ByVal e As System.Object, ByVal m As System.EventArgs) Handles ÖnceEnYeniKaydedilenlerToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152344)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152348)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)

    End Sub
    Private Sub RegisterTextFile(ByVal e As System.Object, ByVal m As System.EventArgs) Handles İşlemTürüAlfabetikAZToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152352)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152356)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    Private Sub EnableProcess(ByVal e As System.Object, ByVal m As System.EventArgs) Handles İşlemTürüAlfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152360)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152364)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub

    Private Sub DeletePane(ByVal e As System.Object, ByVal m As System.EventArgs) Handles AçıklamaAlfabetikAZToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152368)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152372)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    Private Sub ReducePciture(ByVal e As System.Object, ByVal m As System.EventArgs) Handles AçıklamaAkfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152376)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152380)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    Private Sub OrderBuilder(ByVal e As System.Object, ByVal m As System.EventArgs) Handles ÖnceEnYüksekGirenTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152384)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152388)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    Private Sub DisposeConnection(ByVal e As System.Object, ByVal m As System.EventArgs) Handles ÖnceEnDüşükGirenTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152392)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152396)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    Private Sub EnableToolbar(ByVal e As System.Object, ByVal m As System.EventArgs) Handles ÖnceEnYüksekÇıkanTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152400)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152404)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    Private Sub UnregisterMethod(ByVal e As System.Object, ByVal m As System.EventArgs) Handles ÖnceEnDüşükÇıkanTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152408)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152412)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    Private Sub ConnectGroup(ByVal e As System.Object, ByVal m As System.EventArgs) Handles SıfırlaToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.KASA___KASA_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(152416)
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(152420)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ElleFen.OutlineResolverConditionTable.SplitMenu(Me)
    End Sub
    ''' <summary>
    ''' Rebuilds the view from a reset state. Two helper calls on fields of SelectionLoader.dpi run
    ''' first and the sort value is overwritten, so both reloads below start from that state.
    ''' </summary>
    Private Sub RebuildMethod(ByVal e As System.Object, ByVal m As System.EventArgs) Handles MenuButton_Yenile.Click

        ' The same ElleFen.TreeNodeDesigner.SplitMenu call is made again after the reloads, which
        ' brackets them between two identical calls on the same form value.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.KASA_HAREKET_LISTESI_ARAMA___SORGU)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.KASA_HAREKET_LISTESI_ARAMA___DEGER)
        ElleFen.SelectionLoader.dpi.KASA_HAREKET_LISTESI_SIRALAMA = ElleFen.ProjectTypePartitionSettings.nextVersion

        ' Two reloads pass aah with different form-derived values, so each refills its own target.
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.ViewHelperConditionTable.SplitMenu(Me), ElleFen.BookmarkEditorConditionTable.SplitMenu(ElleFen.ActivitySerializerConditionTable.SplitMenu(Me)))
        ElleFen.PageServiceConditionTable.SplitMenu(aah, ElleFen.EmulatorStreamConditionTable.SplitMenu(Me), ElleFen.BookmarkEditorConditionTable.SplitMenu(ElleFen.GroupSettingsConditionTable.SplitMenu(Me)))

        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' Ends, like the search, print and other toolbar handlers below, by passing a value taken
        ' from the form to ElleFen.AssemblySettings.SplitMenu.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.PartitionContextConditionTable.SplitMenu(Me))
    End Sub


    Private Sub ListPackage(ByVal e As System.Object, ByVal m As System.EventArgs) Handles MenuButton_DetayliAra.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.ConfigTypeConditionTable.SplitMenu(Me))
    End Sub

    Private Sub AllocateView(ByVal e As System.Object, ByVal m As System.EventArgs) Handles MenuButton_HizliAra.Click
        Dim AEkranSec As Boolean
        AEkranSec = ElleFen.ActivitySerializer.SplitMenu(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me))
        ' Passes the same form-derived value that was read on the line above to
        ' ElleFen.ImageOptions.ClearContext.
        ElleFen.ImageOptions.ClearContext(ElleFen.QueueEventArgsConditionTable.SplitMenu(Me))

    End Sub
    Private Sub IncreaseSelection(ByVal e As System.Object, ByVal m As System.EventArgs) Handles MenuButton_Yazdir.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.DialogSiteConditionTable.SplitMenu(Me))
    End Sub
    Private Sub UncheckMenuItem(ByVal e As System.Object, ByVal m As System.EventArgs) Handles MenuButton_FaturaEkle.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.EmulatorQueueConditionTable.SplitMenu(Me))
    End Sub
    Private Sub SaveWindow(ByVal e As System.Object, ByVal m As System.EventArgs) Handles MenuButton_Goruntule.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.PaneQueueConditionTable.SplitMenu(Me))
    End Sub
    Private Sub UpdateEmulator(ByVal e As System.Object, ByVal m As System.EventArgs) Handles MenuButton_IptalSil.Click
        ElleFen.AssemblySettings.SplitMenu(ElleFen.SolutionDictionaryConditionTable.SplitMenu(Me))
    End Sub
    Private Sub ReplaceDeployment(ByVal e As System.Object, ByVal m As System.EventArgs)
    End Sub
    Private Sub RemoveSolution(ByVal e As System.Object, ByVal m As System.EventArgs)
    End Sub
    ''' <summary>
    ''' This private SplitMenu and the two below are overloads told apart only by the type of their
    ''' second parameter. They are separate from the many ElleFen.*.SplitMenu calls.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As System.Object, ByVal m As System.Windows.Forms.DataGridViewCellEventArgs)


    End Sub
    ''' <summary>
    ''' Acts on mouse-up over DGV_KASA only when a value read from the event matches the constant.
    ''' It then passes the grid, another form value and a Point built from two values of the event
    ''' to ElleFen.ActionResolverConditionTable.SplitMenu.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As System.Object, ByVal m As System.Windows.Forms.MouseEventArgs) Handles DGV_KASA.MouseUp
        If ElleFen.AspectConditionTable.SplitMenu(m) = ElleFen.IconSet.SplitMenu(152424) Then
            ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.IconListConditionTable.SplitMenu(Me), ElleFen.PartitionTreeConditionTable.SplitMenu(Me), New Point(ElleFen.OutlineServiceConditionTable.SplitMenu(m), ElleFen.IconEditorConditionTable.SplitMenu(m)))
        End If
    End Sub

    Private Sub CopySolution(ByVal e As System.Object, ByVal m As System.EventArgs) Handles TEXT1.Enter
        ' Runs each time TEXT1 gains focus, passing the form and a value derived from it.
        ElleFen.ActivitySet.ClearContext(Me, ElleFen.PartitionContextConditionTable.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if some other code calls it or wires it up.
    ''' </summary>
    Private Sub ClearContext(ByVal e As System.Object, ByVal m As System.Windows.Forms.MouseEventArgs)
        ' Only two values of the event trigger a call to
        ' ElleFen.ServerStackConditionTable.SplitMenu, and each sends a different text. Any other
        ' value skips the Select, but the call after End Select still runs.
        Select Case ElleFen.VectorStackConditionTable.SplitMenu(m)
            Case ElleFen.IconSet.SplitMenu(152428)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
            Case ElleFen.IconSet.SplitMenu(152432)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End Select
        ' The last argument compares a constant with zero, so the callee receives a Boolean.
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.PartitionTreeConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(152436)), ElleFen.IconSet.SplitMenu(152440) <> 0)
    End Sub

    Private Sub ExtractStore(ByVal e As System.Object, ByVal m As System.EventArgs) Handles ListeDizaynToolStripMenuItem.Click
        ' ElleFen.ConditionScope.nextVersion is assigned before the form is opened, so it already
        ' holds this value while the form is shown.
        ElleFen.ConditionScope.nextVersion = ElleFen.IconSet.SplitMenu(152444)
        Dim cevap As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

    Private Sub SplitMenu(ByVal e As System.Object, ByVal m As System.Windows.Forms.DataGridViewColumnEventArgs) Handles DGV_KASA.ColumnWidthChanged

        ' Column width changes are passed to ElleFen.ProjectConverterConditionTable.SplitMenu only
        ' while KASA_ANA_GUNCELLE_IZIN is True. While it is False, resizing a column has no effect
        ' beyond the grid itself.
        If KASA_ANA_GUNCELLE_IZIN = True Then
            ElleFen.ProjectConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.PartitionTreeConditionTable.SplitMenu(Me))

        End If
    End Sub

    Private Sub CheckDatabase(ByVal e As System.Object, ByVal m As System.EventArgs)
    End Sub
End Class
End Namespace
