' Event handlers for the main form. A startup routine loads settings and opens dialogs. A closing
' handler asks a question and then runs one of two routines. Button handlers mostly open one of
' the My.Forms dialogs. Several small handlers only pass sender through NodeInfo.SplitMenu and
' forward it to another handler. Handlers that are called repeatedly keep their state between
' calls, either in fields of the form or in the backup minute counter on SelectionLoader.dog.
Imports System.Net
Imports ElleFen
Namespace TorvoRio
Partial Public Class ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip_GiderlerBilgi As System.Windows.Forms.ContextMenuStrip

#Region "DEĞİŞKEN"
    ''' <summary>
    ''' Backing field that the SplitMenu property getter returns.
    ''' </summary>
    Private SplitMenuDegeri As Boolean
    Friend Property SplitMenu As Boolean
        Get
            Return SplitMenuDegeri
        End Get
        Set(value As Boolean)
            If value Then
            Else
            End If
        End Set
    End Property
    ''' <summary>
    ''' Counter and direction flag kept between calls of AttachSolution; RenkArtiyor decides whether
    ''' RenkSayaci goes up or down.
    ''' </summary>
    Dim YanipSonmeSayaci As Long
    Dim RenkArtiyor As Boolean
    Private WithEvents WC_DOWNLOAD As WebClient
#End Region
#Region "FORM"
    ''' <summary>
    ''' Loads a string from NodeService and passes it to BuilderSettings before the nested chain
    ''' below reads BuilderSettings.bzs, so that call has already run when bzs is read.
    ''' </summary>
    Sub ANA_FORM_LOAD()
        Dim Logo As String = NodeService.SplitMenu(528795)
        BuilderSettings.SplitMenu(Logo)
        ' The innermost calls run first. bzs goes through OptionsManager, DirectoryContext,
        ' FileStream, PartitionInvoker, PcitureQueue and LineManager twice, each step adding
        ' IconSet or NodeService values. Selection.SplitMenu then combines that result with a
        ' value taken from the GIRIS form, and StubTree receives it together with a value derived
        ' from this form.
        StubTree.SplitMenu(DiskContextPartitionSettings.SplitMenu(Me), Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(BuilderSettings.bzs), IconSet.SplitMenu(354868))), IconSet.SplitMenu(354872)), NodeService.SplitMenu(437928)), NodeService.SplitMenu(528834)), ClientLayout.SplitMenu(BookmarkFactoryToolboxLayout.SplitMenu(My.Forms.GIRIS)))))
        ' If(x, 1, 0) turns the Boolean flag into 1 or 0 so it can be compared with the number
        ' IconSet returns; a match also calls uyari_ver before DeploymentHelper receives a
        ' different IconSet value.
        If If(SelectionLoader.dob, 1, 0) = IconSet.SplitMenu(354876) Then
            SelectionLoader.uyari_ver()
            DeploymentHelper.SplitMenu(QueueManagerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(354880))
        Else
            DeploymentHelper.SplitMenu(QueueManagerPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(354884))
        End If
        DeploymentHelper.SplitMenu(ConditionOptionsPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(354888))
    End Sub
    Private Sub ANA_Load(sender As Object, e As EventArgs)  'Form Yükleme
        Database.ClearContext(Me, IconSet.SplitMenu(354892))
    End Sub
    Private Sub ANA_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' The closing event args go to a helper before the prompt is shown.
        SelectionEventArgsPartitionSettings.SplitMenu(e, IconSet.SplitMenu(354896))
        ' The prompt's result is compared with an IconSet value. Only on a match does either of
        ' the two closing routines run.
        If PartitionTable.SplitMenu(NodeService.SplitMenu(528841), IconSet.SplitMenu(354900), FormCollectionPartitionSettings.nextVersion) = IconSet.SplitMenu(354904) Then
            ' HER_KAPANISTA_YEDEKLE chooses between the doh routine, which AddDeployment also
            ' runs, and DriveProvider.SplitMenu.
            If SelectionLoader.dog.HER_KAPANISTA_YEDEKLE = True Then
                ProcessResolverPartitionSettings.SplitMenu(SelectionLoader.doh)
            Else
                DriveProvider.SplitMenu()
            End If
        End If
    End Sub
#End Region
#Region "MENÜ ÖĞELERİ"

#End Region
#Region "BUTON ÖĞELERİ"
    Private Sub ClearContext(sender As Object, e As EventArgs)
        ComponentStackToolboxLayout.ClearContext(Me)
        DeploymentHelper.SplitMenu(ActivatorQueuePartitionSettings.SplitMenu(Me), IconSet.SplitMenu(354908))
    End Sub

#End Region
#Region "İŞLEMLER"
    Private Sub BuildActivator(sender As Object, e As EventArgs)
        Dim Cevap As DialogResult = ActivityTable.SplitMenu(My.Forms.LISANSLAMA)


    End Sub
    ''' <summary>
    ''' Runs on a double click in the DGV_GIDERLERBILGI grid and also through CloneView. It opens
    ''' the GIDERLER_ANA dialog.
    ''' </summary>
    Private Sub DisableSolution(sender As Object, e As EventArgs) Handles DGV_GIDERLERBILGI.CellMouseDoubleClick
        Dim Cevap As DialogResult = ActivityTable.SplitMenu(My.Forms.GIDERLER_ANA)
    End Sub
    Private Sub AddPage(sender As Object, e As EventArgs)
        Dim Deger As Integer = ReferenceEditor.SplitMenu(NodeService.SplitMenu(528886), IconSet.SplitMenu(354912), IconSet.SplitMenu(354916), IconSet.SplitMenu(354920))
    End Sub
    Private Sub ResolveMenu(sender As Object, e As EventArgs)
        ContextInfo.SplitMenu(My.Forms.KILIT_AC)
        FileProviderConditionTable.SplitMenu(Me)
    End Sub
    Private Sub DisposeOptions(sender As Object, e As EventArgs)
        ' When the dmt flag matches, a prompt is shown instead of opening the AYARLAR dialog.
        ' SaveSymbol forwards here too.
        If If(SelectionLoader.dmt, 1, 0) = IconSet.SplitMenu(354956) Then
            Dim Cevap As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(528903), IconSet.SplitMenu(354960), FormCollectionPartitionSettings.nextVersion)
        Else
            Dim Cevap As DialogResult = ActivityTable.SplitMenu(My.Forms.AYARLAR)
        End If
    End Sub
    Private Sub JoinToolbox(sender As Object, e As EventArgs)
        Dim Cevap As DialogResult = ActivityTable.SplitMenu(My.Forms.HAKKINDA)
    End Sub
    Private Sub CleanClient(sender As Object, e As EventArgs)
        ' Calls PaneManagerPartitionSettings on the P_ANAGIDERLERBILGI panel before choosing
        ' between a prompt and the GIDERLER_ANA dialog.
        PaneManagerPartitionSettings.SplitMenu(P_ANAGIDERLERBILGI)
        If If(ConfigCollectionPartitionSettings.SplitMenu(SelectionLoader.dof), 1, 0) = IconSet.SplitMenu(354964) Then
            Dim Cevap As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(528984), IconSet.SplitMenu(354968), FormCollectionPartitionSettings.nextVersion)
        Else
            Dim Cevap As DialogResult = ActivityTable.SplitMenu(My.Forms.GIDERLER_ANA)
        End If

    End Sub
    Private Sub ShowDialog(sender As Object, e As EventArgs)
        Dim Cevap As DialogResult = ActivityTable.SplitMenu(My.Forms.YILSONU_DEVIR)
    End Sub
    Private KontrolSayaci As Long
    Private Sub ExtractCommand(sender As Object, e As EventArgs)
        ' When the counter equals the IconSet target, uyari_ver runs and the counter is reset. The
        ' increment below still runs on that call, so the counter restarts from the reset value
        ' plus one step.
        If KontrolSayaci = IconSet.SplitMenu(354972) Then
            SelectionLoader.uyari_ver()
            KontrolSayaci = IconSet.SplitMenu(354976)
        End If
        KontrolSayaci += IconSet.SplitMenu(354980)
    End Sub
    Private Sub SaveSymbol(sender As Object, e As EventArgs)
        DisposeOptions(NodeInfo.SplitMenu(sender), e)
    End Sub
    Private Sub AddToolbar(sender As Object, e As EventArgs)
        Dim Cevap As DialogResult = ActivityTable.SplitMenu(My.Forms.DOVIZ_KURLARI)
    End Sub
    Private Sub TestPackage(sender As Object, e As EventArgs)
        ' FRM_G is created before the checks. It is only examined when the first condition does
        ' not match, and a match on it shows a prompt.
        Dim FRM_G As Guncelleme = MemoryContextToolboxLayout.SplitMenu()
        If If(BuilderScope.SplitMenu(ToolboxSite.SplitMenu(ComponentDictionary.SplitMenu)), 1, 0) = IconSet.SplitMenu(354984) Then
        ElseIf If(PartitionTokenPartitionSettings.SplitMenu(FRM_G), 1, 0) = IconSet.SplitMenu(354988) Then
            Dim Cevap As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(529049), IconSet.SplitMenu(354992), FormCollectionPartitionSettings.nextVersion)
        End If
    End Sub
    Private RenkSayaci As Integer
    Private Sub AttachSolution(sender As Object, e As EventArgs)
        ' Works in one of two modes depending on doc or dob, and both modes first hand a
        ' NodeService string to PartitionScope for the same control.
        If If(SelectionLoader.doc, 1, 0) = IconSet.SplitMenu(354996) Then
            PartitionScope.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(529088))
            ComponentTreePartitionSettings.SplitMenu(TMR_YILSONU)
            ' Above the threshold, the control state reported by PackageQueue picks a reset value
            ' and a MenuItemConverter value. The Return skips the increment at the end, so a reset
            ' call does not also count.
            If YanipSonmeSayaci > IconSet.SplitMenu(355000) Then
                If If(PackageQueue.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me)), 1, 0) = IconSet.SplitMenu(355004) Then
                    YanipSonmeSayaci = IconSet.SplitMenu(355008)
                    MenuItemConverter.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(355012))
                    Return
                ElseIf PackageQueue.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me)) = True Then
                    YanipSonmeSayaci = IconSet.SplitMenu(355016)

                    MenuItemConverter.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(355020))
                    Return
                End If
            End If
            YanipSonmeSayaci += IconSet.SplitMenu(355024)
        ElseIf If(SelectionLoader.dob, 1, 0) = IconSet.SplitMenu(355028) Then
            PartitionScope.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me), NodeService.SplitMenu(529171))
            ' At each of two IconSet values of RenkSayaci, MenuItemConverter is called and
            ' RenkArtiyor is reassigned; between those values the counter keeps stepping in the
            ' current direction.
            If RenkSayaci = IconSet.SplitMenu(355032) Then
                MenuItemConverter.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(355036))
                RenkArtiyor = IconSet.SplitMenu(355040)
            ElseIf RenkSayaci = IconSet.SplitMenu(355044) Then
                MenuItemConverter.SplitMenu(AspectProviderPartitionSettings.SplitMenu(Me), IconSet.SplitMenu(355048))
                RenkArtiyor = IconSet.SplitMenu(355052)
            End If
            If RenkArtiyor = True Then
                RenkSayaci += IconSet.SplitMenu(355056)
            Else
                RenkSayaci -= IconSet.SplitMenu(355060)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless ZAMANLI_YEDEKLEME is set. Each call adds one step to YEDEKLEME_DAKIKASI.
    ''' </summary>
    Private Sub AddDeployment(sender As Object, e As EventArgs)
        If SelectionLoader.dog.ZAMANLI_YEDEKLEME = True Then
            ' Equality is tested, so the doh routine runs only on the call where the counter
            ' exactly equals YEDEKLEME_SURESI. It is then reset and incremented on the same call.
            If SelectionLoader.dog.YEDEKLEME_DAKIKASI = SelectionLoader.dog.YEDEKLEME_SURESI Then
                ProcessResolverPartitionSettings.SplitMenu(SelectionLoader.doh)
                SelectionLoader.dog.YEDEKLEME_DAKIKASI = IconSet.SplitMenu(355064)
            End If
            SelectionLoader.dog.YEDEKLEME_DAKIKASI = SelectionLoader.dog.YEDEKLEME_DAKIKASI + IconSet.SplitMenu(355068)
        End If
    End Sub
    ''' <summary>
    ''' These four handlers pass sender through NodeInfo.SplitMenu and reuse another handler's
    ''' logic, so a change to the target handler applies here as well.
    ''' </summary>
    Private Sub DeployDialog(sender As Object, e As EventArgs)
        BuildActivator(NodeInfo.SplitMenu(sender), e)
    End Sub
    Private Sub CloneView(sender As Object, e As EventArgs)
        DisableSolution(NodeInfo.SplitMenu(sender), e)
    End Sub
    Private Sub RemoveXmlFile(sender As Object, e As EventArgs)
        AddPage(NodeInfo.SplitMenu(sender), e)
    End Sub
    Private Sub OpenToolbar(sender As Object, e As EventArgs)
        ResolveMenu(NodeInfo.SplitMenu(sender), e)
    End Sub
#End Region
End Class
End Namespace
