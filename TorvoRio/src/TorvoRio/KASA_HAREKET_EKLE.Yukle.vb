' Sets up the KASA_HAREKET_EKLE form when it loads: it picks a layout for the Kasa_Hareket_Tipi
' value held in ToolboxProvider.cas, then, under one condition, fills Combo_Cari, Combo_Banka,
' Combo_Kasa1 and Combo_Kasa2 from datasets. Every size, flag, threshold and key comes from
' IconSet.SplitMenu or NodeService.SplitMenu called with a numeric key, so the form's shape
' depends on those lookups rather than on literals here. ToolboxProvider is the shared state the
' load handler reads: cas, nextVersion, cau and queryList. Button_Vazgec passes the form itself to
' a separate helper.
Imports ElleFen

Namespace TorvoRio
Partial Public Class KASA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs from the form's Load event, so the ToolboxProvider values it reads must be set before
    ''' the form is shown. The Select Case runs before any combo is filled, so the layout is applied
    ''' first.
    ''' </summary>
    Private Sub KASA_HAREKET_EKLE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every Boolean in this handler is built the same way: a looked-up number compared with
        ' zero, so a lookup of 0 gives False and any other value gives True.
        SelectionLoader.FormEfekt(Me, IconSet.SplitMenu(184784) <> 0)
        ' Only the eight listed Kasa_Hareket_Tipi values have a branch. For any other value of cas
        ' no case runs, and the form keeps its designer size, control states and label texts.
        Select Case ToolboxProvider.cas
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gelir
                ' Each branch follows one pattern: a Size for the form, a Size for Panel1, one
                ' Boolean per control, then label values. The keys rise by 4 from call to call
                ' (184788, 184792, 184796, ...), and each branch has its own block of keys, so
                ' each type can get its own layout.
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(184788), IconSet.SplitMenu(184792)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(184796), IconSet.SplitMenu(184800)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(184804) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(184808) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(184812) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(184816) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(184820) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(184824) <> 0)
                ' LABEL_FORMBILGI gets a value looked up by key, and each branch uses a different
                ' key here, so each movement type shows its own value in that label.
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(323220))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Genel_Gider
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(184828), IconSet.SplitMenu(184832)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(184836), IconSet.SplitMenu(184840)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(184844) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(184848) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(184852) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(184856) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(184860) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(184864) <> 0)
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(323373))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Tahsilat
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(184868), IconSet.SplitMenu(184872)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(184876), IconSet.SplitMenu(184880)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(184884) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(184888) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(184892) <> 0)
                ' Unlike the Genel_Gelir and Genel_Gider branches, the two Cari_Nakit branches
                ' also pass a flag for Label11.
                MenuItemConverter.SplitMenu(Label11, IconSet.SplitMenu(184896) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(184900) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(184904) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(184908) <> 0)
                ' Both Cari_Nakit branches pass key 328651 for Label1, so Label1 gets the same
                ' value for Cari_Nakit_Tahsilat and Cari_Nakit_Odeme; only LABEL_FORMBILGI differs
                ' between them.
                PartitionScope.SplitMenu(Label1, NodeService.SplitMenu(328651))
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(376527))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Cari_Nakit_Odeme
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(184912), IconSet.SplitMenu(184916)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(184920), IconSet.SplitMenu(184924)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(184928) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(184932) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(184936) <> 0)
                MenuItemConverter.SplitMenu(Label11, IconSet.SplitMenu(184940) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(184944) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(184948) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(184952) <> 0)
                PartitionScope.SplitMenu(Label1, NodeService.SplitMenu(328651))
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(376572))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankadan_Cekilen
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(184956), IconSet.SplitMenu(184960)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(184964), IconSet.SplitMenu(184968)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(184972) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(184976) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(184980) <> 0)
                ' The Bankadan_Cekilen and Bankaya_Yatirilan branches flag Label4 where the
                ' Cari_Nakit branches flag Label11.
                MenuItemConverter.SplitMenu(Label4, IconSet.SplitMenu(184984) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(184988) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(184992) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(184996) <> 0)
                ' Key 223424 for Label1 is shared by Bankadan_Cekilen and Bankaya_Yatirilan.
                PartitionScope.SplitMenu(Label1, NodeService.SplitMenu(223424))
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(376611))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Bankaya_Yatirilan
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(185000), IconSet.SplitMenu(185004)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(185008), IconSet.SplitMenu(185012)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(185016) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(185020) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(185024) <> 0)
                MenuItemConverter.SplitMenu(Label4, IconSet.SplitMenu(185028) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(185032) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(185036) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(185040) <> 0)
                PartitionScope.SplitMenu(Label1, NodeService.SplitMenu(223424))
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(376660))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_Virman_Giris
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(185044), IconSet.SplitMenu(185048)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(185052), IconSet.SplitMenu(185056)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(185060) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(185064) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(185068) <> 0)
                ' Only the two Virman branches flag Label6.
                MenuItemConverter.SplitMenu(Label6, IconSet.SplitMenu(185072) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(185076) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(185080) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(185084) <> 0)
                ' The two Virman branches swap keys between Label1 and Label7. Kasa_Virman_Giris
                ' gives Label1 key 376711 and Label7 key 376732, while Kasa_virman_Cikis gives
                ' Label1 key 376732 and Label7 key 376711, so the two labels trade values between
                ' the two types.
                PartitionScope.SplitMenu(Label1, NodeService.SplitMenu(376711))
                PartitionScope.SplitMenu(Label7, NodeService.SplitMenu(376732))
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(357759))
            Case Cls_KasaHareket.Kasa_Hareket_Tipi.Kasa_virman_Cikis
                EditorSet.SplitMenu(Me, New Size(IconSet.SplitMenu(185088), IconSet.SplitMenu(185092)))
                FileConverter.SplitMenu(Panel1, New Size(IconSet.SplitMenu(185096), IconSet.SplitMenu(185100)))
                MenuItemConverter.SplitMenu(Combo_Kasa2, IconSet.SplitMenu(185104) <> 0)
                MenuItemConverter.SplitMenu(Label2, IconSet.SplitMenu(185108) <> 0)
                MenuItemConverter.SplitMenu(Combo_Kasa1, IconSet.SplitMenu(185112) <> 0)
                MenuItemConverter.SplitMenu(Label6, IconSet.SplitMenu(185116) <> 0)
                MenuItemConverter.SplitMenu(Combo_Cari, IconSet.SplitMenu(185120) <> 0)
                MenuItemConverter.SplitMenu(Combo_Banka, IconSet.SplitMenu(185124) <> 0)
                MenuItemConverter.SplitMenu(Label1, IconSet.SplitMenu(185128) <> 0)
                PartitionScope.SplitMenu(Label1, NodeService.SplitMenu(376732))
                PartitionScope.SplitMenu(Label7, NodeService.SplitMenu(376711))
                PartitionScope.SplitMenu(LABEL_FORMBILGI, NodeService.SplitMenu(357798))
        End Select
        ' The combos are filled only when ToolboxProvider.nextVersion equals a looked-up value.
        ' Otherwise they stay as the designer left them, whatever the movement type.
        If ToolboxProvider.nextVersion = IconSet.SplitMenu(185132) Then
            Dim ds1 As DataSet = SymbolScope.SplitMenu()
            ' The dataset for Combo_Cari is built from a looked-up key. The combo then gets a
            ' value derived from that dataset through OptionsManager and DirectoryContext, and two
            ' more calls pass it keys 8743 and 8725.
            ds1 = BuilderSettings.SplitMenu(NodeService.SplitMenu(371952))
            ConnectionSet.SplitMenu(Combo_Cari, DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds1), IconSet.SplitMenu(185136)))
            DomainSettings.SplitMenu(Combo_Cari, NodeService.SplitMenu(8743))
            PackageStack.SplitMenu(Combo_Cari, NodeService.SplitMenu(8725))
            ' ClientEventArgs is applied to Combo_Cari only when a number read from the same
            ' dataset, converted through FileStream and ClientType, is above a looked-up
            ' threshold; otherwise this step is skipped.
            If ClientType.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds1), IconSet.SplitMenu(185140)))) > IconSet.SplitMenu(185144) Then ClientEventArgs.SplitMenu(Combo_Cari, ProjectTypePartitionSettings.nextVersion)
            Dim ds2 As DataSet = SymbolScope.SplitMenu()
            ds2 = BuilderSettings.SplitMenu(NodeService.SplitMenu(223435))
            ConnectionSet.SplitMenu(Combo_Banka, DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds2), IconSet.SplitMenu(185148)))
            DomainSettings.SplitMenu(Combo_Banka, NodeService.SplitMenu(4328))
            PackageStack.SplitMenu(Combo_Banka, NodeService.SplitMenu(4257))
            ' ToolboxProvider.cau is passed to Combo_Banka only when it is above the looked-up
            ' threshold, so a value at or below it leaves Combo_Banka without this step.
            If ToolboxProvider.cau > IconSet.SplitMenu(185152) Then PluginDictionary.SplitMenu(Combo_Banka, ToolboxProvider.cau)
            Dim ds3 As DataSet = SymbolScope.SplitMenu()
            ' The VB binary If turns a Nothing result from PageInvoker into an empty string, so
            ' BuilderSettings never gets Nothing. The argument is built from a looked-up key and
            ' ToolboxProvider.queryList.
            ds3 = BuilderSettings.SplitMenu(If(PageInvoker.SplitMenu(NodeService.SplitMenu(376753), ToolboxProvider.queryList), ""))
            ConnectionSet.SplitMenu(Combo_Kasa1, DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds3), IconSet.SplitMenu(185156)))
            DomainSettings.SplitMenu(Combo_Kasa1, NodeService.SplitMenu(52233))
            PackageStack.SplitMenu(Combo_Kasa1, NodeService.SplitMenu(26465))
            ' Unlike the guarded call for Combo_Cari, this call on Combo_Kasa1 always runs.
            ClientEventArgs.SplitMenu(Combo_Kasa1, ProjectTypePartitionSettings.nextVersion)
            ' ds3 is reused for Combo_Kasa2. Both Kasa combos get keys 52233 and 26465, so they
            ' are set up alike, though their datasets are built differently.
            ds3 = SymbolScope.SplitMenu()
            ds3 = BuilderSettings.SplitMenu(NodeService.SplitMenu(223309))
            ConnectionSet.SplitMenu(Combo_Kasa2, DirectoryContext.SplitMenu(OptionsManager.SplitMenu(ds3), IconSet.SplitMenu(185160)))
            DomainSettings.SplitMenu(Combo_Kasa2, NodeService.SplitMenu(52233))
            PackageStack.SplitMenu(Combo_Kasa2, NodeService.SplitMenu(26465))
            ' queryList affects both Kasa combos: it shapes the Combo_Kasa1 dataset above, and it
            ' is passed to Combo_Kasa2 here only when it is above a looked-up threshold.
            If ToolboxProvider.queryList > IconSet.SplitMenu(185164) Then PluginDictionary.SplitMenu(Combo_Kasa2, ToolboxProvider.queryList)
        End If
    End Sub

    ''' <summary>
    ''' Despite its generic name, this handles only Button_Vazgec.Click. It passes the form and a
    ''' Boolean built from a lookup to FormResolverConditionTable.SplitMenu and does nothing else.
    ''' </summary>
    Private Sub Buton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Vazgec.Click
        FormResolverConditionTable.SplitMenu(Me, IconSet.SplitMenu(185168) <> 0)
    End Sub
End Class
End Namespace
