' Checks the values on a bank-transaction form and, if they pass, makes one HRK call chosen by
' branch and transaction type. After that it shows a confirmation, runs
' SelectionLoader.TahsilatMod, and either updates this form's controls in place or takes the Else
' path that touches the form and other open forms. The controls are checked in a fixed order per
' type, and the first failing check decides both the message number and the control that is
' reported. SelectionLoader holds state shared with the rest of the program: syncObjectDisposed is
' written during checking, and dou and keywordsHandle feed the values that the ElseIf branch
' passes to HRK. Any exception from the checks or the HRK call goes to the Catch, which ends the
' handler before the confirmation.
Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen

Namespace TorvoRio
Partial Public Class BANKA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves the bank transaction entered on the form. Its signature is an event handler's, but
    ''' neither parameter is read. ConfigOptions.SeciliNodeDesigner selects one of two branches and
    ''' ConfigOptions.SeciliBankaHareketTipi selects the transaction type. Each type checks its own controls and then
    ''' makes one call on iw. On any failed check a message is shown, ActivitySerializer.SplitMenu
    ''' is called with the rejected control, and Exit Sub runs before any call on iw. A rejected
    ''' entry therefore writes nothing and skips the confirmation and reset at the end.
    ''' </summary>
    Private Sub BuildActivator(ByVal e As Object, ByVal m As System.EventArgs) Handles Button_Kaydet.Click
        ' Only the checking and the HRK call sit inside the Try. The confirmation message,
        ' SelectionLoader.TahsilatMod and the form updates after End Try run only when nothing
        ' here threw and no check ran Exit Sub.
        Try

            ' If SeciliNodeDesigner matches neither this value nor the one tested at the ElseIf,
            ' no check and no HRK call run. Control still drops past End Try to the confirmation
            ' message and the form updates below, so the user sees the confirmation even though
            ' HRK was never called.
            If ConfigOptions.SeciliNodeDesigner = IconSet.SplitMenu(114096) Then
                ' There is no Case Else. A ConfigOptions.SeciliBankaHareketTipi value matching none of the listed
                ' types runs no check and no iw call.
                Select Case ConfigOptions.SeciliBankaHareketTipi

                    ' Genel_Gelir runs three checks in this order: the MethodList control, the
                    ' ContextInvoker control, then the MenuItemManager control. The first check
                    ' that fails decides the message and which control is handed to
                    ' ActivitySerializer.SplitMenu, and the checks after it are never evaluated.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Genel_Gelir
                        ' DomainStack.SplitMenu receives the ClientLayout value of the MethodList
                        ' control, Nothing, and a Boolean made by comparing an IconSet value with
                        ' zero. Its result is compared with a second IconSet value, and equality
                        ' rejects the entry. The DomainSet, ClientAttribute and GroupSite checks
                        ' further down use this same shape.
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114100) <> 0) = IconSet.SplitMenu(114104) Then
                            ' In both branches, every failure on the MethodList control uses
                            ' message number 332185, with NodeService.SplitMenu(239105) as the
                            ' third argument to PartitionTable.SplitMenu.
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114108), NodeService.SplitMenu(239105))
                            ' The control passed here is the same MethodList control whose
                            ' ClientLayout value failed, so the reported control always matches
                            ' the failed check. Exit Sub follows whatever
                            ' ActivitySerializer.SplitMenu returns.
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            ' Leaving here skips the HRK call and everything after End Try,
                            ' including the confirmation message, SelectionLoader.TahsilatMod and
                            ' the control updates.
                            Exit Sub
                        End If
                        ' VB's Or does not short-circuit, so both sides are evaluated on the
                        ' ContextInvoker control's AssemblyInfo value, and either match rejects
                        ' the entry. Example: even when PluginStream's result already equals the
                        ' DockingPaneScope value, DomainStack.SplitMenu still runs before the If
                        ' takes the reject path.
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114112)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114116) <> 0) = IconSet.SplitMenu(114120) Then
                            ' Every ContextInvoker failure in both branches uses message number
                            ' 332260, with NodeService.SplitMenu(239105) as the third argument.
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114124), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' SelectionLoader.syncObjectDisposed is written before the check that
                        ' follows. It therefore holds the MenuItemManager control's AssemblyInfo
                        ' value even when that check rejects the entry and the handler exits.
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        ' The AssemblyInfo value just stored is rebuilt and passed, with an
                        ' IconSet value, to SelectionLoader.SplitMenu, and True rejects. This
                        ' failure uses message number 332305 with
                        ' FormCollectionPartitionSettings.nextVersion as the third argument,
                        ' unlike the ClientLayout-based checks above.
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114128)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114132), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' HRK is reached only after all three checks pass. In this branch every
                        ' HRK call takes no arguments, while the ElseIf branch passes values built
                        ' from SelectionLoader.dou and SelectionLoader.keywordsHandle.
                        HRK.SplitMenu()

                    ' Genel_Gider repeats the Genel_Gelir checks with the same controls, order and
                    ' message numbers, each with its own IconSet values. Only the HRK member
                    ' called at the end differs.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Genel_Gider
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114136) <> 0) = IconSet.SplitMenu(114140) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114144), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' As in Genel_Gelir, both sides of this Or are evaluated before the If
                        ' decides whether to reject.
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114148)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114152) <> 0) = IconSet.SplitMenu(114156) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114160), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114164)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114168), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        HRK.ClearContext()

                    ' Bankaya_Yatirilan adds a fourth check, on the DomainSet control, between the
                    ' MethodList and ContextInvoker checks. Example: MethodList passes and
                    ' DomainSet fails, so the message uses NodeService.SplitMenu(332382),
                    ' ActivitySerializer receives DomainSet.SplitMenu(Me), and neither the
                    ' ContextInvoker check nor HRK.BuildActivator runs.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Bankaya_Yatirilan
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114172) <> 0) = IconSet.SplitMenu(114176) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114180), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' Every DomainSet failure in both branches uses message number 332382 and
                        ' reports the DomainSet control.
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(DomainSet.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114184) <> 0) = IconSet.SplitMenu(114188) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332382), IconSet.SplitMenu(114192), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(DomainSet.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114196)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114200) <> 0) = IconSet.SplitMenu(114204) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114208), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114212)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114216), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' This calls the BuildActivator member of HRK. It is not a recursive call
                        ' into this Click handler, which has the same name.
                        HRK.BuildActivator()

                    ' Bankadan_Cekilen runs the same four checks as Bankaya_Yatirilan, with
                    ' DomainSet second, and differs only in ending with HRK.DisableSolution.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Bankadan_Cekilen
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114220) <> 0) = IconSet.SplitMenu(114224) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114228), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(DomainSet.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114232) <> 0) = IconSet.SplitMenu(114236) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332382), IconSet.SplitMenu(114240), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(DomainSet.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114244)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114248) <> 0) = IconSet.SplitMenu(114252) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114256), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114260)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114264), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        HRK.DisableSolution()

                    ' Gelen_Havale replaces the DomainSet check with a check on the
                    ' ClientAttribute control, also placed second. Its failures use message number
                    ' 332455 and report the ClientAttribute control.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Gelen_Havale
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114268) <> 0) = IconSet.SplitMenu(114272) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114276), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(ClientAttribute.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114280) <> 0) = IconSet.SplitMenu(114284) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332455), IconSet.SplitMenu(114288), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ClientAttribute.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114292)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114296) <> 0) = IconSet.SplitMenu(114300) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114304), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114308)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114312), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        HRK.AddPage()

                    ' Gonderilen_Havale runs the same four checks as Gelen_Havale, with
                    ' ClientAttribute second, and ends with HRK.ResolveMenu.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Gonderilen_Havale

                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114316) <> 0) = IconSet.SplitMenu(114320) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114324), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(ClientAttribute.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114328) <> 0) = IconSet.SplitMenu(114332) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332455), IconSet.SplitMenu(114336), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ClientAttribute.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114340)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114344) <> 0) = IconSet.SplitMenu(114348) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114352), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114356)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114360), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        HRK.ResolveMenu()

                    ' Banka_Virman_Giris has five checks in this order: MethodList, GroupSite,
                    ' ContextInvoker, a check on the MethodList and GroupSite pair, then
                    ' MenuItemManager. The pair check can only be reached once both controls have
                    ' passed their own checks.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Banka_Virman_Giris
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114364) <> 0) = IconSet.SplitMenu(114368) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114372), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' GroupSite is checked with the same DomainStack and ClientLayout shape as
                        ' MethodList and reports with the same message number, 332185. Only the
                        ' control handed to ActivitySerializer tells the two failures apart.
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(GroupSite.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114376) <> 0) = IconSet.SplitMenu(114380) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114384), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114388)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114392) <> 0) = IconSet.SplitMenu(114396) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114400), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' ConnectionInfo.SplitMenu receives the MenuSite values of the MethodList
                        ' and GroupSite controls plus an IconSet-derived Boolean, and True
                        ' rejects. The message uses number 332528, and GroupSite, not MethodList,
                        ' is the control passed to ActivitySerializer.
                        If ConnectionInfo.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(Me)), MenuSite.SplitMenu(GroupSite.SplitMenu(Me)), IconSet.SplitMenu(114404) <> 0) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332528), IconSet.SplitMenu(114408), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114412)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114416), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' Banka_Virman_Giris ends with HRK.SplitMemory. The Case below follows
                        ' without a blank line, but VB Select Case never falls through, so the two
                        ' cases stay separate.
                        HRK.SplitMemory()
                    ' Banka_virman_Cikis mirrors Banka_Virman_Giris, with the same five checks in
                    ' the same order including the MethodList and GroupSite pair, and ends with
                    ' HRK.DisposeOptions.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Banka_virman_Cikis
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114420) <> 0) = IconSet.SplitMenu(114424) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114428), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(GroupSite.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114432) <> 0) = IconSet.SplitMenu(114436) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114440), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114444)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114448) <> 0) = IconSet.SplitMenu(114452) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114456), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' The pair check comes before syncObjectDisposed is written, so a
                        ' rejection here or at any earlier check leaves
                        ' SelectionLoader.syncObjectDisposed holding its previous value.
                        If ConnectionInfo.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(Me)), MenuSite.SplitMenu(GroupSite.SplitMenu(Me)), IconSet.SplitMenu(114460) <> 0) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332528), IconSet.SplitMenu(114464), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114468)) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114472), FormCollectionPartitionSettings.nextVersion)
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' After this call control leaves the Select and the If and passes End Try
                        ' to the confirmation and the post-save steps.
                        HRK.DisposeOptions()
                End Select
            ElseIf ConfigOptions.SeciliNodeDesigner = IconSet.SplitMenu(114476) Then
                ' There is no Case Else here either. An unlisted type skips every check and HRK,
                ' but unlike a rejected check it still reaches the confirmation message and
                ' SelectionLoader.TahsilatMod after End Try.
                Select Case ConfigOptions.SeciliBankaHareketTipi
                    ' In this branch Genel_Gelir keeps the MethodList and ContextInvoker checks,
                    ' wraps the MenuItemManager check in a guard, and adds a final check on a
                    ' computed value. That value is what it passes to HRK.SplitMenu.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Genel_Gelir

                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114480) <> 0) = IconSet.SplitMenu(114484) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114488), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114492)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114496) <> 0) = IconSet.SplitMenu(114500) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114504), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' As in the first branch, syncObjectDisposed is written before the guard.
                        ' It therefore changes whether the guarded test below is skipped, passes
                        ' or rejects.
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        ' Here DomainStack.SplitMenu receives SelectionLoader.firstPropStore
                        ' instead of Nothing. SelectionLoader.SplitMenu runs only when the result
                        ' differs from the IconSet value, so an equal result accepts the
                        ' MenuItemManager control without the test the first branch always runs.
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(114508) <> 0) <> IconSet.SplitMenu(114512) Then
                            ' The inner test behaves as in the first branch: True rejects with
                            ' message number 332305, nextVersion as the third argument, and the
                            ' MenuItemManager control reported.
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114516)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114520), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        ' A chain of calls starts from
                        ' WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou,
                        ' SelectionLoader.keywordsHandle) and passes through OptionsManager,
                        ' DirectoryContext, FileStream, PartitionInvoker and PcitureQueue. Along
                        ' the way it takes two IconSet values and NodeService.SplitMenu(61559),
                        ' and NodeInfo then NodeProvider turn the result into the Boolean tested
                        ' here.
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114524))), IconSet.SplitMenu(114528)), NodeService.SplitMenu(61559)))) Then
                            ' This is the only rejection that calls no
                            ' ActivitySerializer.SplitMenu, because no form control is involved.
                            ' Message number 332599 is shown with nextVersion as the third
                            ' argument, and the handler exits.
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(114532), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            ' The argument is built by the same chain from SelectionLoader.dou and
                            ' keywordsHandle, with its own IconSet values, but ends in
                            ' NetworkQueue.SplitMenu instead of NodeInfo. The chain is computed
                            ' again here rather than reused from the check above.
                            HRK.SplitMenu(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114536))), IconSet.SplitMenu(114540)), NodeService.SplitMenu(61559))))
                        End If
                    ' Genel_Gider mirrors this branch's Genel_Gelir, with the same four checks and
                    ' the guarded MenuItemManager test, and passes its one computed value to
                    ' HRK.ClearContext.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Genel_Gider

                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114544) <> 0) = IconSet.SplitMenu(114548) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114552), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114556)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114560) <> 0) = IconSet.SplitMenu(114564) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114568), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(114572) <> 0) <> IconSet.SplitMenu(114576) Then
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114580)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114584), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114588))), IconSet.SplitMenu(114592)), NodeService.SplitMenu(61559)))) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(114596), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            HRK.ClearContext(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114600))), IconSet.SplitMenu(114604)), NodeService.SplitMenu(61559))))
                        End If
                    ' In this branch Bankaya_Yatirilan adds the DomainSet check as in the first
                    ' branch and passes two computed values to HRK.JoinToolbox.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Bankaya_Yatirilan
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114608) <> 0) = IconSet.SplitMenu(114612) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114616), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(DomainSet.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114620) <> 0) = IconSet.SplitMenu(114624) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332382), IconSet.SplitMenu(114628), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(DomainSet.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114632)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114636) <> 0) = IconSet.SplitMenu(114640) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114644), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(114648) <> 0) <> IconSet.SplitMenu(114652) Then
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114656)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114660), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114664))), IconSet.SplitMenu(114668)), NodeService.SplitMenu(61559)))) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(114672), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            ' Both arguments start from dou and keywordsHandle. The first ends
                            ' with NodeService.SplitMenu(61559), like the value checked above; the
                            ' second ends with NodeService.SplitMenu(61268), and no check here
                            ' tests that one before it reaches HRK.
                            HRK.JoinToolbox(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114676))), IconSet.SplitMenu(114680)), NodeService.SplitMenu(61559))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114684))), IconSet.SplitMenu(114688)), NodeService.SplitMenu(61268))))
                        End If
                    ' Bankadan_Cekilen repeats Bankaya_Yatirilan's five checks in this branch and
                    ' its two-argument pattern, 61559 then 61268, for HRK.CleanClient.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Bankadan_Cekilen
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114692) <> 0) = IconSet.SplitMenu(114696) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114700), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(DomainSet.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114704) <> 0) = IconSet.SplitMenu(114708) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332382), IconSet.SplitMenu(114712), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(DomainSet.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114716)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114720) <> 0) = IconSet.SplitMenu(114724) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114728), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(114732) <> 0) <> IconSet.SplitMenu(114736) Then
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114740)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114744), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114748))), IconSet.SplitMenu(114752)), NodeService.SplitMenu(61559)))) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(114756), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            HRK.CleanClient(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114760))), IconSet.SplitMenu(114764)), NodeService.SplitMenu(61559))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114768))), IconSet.SplitMenu(114772)), NodeService.SplitMenu(61268))))
                        End If
                    ' Gelen_Havale uses the ClientAttribute check and passes two values to
                    ' HRK.ShowDialog. Its second value ends with NodeService.SplitMenu(62254)
                    ' instead of 61268.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Gelen_Havale
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114776) <> 0) = IconSet.SplitMenu(114780) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114784), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(ClientAttribute.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114788) <> 0) = IconSet.SplitMenu(114792) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332455), IconSet.SplitMenu(114796), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ClientAttribute.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114800)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114804) <> 0) = IconSet.SplitMenu(114808) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114812), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(114816) <> 0) <> IconSet.SplitMenu(114820) Then
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114824)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114828), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114832))), IconSet.SplitMenu(114836)), NodeService.SplitMenu(61559)))) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(114840), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            HRK.ShowDialog(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114844))), IconSet.SplitMenu(114848)), NodeService.SplitMenu(61559))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114852))), IconSet.SplitMenu(114856)), NodeService.SplitMenu(62254))))
                        End If
                    ' Gonderilen_Havale follows Gelen_Havale, including the 62254 second value,
                    ' and calls HRK.ExtractCommand.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Gonderilen_Havale
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114860) <> 0) = IconSet.SplitMenu(114864) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114868), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(ClientAttribute.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114872) <> 0) = IconSet.SplitMenu(114876) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332455), IconSet.SplitMenu(114880), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ClientAttribute.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114884)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114888) <> 0) = IconSet.SplitMenu(114892) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114896), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(114900) <> 0) <> IconSet.SplitMenu(114904) Then
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(114908)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(114912), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114916))), IconSet.SplitMenu(114920)), NodeService.SplitMenu(61559)))) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(114924), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            HRK.ExtractCommand(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114928))), IconSet.SplitMenu(114932)), NodeService.SplitMenu(61559))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(114936))), IconSet.SplitMenu(114940)), NodeService.SplitMenu(62254))))
                        End If
                    ' In this branch Banka_Virman_Giris runs six checks: the five from the first
                    ' branch, with the MenuItemManager test guarded by firstPropStore, and then
                    ' the computed-value check.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Banka_Virman_Giris
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114944) <> 0) = IconSet.SplitMenu(114948) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114952), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(GroupSite.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114956) <> 0) = IconSet.SplitMenu(114960) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(114964), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(114968)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(114972) <> 0) = IconSet.SplitMenu(114976) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(114980), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        ' The pair check still reports the GroupSite control with message number
                        ' 332528, as it does in the first branch.
                        If ConnectionInfo.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(Me)), MenuSite.SplitMenu(GroupSite.SplitMenu(Me)), IconSet.SplitMenu(114984) <> 0) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332528), IconSet.SplitMenu(114988), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(114992) <> 0) <> IconSet.SplitMenu(114996) Then
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(115000)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(115004), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(115008))), IconSet.SplitMenu(115012)), NodeService.SplitMenu(61559)))) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(115016), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            ' Both arguments end with NodeService.SplitMenu(61559) and differ only
                            ' in the IconSet values fed to DirectoryContext and PartitionInvoker.
                            HRK.SaveSymbol(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(115020))), IconSet.SplitMenu(115024)), NodeService.SplitMenu(61559))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(115028))), IconSet.SplitMenu(115032)), NodeService.SplitMenu(61559))))
                        End If

                    ' Banka_virman_Cikis mirrors this branch's Banka_Virman_Giris, with both
                    ' arguments ending in 61559, and calls HRK.AddToolbar.
                    Case Cls_BankaHareket.Banka_Hareket_Tipi.Banka_virman_Cikis
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(MethodList.SplitMenu(Me)), Nothing, IconSet.SplitMenu(115036) <> 0) = IconSet.SplitMenu(115040) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(115044), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(MethodList.SplitMenu(Me))
                            Exit Sub
                        End If
                        If DomainStack.SplitMenu(ClientLayout.SplitMenu(GroupSite.SplitMenu(Me)), Nothing, IconSet.SplitMenu(115048) <> 0) = IconSet.SplitMenu(115052) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332185), IconSet.SplitMenu(115056), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        If PluginStream.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me))) = DockingPaneScope.SplitMenu(IconSet.SplitMenu(115060)) Or DomainStack.SplitMenu(AssemblyInfo.SplitMenu(ContextInvoker.SplitMenu(Me)), Nothing, IconSet.SplitMenu(115064) <> 0) = IconSet.SplitMenu(115068) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332260), IconSet.SplitMenu(115072), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(ContextInvoker.SplitMenu(Me))
                            Exit Sub
                        End If
                        If ConnectionInfo.SplitMenu(MenuSite.SplitMenu(MethodList.SplitMenu(Me)), MenuSite.SplitMenu(GroupSite.SplitMenu(Me)), IconSet.SplitMenu(115076) <> 0) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332528), IconSet.SplitMenu(115080), NodeService.SplitMenu(239105))
                            Dim dd As Boolean = ActivitySerializer.SplitMenu(GroupSite.SplitMenu(Me))
                            Exit Sub
                        End If
                        SelectionLoader.syncObjectDisposed = AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me))
                        If DomainStack.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), SelectionLoader.firstPropStore, IconSet.SplitMenu(115084) <> 0) <> IconSet.SplitMenu(115088) Then
                            If SelectionLoader.SplitMenu(AssemblyInfo.SplitMenu(MenuItemManager.SplitMenu(Me)), IconSet.SplitMenu(115092)) Then
                                Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332305), IconSet.SplitMenu(115096), FormCollectionPartitionSettings.nextVersion)
                                Dim dd As Boolean = ActivitySerializer.SplitMenu(MenuItemManager.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        If NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(115100))), IconSet.SplitMenu(115104)), NodeService.SplitMenu(61559)))) Then
                            Dim rst As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(332599), IconSet.SplitMenu(115108), FormCollectionPartitionSettings.nextVersion)
                            Exit Sub
                        Else
                            HRK.AddToolbar(NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(115112))), IconSet.SplitMenu(115116)), NodeService.SplitMenu(61559))), NetworkQueue.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(WindowFactoryConditionTable.SplitMenu(SelectionLoader.dou, SelectionLoader.keywordsHandle)), IconSet.SplitMenu(115120))), IconSet.SplitMenu(115124)), NodeService.SplitMenu(61559))))
                        End If
                End Select
            End If
        Catch ASD As Exception
            ' Any exception from a check, from building the computed values or from the HRK call
            ' lands here. OutlineToken.SplitMenu receives the exception first, and then
            ' ClientQueue.SplitMenu runs with no arguments.
            OutlineToken.SplitMenu(ASD)
            Dim hata As Exception = ASD
            ClientQueue.SplitMenu()
            ' This exit keeps a failed run from reaching the confirmation message,
            ' SelectionLoader.TahsilatMod and the control updates.
            Exit Sub
        End Try
        ' This runs only once the Try has finished without an exception. It passes iw and the
        ' transaction type ConfigOptions.SeciliBankaHareketTipi on together.
        If PcitureContext.SplitMenu(MenuOptionsConditionTable.SplitMenu(Me)) Then
            ' If the PcitureContext test on MenuOptionsConditionTable.SplitMenu(Me) is False, this
            ' call is skipped and flow goes straight on to the confirmation.
            OutlineInfoConditionTable.SplitMenu(HRK, IconSet.SplitMenu(115128), ConfigOptions.SeciliBankaHareketTipi)
        End If
        ' This message is shown after every run that leaves the Try normally, including one where
        ' no Case matched. It uses number 220476 with nextVersion as the third argument.
        Dim Mesaj As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(220476), IconSet.SplitMenu(115132), FormCollectionPartitionSettings.nextVersion)
        ' SelectionLoader.TahsilatMod runs before the test below, so it runs on both the in-place
        ' path and the Else path.
        SelectionLoader.TahsilatMod()
        ' The PcitureContext test on OutlineEventArgsConditionTable.SplitMenu(Me) chooses between
        ' updating this form's own controls and the Else path. The Else path calls
        ' Dialog.ClearContext on the form and may update other open forms.
        If PcitureContext.SplitMenu(OutlineEventArgsConditionTable.SplitMenu(Me)) Then


            ' Both DialogEditor calls take values derived from BitmapEditor.SplitMenu(). The
            ' second wraps that value through FileManager, DriveEditor, StubList and TextFileSet
            ' together with NodeService.SplitMenu(1259) and EditorInfo.
            DialogEditor.SplitMenu(ActionEditor.SplitMenu(Me), FileManager.SplitMenu(BitmapEditor.SplitMenu()))
            DialogEditor.SplitMenu(ConnectionService.SplitMenu(Me), TextFileSet.SplitMenu(StubList.SplitMenu(DriveEditor.SplitMenu(FileManager.SplitMenu(BitmapEditor.SplitMenu())), NodeService.SplitMenu(1259), EditorInfo.SplitMenu(BitmapEditor.SplitMenu()))))
            ' TreeNodeDesigner.SplitMenu gets the TextFileManager control with
            ' ProjectTypePartitionSettings.nextVersion. It then gets the ContextInvoker control,
            ' the one tested through PluginStream above, with a Server.SplitMenu value taken from
            ' IconSet.ebf.
            TreeNodeDesigner.SplitMenu(TextFileManager.SplitMenu(Me), ProjectTypePartitionSettings.nextVersion)
            TreeNodeDesigner.SplitMenu(ContextInvoker.SplitMenu(Me), Server.SplitMenu(IconSet.ebf(115136)))
            ' The MethodList control, the first one checked in every case, receives
            ' ConfigOptions.bym through PluginDictionary.SplitMenu.
            PluginDictionary.SplitMenu(MethodList.SplitMenu(Me), ConfigOptions.bym)
            ' ClientEventArgs.SplitMenu is applied to MethodList and to ClientAttribute, DomainSet
            ' and GroupSite, which only some types check. All four get
            ' ProjectTypePartitionSettings.nextVersion whichever transaction type was saved.
            ClientEventArgs.SplitMenu(MethodList.SplitMenu(Me), ProjectTypePartitionSettings.nextVersion)
            ClientEventArgs.SplitMenu(ClientAttribute.SplitMenu(Me), ProjectTypePartitionSettings.nextVersion)
            ClientEventArgs.SplitMenu(DomainSet.SplitMenu(Me), ProjectTypePartitionSettings.nextVersion)
            ClientEventArgs.SplitMenu(GroupSite.SplitMenu(Me), ProjectTypePartitionSettings.nextVersion)

        Else

            ' Dialog.ClearContext and FormResolverConditionTable.SplitMenu both act on this form
            ' with an IconSet-derived Boolean. They run before the SeciliTreeNodeContext tests, so
            ' any update to the other forms comes after them.
            Dialog.ClearContext(Me, IconSet.SplitMenu(115140) <> 0)
            FormResolverConditionTable.SplitMenu(Me, IconSet.SplitMenu(115144) <> 0)


            ' This If and the next are independent, not ElseIf. Each compares ConfigOptions.SeciliTreeNodeContext
            ' with its own value and makes its own AssemblySettings.SplitMenu call.
            If ConfigOptions.SeciliTreeNodeContext = IconSet.SplitMenu(115148) Then
                ' My.Forms.BANKA_ANA is the project's default instance of that form. My.Forms
                ' creates it on access if none exists, and the instance is then passed through
                ' BitmapResolverConditionTable.SplitMenu.
                AssemblySettings.SplitMenu(BitmapResolverConditionTable.SplitMenu(My.Forms.BANKA_ANA))
            End If

            If ConfigOptions.SeciliTreeNodeContext = IconSet.SplitMenu(115152) Then
                ' The My.Forms.BANKA_HAREKETLER default instance goes through
                ' ViewManagerConditionTable.SplitMenu in the same way. If SeciliTreeNodeContext
                ' matches neither IconSet value, neither form is touched.
                AssemblySettings.SplitMenu(ViewManagerConditionTable.SplitMenu(My.Forms.BANKA_HAREKETLER))
            End If

        End If


    End Sub


End Class
End Namespace
