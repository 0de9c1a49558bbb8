' Builds the bank-movement entry window when it loads and handles its cancel button. The Load
' handler first branches on ConfigOptions.SeciliBankaHareketTipi to size the window and an inner
' panel, switch a set of controls on or off and apply text by key. It then checks
' ConfigOptions.SeciliNodeDesigner and, if it matches, fills four controls in a fixed order. Each
' fill fetches a DataSet, binds one entry of it to a control, and sets two further keyed
' properties on that control. The fourth fill builds its query from ConfigOptions.bym, which the
' third fill passes to its control first, so those steps must keep their order.
Namespace TorvoRio
Partial Public Class BANKA_HAREKET_EKLE
    Inherits System.Windows.Forms.Form

#Region "Control Methods"

    ''' <summary>
    ''' Lays the window out for the movement kind held in ConfigOptions.SeciliBankaHareketTipi. Then, only when byo
    ''' matches one looked-up value, it fills four lists from stored data. Every size and on/off
    ''' flag here is read from IconSet.SplitMenu by key, so the stored values decide the layout.
    ''' </summary>
    Private Sub SplitMenu(e As Object, m As EventArgs) Handles MyBase.Load
        ' Runs before the Select, so it applies to every movement type, including a type that
        ' matches none of the Case branches. The form and a flag (looked-up value not zero) are
        ' handed to SelectionLoader.FormEfekt.
        Global.ElleFen.SelectionLoader.FormEfekt(Me, Global.ElleFen.IconSet.SplitMenu(113648) <> 0)
        ' Exactly one branch runs. Each branch draws its keys from a run that rises in steps of
        ' four, with no key shared between branches. For example, Gelen_Havale reads 113852
        ' through 113900, which is 13 keys: two for the window size, two for the panel size, seven
        ' visibility flags and two designer values. If the type matches no Case, nothing in this
        ' block changes and the load continues to the data block below.
        Select Case Global.ElleFen.ConfigOptions.SeciliBankaHareketTipi
            ' The two general branches (income and expense) read 12 keys instead of 13. They set
            ' six visibility flags and make no keyed PartitionScope call on DomainConditionTable.
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Genel_Gelir
                ' Width and height come from two consecutive keys, here 113652 and 113656, and are
                ' applied to the form itself through NodeTokenConditionTable.SplitMenu.
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113652), Global.ElleFen.IconSet.SplitMenu(113656)))
                ' PluginScopeConditionTable.SplitMenu(Me) yields a control of this form.
                ' FileConverter gives it its own size from the next two keys, separately from the
                ' window size set just above.
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113660), Global.ElleFen.IconSet.SplitMenu(113664)))
                ' Every visibility line follows the same pattern: an accessor picks a control from
                ' Me, and MenuItemConverter receives True exactly when the looked-up value is not
                ' zero. A stored value of 0 therefore gives False, and any other number gives
                ' True.
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113668) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113672) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113676) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113680) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113684) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113688) <> 0)
                ' This line and the next pass the same NodeService key to
                ' BookmarkManagerConditionTable's control. The call happens when
                ' SeciliNodeDesigner equals either of two separately looked-up values, so the pair
                ' behaves as an Or over two keys.
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113692) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323220))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113696) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323220))
            ' This branch uses the same controls as Genel_Gelir but switches them in a different
            ' order and reads its own keys, 113700 to 113744. Its BookmarkManagerConditionTable
            ' text comes from NodeService key 323373.
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Genel_Gider
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113700), Global.ElleFen.IconSet.SplitMenu(113704)))
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113708), Global.ElleFen.IconSet.SplitMenu(113712)))
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113716) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113720) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113724) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113728) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113732) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113736) <> 0)
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113740) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323373))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113744) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323373))
            ' The deposit and withdrawal branches add FormSiteConditionTable to the controls being
            ' switched, which gives seven flags. After the flags are set, they also give
            ' DomainConditionTable a keyed value.
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Bankaya_Yatirilan
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113748), Global.ElleFen.IconSet.SplitMenu(113752)))
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113756), Global.ElleFen.IconSet.SplitMenu(113760)))
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113764) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113768) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113772) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.FormSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113776) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113780) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113784) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113788) <> 0)
                ' This call comes after DomainConditionTable's visibility flag is set. It passes
                ' NodeService key 223300, and Bankadan_Cekilen passes the same key at its matching
                ' line.
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(223300))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113792) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323514))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113796) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323514))
            ' This branch has the same control sequence as Bankaya_Yatirilan and reads its own
            ' keys, 113800 to 113848. Only the final BookmarkManagerConditionTable key differs
            ' from the deposit branch (323640).
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Bankadan_Cekilen
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113800), Global.ElleFen.IconSet.SplitMenu(113804)))
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113808), Global.ElleFen.IconSet.SplitMenu(113812)))
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113816) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113820) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113824) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.FormSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113828) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113832) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113836) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113840) <> 0)
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(223300))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113844) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323640))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113848) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323640))
            ' The two transfer (havale) branches switch StoreHelperConditionTable where the
            ' deposit branches switch FormSiteConditionTable. They read keys 113852 to 113900 here
            ' and 113904 to 113952 in the next branch.
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Gelen_Havale
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113852), Global.ElleFen.IconSet.SplitMenu(113856)))
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113860), Global.ElleFen.IconSet.SplitMenu(113864)))
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113868) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113872) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113876) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.StoreHelperConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113880) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113884) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113888) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113892) <> 0)
                ' Both havale branches hand DomainConditionTable the same NodeService key, 328651.
                ' A change to this key affects incoming and outgoing transfers alike.
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(328651))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113896) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323797))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113900) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323797))
            ' This branch mirrors Gelen_Havale line for line. Only its IconSet range and the
            ' BookmarkManagerConditionTable key (323915) differ.
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Gonderilen_Havale
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113904), Global.ElleFen.IconSet.SplitMenu(113908)))
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113912), Global.ElleFen.IconSet.SplitMenu(113916)))
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113920) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113924) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113928) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.StoreHelperConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113932) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113936) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113940) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113944) <> 0)
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(328651))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113948) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323915))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(113952) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(323915))
            ' The two virman branches switch AddinContextConditionTable and are the only branches
            ' that also set a keyed value on WindowScopeConditionTable.
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Banka_Virman_Giris
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113956), Global.ElleFen.IconSet.SplitMenu(113960)))
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(113964), Global.ElleFen.IconSet.SplitMenu(113968)))
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113972) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113976) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113980) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.AddinContextConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113984) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113988) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113992) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(113996) <> 0)
                ' For the incoming virman, DomainConditionTable receives key 331609 and
                ' WindowScopeConditionTable receives 331632. Banka_virman_Cikis swaps this pair,
                ' so the two controls trade values between the two directions.
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(331609))
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.WindowScopeConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(331632))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(114000) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(324066))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(114004) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(324066))
            ' This branch has the same control order as Banka_Virman_Giris and reads keys 114008
            ' to 114056. Its DomainConditionTable and WindowScopeConditionTable keys are reversed,
            ' as traced above.
            Case Cls_BankaHareket.Banka_Hareket_Tipi.Banka_virman_Cikis
                Global.ElleFen.NodeTokenConditionTable.SplitMenu(Me, New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(114008), Global.ElleFen.IconSet.SplitMenu(114012)))
                Global.ElleFen.FileConverter.SplitMenu(Global.ElleFen.PluginScopeConditionTable.SplitMenu(Me), New System.Drawing.Size(Global.ElleFen.IconSet.SplitMenu(114016), Global.ElleFen.IconSet.SplitMenu(114020)))
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(114024) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(114028) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientSiteConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(114032) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.AddinContextConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(114036) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(114040) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(114044) <> 0)
                Global.ElleFen.MenuItemConverter.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.IconSet.SplitMenu(114048) <> 0)
                ' This is the reverse of the Giris pair: 331632 goes to DomainConditionTable and
                ' 331609 goes to WindowScopeConditionTable.
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.DomainConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(331632))
                Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.WindowScopeConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(331609))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(114052) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(324152))
                If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(114056) Then Global.ElleFen.PartitionScope.SplitMenu(Global.ElleFen.BookmarkManagerConditionTable.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(324152))
        End Select
        ' The data block runs after the Select, whichever branch ran, and only when
        ' SeciliNodeDesigner equals the value for key 114060. If the value differs, the layout is
        ' set but none of the four controls is filled.
        If Global.ElleFen.ConfigOptions.SeciliNodeDesigner = Global.ElleFen.IconSet.SplitMenu(114060) Then
            ' Each fill repeats the same sequence. BuilderSettings.SplitMenu returns a DataSet for
            ' a NodeService key. OptionsManager and DirectoryContext then take one keyed entry
            ' from it, ConnectionSet binds that entry to a control, and DomainSettings and
            ' PackageStack give the same control two more keyed values.
            Dim firstData As System.Data.DataSet = Global.ElleFen.SymbolScope.SplitMenu()
            firstData = Global.ElleFen.BuilderSettings.SplitMenu(Global.ElleFen.NodeService.SplitMenu(331655))
            ' The entry selector key (114064) is read from IconSet, like the layout keys. The same
            ' NodeService query could therefore bind a different entry if that stored value
            ' changed.
            Global.ElleFen.ConnectionSet.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.DirectoryContext.SplitMenu(Global.ElleFen.OptionsManager.SplitMenu(firstData), Global.ElleFen.IconSet.SplitMenu(114064)))
            Global.ElleFen.DomainSettings.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(52233))
            Global.ElleFen.PackageStack.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(26465))
            ' The extra PluginDictionary call happens only when ToolboxProvider.cau is greater
            ' than the value for key 114068. The same cau is both tested and passed, so a cau
            ' equal to that value is skipped.
            If Global.ElleFen.ToolboxProvider.cau > Global.ElleFen.IconSet.SplitMenu(114068) Then Global.ElleFen.PluginDictionary.SplitMenu(Global.ElleFen.DomainSet.SplitMenu(Me), Global.ElleFen.ToolboxProvider.cau)
            ' The second fill targets ClientAttribute with query key 331770 and entry key 114072,
            ' then sets values from NodeService keys 8743 and 8725.
            Dim secondData As System.Data.DataSet = Global.ElleFen.SymbolScope.SplitMenu()
            secondData = Global.ElleFen.BuilderSettings.SplitMenu(Global.ElleFen.NodeService.SplitMenu(331770))
            Global.ElleFen.ConnectionSet.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.DirectoryContext.SplitMenu(Global.ElleFen.OptionsManager.SplitMenu(secondData), Global.ElleFen.IconSet.SplitMenu(114072)))
            Global.ElleFen.DomainSettings.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(8743))
            Global.ElleFen.PackageStack.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(8725))
            ' This line reads secondData again with a different entry key (114076) and runs the
            ' result through FileStream and then ClientType. ClientEventArgs applies
            ' ProjectTypePartitionSettings.nextVersion only when that result exceeds the value for
            ' key 114080. It depends on secondData still holding the DataSet loaded just above, so
            ' it must stay before any reassignment.
            If Global.ElleFen.ClientType.SplitMenu(Global.ElleFen.FileStream.SplitMenu(Global.ElleFen.DirectoryContext.SplitMenu(Global.ElleFen.OptionsManager.SplitMenu(secondData), Global.ElleFen.IconSet.SplitMenu(114076)))) > Global.ElleFen.IconSet.SplitMenu(114080) Then Global.ElleFen.ClientEventArgs.SplitMenu(Global.ElleFen.ClientAttribute.SplitMenu(Me), Global.ElleFen.ProjectTypePartitionSettings.nextVersion)
            ' thirdData serves two fills: this one for MethodList, and then, after reassignment,
            ' the GroupSite fill. Both use NodeService keys 4328 and 332010 for their two extra
            ' values.
            Dim thirdData As System.Data.DataSet = Global.ElleFen.SymbolScope.SplitMenu()
            thirdData = Global.ElleFen.BuilderSettings.SplitMenu(Global.ElleFen.NodeService.SplitMenu(331893))
            Global.ElleFen.ConnectionSet.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.DirectoryContext.SplitMenu(Global.ElleFen.OptionsManager.SplitMenu(thirdData), Global.ElleFen.IconSet.SplitMenu(114084)))
            Global.ElleFen.DomainSettings.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(4328))
            Global.ElleFen.PackageStack.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(332010))

            ' Passes ConfigOptions.bym to MethodList. The GroupSite query two lines below is built
            ' from the same bym, so this control's value and the next list's contents come from
            ' one source.
            Global.ElleFen.PluginDictionary.SplitMenu(Global.ElleFen.MethodList.SplitMenu(Me), Global.ElleFen.ConfigOptions.bym)
            ' This assignment must follow the MethodList steps, because thirdData is replaced here
            ' and the MethodList binding above was made from the earlier DataSet.
            thirdData = Global.ElleFen.SymbolScope.SplitMenu()
            ' PageInvoker combines NodeService key 332027 with bym to form the query text. The If
            ' operator hands BuilderSettings an empty String in place of Nothing when PageInvoker
            ' returns Nothing.
            thirdData = Global.ElleFen.BuilderSettings.SplitMenu(If(Global.ElleFen.PageInvoker.SplitMenu(Global.ElleFen.NodeService.SplitMenu(332027), Global.ElleFen.ConfigOptions.bym), ""))
            ' GroupSite is bound with entry key 114088 from the DataSet built from bym. It then
            ' receives the same two NodeService values that MethodList did (4328 and 332010).
            Global.ElleFen.ConnectionSet.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.DirectoryContext.SplitMenu(Global.ElleFen.OptionsManager.SplitMenu(thirdData), Global.ElleFen.IconSet.SplitMenu(114088)))
            Global.ElleFen.DomainSettings.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(4328))
            Global.ElleFen.PackageStack.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.NodeService.SplitMenu(332010))
            Global.ElleFen.ClientEventArgs.SplitMenu(Global.ElleFen.GroupSite.SplitMenu(Me), Global.ElleFen.ProjectTypePartitionSettings.nextVersion)
        End If
    End Sub


    ''' <summary>
    ''' Handles the Click of Button_Vazgec. It reads one IconSet key, 114092, which follows straight
    ''' after the keys the Load handler uses.
    ''' </summary>
    Private Sub ClearContext(e As Object, m As EventArgs) Handles Button_Vazgec.Click
        ' Passes the form and a flag to FormResolverConditionTable.SplitMenu, with the same
        ' not-zero rule used for the flags in the Load handler.
        Global.ElleFen.FormResolverConditionTable.SplitMenu(Me, Global.ElleFen.IconSet.SplitMenu(114092) <> 0)
    End Sub

#End Region
#Region "Field Control "

    Private nextVersion As System.ComponentModel.IContainer

#End Region

End Class
End Namespace
