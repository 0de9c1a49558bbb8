' Handles the events of the check and note entry form, mostly by passing values through shared
' ElleFen helpers. When either date changes, both dates are read again and a derived Decimal is
' written back to the form. The picker buttons first write a selection value into shared ElleFen
' state and then open the default CARI_SEC or BANKA_SEC form, so that value must be assigned
' before the dialog is shown. The three combo handlers share one pattern: guard checks, a DataSet
' query keyed by the combo, one more check on the result, then three fields copied into controls.
Imports ElleFen.TableFunctions
Imports System.IO
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class CEK_SENET_EKLE
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    Private alb As Cls_CekSenet

    ''' <summary>
    ''' One handler serves both date pickers, so a change to either recomputes from both current
    ''' values. Changing only one picker's source chain would make the two dates disagree.
    ''' </summary>
    Private Sub Tarih_ValueChanged(sender As Object, e As EventArgs) Handles DT_TARIH.ValueChanged, DT_VADE.ValueChanged
        Dim o, x As DateTime
        ' The date from the DialogSettings chain becomes o, and the QueueScope chain later gives
        ' x. Both go through the same FileManager, DriveEditor and FormLayoutProjectScope
        ' conversion, so only their source differs.
        Dim y As DateTime = ElleFen.PageStack.SplitMenu(ElleFen.DialogSettings.SplitMenu(Me))
        o = ElleFen.FormLayoutProjectScope.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(y)))
        ' y is reused for the second date. It has to be read again here, because o was already
        ' derived from its previous value.
        y = ElleFen.PageStack.SplitMenu(ElleFen.QueueScope.SplitMenu(Me))
        x = ElleFen.FormLayoutProjectScope.SplitMenu(ElleFen.DriveEditor.SplitMenu(ElleFen.FileManager.SplitMenu(y)))
        ' The two dates go to SymbolLoader.SplitMenu together with three IconSet values, with o
        ' before x. The result is wrapped in a Decimal before RegistrySite.SplitMenu writes it to
        ' the control returned for this form.
        ElleFen.RegistrySite.SplitMenu(ElleFen.DriveEventArgs.SplitMenu(Me), New Decimal(ElleFen.SymbolLoader.SplitMenu(ElleFen.IconSet.SplitMenu(176624), o, x, ElleFen.IconSet.SplitMenu(176628), ElleFen.IconSet.SplitMenu(176632))))
    End Sub

    Private Sub ShowListByType(sender As Object, e As EventArgs) Handles Button_CariSec.Click
        ' Both check kinds (Alinan_Cek, Verilen_Cek) share one selection value and both note kinds
        ' share the other. If nextVersion matches none of the four cases,
        ' SeciliDockingPaneSettings keeps whatever value an earlier handler left in it.
        Select Case ElleFen.SymbolService.nextVersion
            Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Alinan_Cek, Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Verilen_Cek
                ElleFen.StoreFactory.SeciliDockingPaneSettings = ElleFen.IconSet.SplitMenu(176636)
            Case Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Alinan_Senet, Cls_CekSenet.Cek_Senet_Ekleme_Tipi.Verilen_Senet
                ElleFen.StoreFactory.SeciliDockingPaneSettings = ElleFen.IconSet.SplitMenu(176640)
        End Select
        ' The same default CARI_SEC instance is opened by this handler and by the next two. Only
        ' the value written to SeciliDockingPaneSettings just before the call tells them apart.
        Dim result As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub

    ''' <summary>
    ''' Unlike ShowListByType, this handler writes a fixed selection value whatever the current
    ''' entry type is.
    ''' </summary>
    Private Sub ShowSecondList(sender As Object, e As EventArgs) Handles Button_BorcluCariSec.Click
        ElleFen.StoreFactory.SeciliDockingPaneSettings = ElleFen.IconSet.SplitMenu(176644)
        Dim result As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub

    ''' <summary>
    ''' This handler follows the same pattern as ShowSecondList but with its own fixed value. The
    ''' Kefil button therefore opens the shared CARI_SEC form under a different selection.
    ''' </summary>
    Private Sub ShowThirdList(sender As Object, e As EventArgs) Handles Button_KefilCariSec.Click
        ElleFen.StoreFactory.SeciliDockingPaneSettings = ElleFen.IconSet.SplitMenu(176648)
        Dim result As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.CARI_SEC)
    End Sub

    Private Sub ShowFourthList(sender As Object, e As EventArgs) Handles Button_BankaSec.Click
        ' This sets ConfigOptions.SeciliProcessQueue rather than StoreFactory.SeciliDockingPaneSettings, so byt keeps whatever value
        ' the last list handler left in it.
        ElleFen.ConfigOptions.SeciliProcessQueue = ElleFen.IconSet.SplitMenu(176652)
        Dim result As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.BANKA_SEC)
    End Sub

    Private Sub Recalculate(sender As Object, e As EventArgs) Handles BTN_IADE.Click
        ' The flag is set before the call on CekSenetFonksiyonlari so that the call sees it.
        CekSenetFonksiyonlari.bp = ElleFen.IconSet.SplitMenu(176656) <> 0
        ' The call passes SymbolService.bzd together with a fixed IconSet value. What happens
        ' depends on the bp flag set just above.
        CekSenetFonksiyonlari.SplitMenu(ElleFen.SymbolService.bzd, ElleFen.IconSet.SplitMenu(176660))
    End Sub

    Private Sub LookupFirstCode(sender As Object, e As EventArgs) Handles Combo_Banka.SelectedIndexChanged
        ' The Then branch is empty, so the lookup runs only when the LineTokenConditionTable value
        ' for the bank combo differs from FormCollectionPartitionSettings.nextVersion.
        If ElleFen.LineTokenConditionTable.SplitMenu(ElleFen.StubSettings.SplitMenu(Me)) = ElleFen.FormCollectionPartitionSettings.nextVersion Then
        Else
            ' This returns early when the ActivatorContext value for the combo equals either of
            ' two IconSet values. The check runs before any query is made.
            If ElleFen.ActivatorContext.SplitMenu(ElleFen.StubSettings.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(176664) Or ElleFen.ActivatorContext.SplitMenu(ElleFen.StubSettings.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(176668) Then Exit Sub
            ' This is a third guard: DomainStack.SplitMenu gets the combo's ClientLayout value,
            ' Nothing, and a flag that is True when its IconSet value is non-zero. A matching
            ' result stops the lookup.
            If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.StubSettings.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(176672) <> 0) = ElleFen.IconSet.SplitMenu(176676) Then Exit Sub
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The query combines the NodeService.SplitMenu(373076) value with the combo's MenuSite
            ' value. The two cari combos below use 373268 instead.
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(373076), ElleFen.MenuSite.SplitMenu(ElleFen.StubSettings.SplitMenu(Me)))))
            ' This reads one field from ds through the same OptionsManager, DirectoryContext and
            ' FileStream chain as the assignments below. If it equals the IconSet value, the
            ' handler returns and none of the three controls change.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176680)))) = ElleFen.IconSet.SplitMenu(176684) Then Exit Sub
            ' Each of the three assignments reads a different key from the same ds. The value goes
            ' through PartitionInvoker and PcitureQueue with its own NodeService value, and
            ' TreeNodeDesigner.SplitMenu then writes it into a separate control of the form.
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ConnectionSettings.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176688))), ElleFen.IconSet.SplitMenu(176692)), ElleFen.NodeService.SplitMenu(4434))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.TextFileDictionary.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176696))), ElleFen.IconSet.SplitMenu(176700)), ElleFen.NodeService.SplitMenu(4378))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.CommandInvoker.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176704))), ElleFen.IconSet.SplitMenu(176708)), ElleFen.NodeService.SplitMenu(4407))))
        End If
    End Sub

    ''' <summary>
    ''' This has the same structure as LookupFirstCode for the Borclu combo. The same guards, the
    ''' same early exits and the same order of steps apply.
    ''' </summary>
    Private Sub LookupSecondCode(sender As Object, e As EventArgs) Handles Combo_Borclu_Cari.SelectedIndexChanged
        If ElleFen.LineTokenConditionTable.SplitMenu(ElleFen.DriveSet.SplitMenu(Me)) = ElleFen.FormCollectionPartitionSettings.nextVersion Then
        Else
            If ElleFen.ActivatorContext.SplitMenu(ElleFen.DriveSet.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(176712) Or ElleFen.ActivatorContext.SplitMenu(ElleFen.DriveSet.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(176716) Then Exit Sub
            If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.DriveSet.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(176720) <> 0) = ElleFen.IconSet.SplitMenu(176724) Then Exit Sub
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The Borclu and Kefil lookups query with the same NodeService value (373268). Only
            ' the combo passed through MenuSite differs.
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(373268), ElleFen.MenuSite.SplitMenu(ElleFen.DriveSet.SplitMenu(Me)))))
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176728)))) = ElleFen.IconSet.SplitMenu(176732) Then Exit Sub
            ' The three NodeService values 9030, 9116 and 9005 are shared with LookupThirdCode in
            ' the same order. Only the target controls differ.
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.StoreSite.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176736))), ElleFen.IconSet.SplitMenu(176740)), ElleFen.NodeService.SplitMenu(9030))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DatabaseAttribute.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176744))), ElleFen.IconSet.SplitMenu(176748)), ElleFen.NodeService.SplitMenu(9116))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeviceTree.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176752))), ElleFen.IconSet.SplitMenu(176756)), ElleFen.NodeService.SplitMenu(9005))))
        End If
    End Sub

    ''' <summary>
    ''' This is the Kefil version of the lookup. It uses the same query and field values as
    ''' LookupSecondCode but fills the controls returned by MemoryOptions, ProcessEventArgs and
    ''' ClientService.
    ''' </summary>
    Private Sub LookupThirdCode(sender As Object, e As EventArgs) Handles Combo_Kefil_Cari.SelectedIndexChanged
        If ElleFen.LineTokenConditionTable.SplitMenu(ElleFen.NodeList.SplitMenu(Me)) = ElleFen.FormCollectionPartitionSettings.nextVersion Then
        Else
            If ElleFen.ActivatorContext.SplitMenu(ElleFen.NodeList.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(176760) Or ElleFen.ActivatorContext.SplitMenu(ElleFen.NodeList.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(176764) Then Exit Sub
            If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.NodeList.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(176768) <> 0) = ElleFen.IconSet.SplitMenu(176772) Then Exit Sub
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(373268), ElleFen.MenuSite.SplitMenu(ElleFen.NodeList.SplitMenu(Me)))))
            ' This return leaves the three Kefil controls holding their earlier values, because
            ' they are written only after this check passes.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176776)))) = ElleFen.IconSet.SplitMenu(176780) Then Exit Sub
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.MemoryOptions.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176784))), ElleFen.IconSet.SplitMenu(176788)), ElleFen.NodeService.SplitMenu(9030))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ProcessEventArgs.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176792))), ElleFen.IconSet.SplitMenu(176796)), ElleFen.NodeService.SplitMenu(9116))))
            ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ClientService.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(176800))), ElleFen.IconSet.SplitMenu(176804)), ElleFen.NodeService.SplitMenu(9005))))
        End If
    End Sub

End Class
End Namespace
