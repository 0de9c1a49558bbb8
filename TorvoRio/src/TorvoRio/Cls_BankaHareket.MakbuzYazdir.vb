' Prints a receipt for one bank movement in two stages. First it settles the record key ENT_ID.
' Then the Case for the movement type reloads Dt_Select with that key, reads fields from it into
' an ordered List(Of String), and makes one call to SelectionLoader.doq.SplitMenu. Dt_Select is
' shared by both stages, so any mode-2 lookup is overwritten before a receipt field is read. Each
' Case is self-contained: it rebuilds the data and the list, and list position is the only thing
' that tells one field from another once the list is handed on.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Cls_BankaHareket
    ''' <summary>
    ''' Prints one bank-movement receipt. Which record is read depends on ConfigOptions.SeciliNodeDesigner, and
    ''' which fields are sent depends on BankaHareketTip. The receipt printer, copy count and print
    ''' preference come from SelectionLoader.dog.
    ''' </summary>
    Public Sub MAKBUZ_YAZDIR(BANKA_HAREKET_ID As Long, BankaHareketTip As Banka_Hareket_Tipi)

        ' Starts at -1. When SeciliNodeDesigner is neither 1 nor 2, neither branch runs, and -1 is
        ' what DeviceResolver.SplitMenu receives in whichever Case runs below.
        Dim ENT_ID As Long = -1
        ' Holds the mode-2 lookup first. Every Case then replaces it with the movement's own data,
        ' so the first result matters only for producing ENT_ID.
        Dim Dt_Select As DataSet = New DataSet
        ' Mode 2 never reads BANKA_HAREKET_ID. The key comes entirely from data loaded without any
        ' input from the caller.
        If ConfigOptions.SeciliNodeDesigner = 2 Then
            ' The load takes only the fixed NodeService 206304 value. The result therefore does
            ' not depend on which movement the caller passed.
            Dt_Select = BuilderSettings.SplitMenu(NodeService.SplitMenu(206304))
            ' Reads a single value with the same OptionsManager, DirectoryContext, FileStream and
            ' PartitionInvoker chain used for receipt fields, keyed by IconSet 65596 and 65600.
            ' ClientScope then applies IconSet 65604 and NetworkQueue yields the Long key.
            ENT_ID = NetworkQueue.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65596))), IconSet.SplitMenu(65600)), IconSet.SplitMenu(65604)))
        ElseIf ConfigOptions.SeciliNodeDesigner = 1 Then
            ' Mode 1 uses the caller's id unchanged, so it goes straight into the per-type load.
            ENT_ID = BANKA_HAREKET_ID
        End If

        ' Six types are handled. There is no Case Else, so any other Banka_Hareket_Tipi value
        ' leaves the Sub without loading data or printing.
        Select Case BankaHareketTip
            Case Banka_Hareket_Tipi.Genel_Gelir
                Dt_Select = New DataSet
                ' ENT_ID passes through DeviceResolver.SplitMenu and sits between a type-specific
                ' NodeService value (203593 here) and NodeService 2067. All six Cases use 2067;
                ' only the first value changes between types.
                Dt_Select = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(203593), DeviceResolver.SplitMenu(ENT_ID), NodeService.SplitMenu(2067)))
                ' Entries carry no names, so order is the contract with the print call. For this
                ' type the list ends with 6 entries, or 7 when the optional field is added.
                Dim Tablo_Kolonun_Gorunsunlerik As New List(Of String)
                ' Every field read follows one chain. Dt_Select goes through OptionsManager and
                ' DirectoryContext with one IconSet key, then FileStream, then PartitionInvoker
                ' with the next IconSet key, then PcitureQueue with the field's NodeService key,
                ' and finally Selection gives the string. Across the whole Sub, each read takes a
                ' fresh IconSet pair rising by 4, here 65612 and 65616.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65612))), IconSet.SplitMenu(65616)), NodeService.SplitMenu(84411))))
                ' Fields 84460, 89071 and 89026 follow in that fixed order, each with its own
                ' IconSet pair.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65620))), IconSet.SplitMenu(65624)), NodeService.SplitMenu(84460))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65628))), IconSet.SplitMenu(65632)), NodeService.SplitMenu(89071))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65636))), IconSet.SplitMenu(65640)), NodeService.SplitMenu(89026))))
                ' The 89120 value goes through NodeInfo and NodeProvider, and If() maps True to 1
                ' and False to 0. That number is compared with IconSet 65652. Only on a match is
                ' 89120 read again, as a string, and appended. Example: 4 fixed fields, then this
                ' one or not, then 2 more, so position 5 holds either the 89120 value or the first
                ' 89165 rendering.
                If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65644))), IconSet.SplitMenu(65648)), NodeService.SplitMenu(89120)))), 1, 0) = IconSet.SplitMenu(65652) Then Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65656))), IconSet.SplitMenu(65660)), NodeService.SplitMenu(89120))))
                ' Field 89165 is read as a string and passed to DirectoryStack.SplitMenu with
                ' nextVersion and IconSet 65672 cast to Class1.FORMATLAMATIPI. The two LineManager
                ' calls wrap the result in NodeService 109345 on both sides, and Selection
                ' finishes it.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(109345), DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65664))), IconSet.SplitMenu(65668)), NodeService.SplitMenu(89165))), CType(IconSet.SplitMenu(65672), Class1.FORMATLAMATIPI))), NodeService.SplitMenu(109345))))
                ' The same 89165 field is added again by a second route: its raw value goes
                ' through NodeInfo, DockingPaneEditor and NodeQueue with nextVersion, and StubList
                ' wraps it in 109345. The last two entries are therefore two renderings of one
                ' value.
                Tablo_Kolonun_Gorunsunlerik.Add(StubList.SplitMenu(NodeService.SplitMenu(109345), NodeQueue.SplitMenu(nextVersion, DockingPaneEditor.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65676))), IconSet.SplitMenu(65680)), NodeService.SplitMenu(89165))))), NodeService.SplitMenu(109345)))

                ' Arguments by position: two Nothing, then a heading from PageInvoker over
                ' QueueContext and NodeService 206399, then the list and fixed NodeService 148793.
                ' Next come the printer and copy count, three Nothing, the preference, a
                ' type-specific NodeService value (206454), and
                ' WindowSetPartitionSettings.nextVersion. CInt runs before the call, so a copy
                ' count that cannot become an Integer throws before anything prints.
                SelectionLoader.doq.SplitMenu(Nothing, Nothing, PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(206399)), Tablo_Kolonun_Gorunsunlerik, NodeService.SplitMenu(148793), SelectionLoader.dog.MAKBUZ_YAZICI, CInt(SelectionLoader.dog.MAKBUZ_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, NodeService.SplitMenu(206454), WindowSetPartitionSettings.nextVersion)
            ' Same shape as Genel_Gelir, with its own load value and IconSet keys. Both amount
            ' renderings read field 61508 instead of 89165.
            Case Banka_Hareket_Tipi.Genel_Gider
                Dt_Select = New DataSet
                ' Loads with NodeService 206481 ahead of the key, with 2067 after it as before.
                Dt_Select = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(206481), DeviceResolver.SplitMenu(ENT_ID), NodeService.SplitMenu(2067)))
                Dim Tablo_Kolonun_Gorunsunlerik As New List(Of String)
                ' The same four leading fields as Genel_Gelir (84411, 84460, 89071, 89026) in the
                ' same order, so this list also ends with 6 or 7 entries.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65684))), IconSet.SplitMenu(65688)), NodeService.SplitMenu(84411))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65692))), IconSet.SplitMenu(65696)), NodeService.SplitMenu(84460))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65700))), IconSet.SplitMenu(65704)), NodeService.SplitMenu(89071))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65708))), IconSet.SplitMenu(65712)), NodeService.SplitMenu(89026))))
                ' The 89120 field is optional here too, this time compared with IconSet 65724.
                ' When it is absent, both amount entries move one position earlier.
                If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65716))), IconSet.SplitMenu(65720)), NodeService.SplitMenu(89120)))), 1, 0) = IconSet.SplitMenu(65724) Then Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65728))), IconSet.SplitMenu(65732)), NodeService.SplitMenu(89120))))
                ' Formatted rendering of field 61508, using IconSet 65744 as the FORMATLAMATIPI
                ' value passed to DirectoryStack.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(109345), DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65736))), IconSet.SplitMenu(65740)), NodeService.SplitMenu(61508))), CType(IconSet.SplitMenu(65744), Class1.FORMATLAMATIPI))), NodeService.SplitMenu(109345))))
                ' Second rendering of 61508 through NodeQueue. As with Genel_Gelir, both amount
                ' entries describe one value.
                Tablo_Kolonun_Gorunsunlerik.Add(StubList.SplitMenu(NodeService.SplitMenu(109345), NodeQueue.SplitMenu(nextVersion, DockingPaneEditor.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65748))), IconSet.SplitMenu(65752)), NodeService.SplitMenu(61508))))), NodeService.SplitMenu(109345)))

                ' Of the arguments other than the list, only NodeService 206621 differs from the
                ' Genel_Gelir call. Both use the 206399 heading and the same receipt settings.
                SelectionLoader.doq.SplitMenu(Nothing, Nothing, PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(206399)), Tablo_Kolonun_Gorunsunlerik, NodeService.SplitMenu(148793), SelectionLoader.dog.MAKBUZ_YAZICI, CInt(SelectionLoader.dog.MAKBUZ_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, NodeService.SplitMenu(206621), WindowSetPartitionSettings.nextVersion)
            ' This type slots two extra fields, 84323 and 84368, among the four shared ones. That
            ' gives 8 entries, or 9 with the optional field.
            Case Banka_Hareket_Tipi.Bankaya_Yatirilan
                Dt_Select = New DataSet
                ' Loads with NodeService 206648 combined with the key and 2067.
                Dt_Select = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(206648), DeviceResolver.SplitMenu(ENT_ID), NodeService.SplitMenu(2067)))
                Dim Tablo_Kolonun_Gorunsunlerik As New List(Of String)
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65756))), IconSet.SplitMenu(65760)), NodeService.SplitMenu(84411))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65764))), IconSet.SplitMenu(65768)), NodeService.SplitMenu(84460))))
                ' 84323 goes third, between 84460 and 89071. This pushes 89071 and every later
                ' entry one position later than in the two Genel types.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65772))), IconSet.SplitMenu(65776)), NodeService.SplitMenu(84323))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65780))), IconSet.SplitMenu(65784)), NodeService.SplitMenu(89071))))
                ' 84368 goes fifth, after 89071 and before 89026.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65788))), IconSet.SplitMenu(65792)), NodeService.SplitMenu(84368))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65796))), IconSet.SplitMenu(65800)), NodeService.SplitMenu(89026))))
                ' Compared with IconSet 65812. When present, the 89120 entry is seventh because
                ' six fixed fields come before it.
                If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65804))), IconSet.SplitMenu(65808)), NodeService.SplitMenu(89120)))), 1, 0) = IconSet.SplitMenu(65812) Then Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65816))), IconSet.SplitMenu(65820)), NodeService.SplitMenu(89120))))
                ' Amount field 89165, as in Genel_Gelir, formatted with IconSet 65832 as the
                ' FORMATLAMATIPI value.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(109345), DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65824))), IconSet.SplitMenu(65828)), NodeService.SplitMenu(89165))), CType(IconSet.SplitMenu(65832), Class1.FORMATLAMATIPI))), NodeService.SplitMenu(109345))))
                ' Second 89165 rendering through NodeQueue, closing the list.
                Tablo_Kolonun_Gorunsunlerik.Add(StubList.SplitMenu(NodeService.SplitMenu(109345), NodeQueue.SplitMenu(nextVersion, DockingPaneEditor.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65836))), IconSet.SplitMenu(65840)), NodeService.SplitMenu(89165))))), NodeService.SplitMenu(109345)))

                ' The heading uses NodeService 206976, shared with Bankadan_Cekilen. The distinct
                ' argument for this type is 207039.
                SelectionLoader.doq.SplitMenu(Nothing, Nothing, PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(206976)), Tablo_Kolonun_Gorunsunlerik, NodeService.SplitMenu(148793), SelectionLoader.dog.MAKBUZ_YAZICI, CInt(SelectionLoader.dog.MAKBUZ_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, NodeService.SplitMenu(207039), WindowSetPartitionSettings.nextVersion)
            ' Mirrors Bankaya_Yatirilan: the same fixed field keys in the same order, except that
            ' both amount entries read 61508.
            Case Banka_Hareket_Tipi.Bankadan_Cekilen
                Dt_Select = New DataSet
                ' Loads with NodeService 207072.
                Dt_Select = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(207072), DeviceResolver.SplitMenu(ENT_ID), NodeService.SplitMenu(2067)))
                Dim Tablo_Kolonun_Gorunsunlerik As New List(Of String)
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65844))), IconSet.SplitMenu(65848)), NodeService.SplitMenu(84411))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65852))), IconSet.SplitMenu(65856)), NodeService.SplitMenu(84460))))
                ' 84323 here, and 84368 two fields later, sit at the same third and fifth
                ' positions as in Bankaya_Yatirilan.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65860))), IconSet.SplitMenu(65864)), NodeService.SplitMenu(84323))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65868))), IconSet.SplitMenu(65872)), NodeService.SplitMenu(89071))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65876))), IconSet.SplitMenu(65880)), NodeService.SplitMenu(84368))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65884))), IconSet.SplitMenu(65888)), NodeService.SplitMenu(89026))))
                ' Optional 89120 field, compared with IconSet 65900. The 8-or-9 entry count
                ' follows from this test.
                If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65892))), IconSet.SplitMenu(65896)), NodeService.SplitMenu(89120)))), 1, 0) = IconSet.SplitMenu(65900) Then Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65904))), IconSet.SplitMenu(65908)), NodeService.SplitMenu(89120))))
                ' Formatted 61508 rendering, using IconSet 65920 as the FORMATLAMATIPI value.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(109345), DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65912))), IconSet.SplitMenu(65916)), NodeService.SplitMenu(61508))), CType(IconSet.SplitMenu(65920), Class1.FORMATLAMATIPI))), NodeService.SplitMenu(109345))))
                Tablo_Kolonun_Gorunsunlerik.Add(StubList.SplitMenu(NodeService.SplitMenu(109345), NodeQueue.SplitMenu(nextVersion, DockingPaneEditor.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65924))), IconSet.SplitMenu(65928)), NodeService.SplitMenu(61508))))), NodeService.SplitMenu(109345)))

                ' Reuses the 206976 heading. NodeService 207400 is what sets this call apart from
                ' the Bankaya_Yatirilan one.
                SelectionLoader.doq.SplitMenu(Nothing, Nothing, PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(206976)), Tablo_Kolonun_Gorunsunlerik, NodeService.SplitMenu(148793), SelectionLoader.dog.MAKBUZ_YAZICI, CInt(SelectionLoader.dog.MAKBUZ_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, NodeService.SplitMenu(207400), WindowSetPartitionSettings.nextVersion)
            ' Uses 79130 and 79175 at the third and fifth positions where the previous two types
            ' use 84323 and 84368. The list keeps the same shape of 8 or 9 entries.
            Case Banka_Hareket_Tipi.Gelen_Havale
                Dt_Select = New DataSet
                ' Loads with NodeService 207429.
                Dt_Select = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(207429), DeviceResolver.SplitMenu(ENT_ID), NodeService.SplitMenu(2067)))
                Dim Tablo_Kolonun_Gorunsunlerik As New List(Of String)
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65932))), IconSet.SplitMenu(65936)), NodeService.SplitMenu(84411))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65940))), IconSet.SplitMenu(65944)), NodeService.SplitMenu(84460))))
                ' 79130 is third, directly after 84460.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65948))), IconSet.SplitMenu(65952)), NodeService.SplitMenu(79130))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65956))), IconSet.SplitMenu(65960)), NodeService.SplitMenu(89071))))
                ' 79175 is fifth, after 89071 and before 89026.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65964))), IconSet.SplitMenu(65968)), NodeService.SplitMenu(79175))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65972))), IconSet.SplitMenu(65976)), NodeService.SplitMenu(89026))))
                ' Compared with IconSet 65988. On a match the 89120 entry lands seventh.
                If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65980))), IconSet.SplitMenu(65984)), NodeService.SplitMenu(89120)))), 1, 0) = IconSet.SplitMenu(65988) Then Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(65992))), IconSet.SplitMenu(65996)), NodeService.SplitMenu(89120))))
                ' Amount field 89165, as in the other Case that reads 89165 after the optional
                ' field, formatted with IconSet 66008.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(109345), DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66000))), IconSet.SplitMenu(66004)), NodeService.SplitMenu(89165))), CType(IconSet.SplitMenu(66008), Class1.FORMATLAMATIPI))), NodeService.SplitMenu(109345))))
                Tablo_Kolonun_Gorunsunlerik.Add(StubList.SplitMenu(NodeService.SplitMenu(109345), NodeQueue.SplitMenu(nextVersion, DockingPaneEditor.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66012))), IconSet.SplitMenu(66016)), NodeService.SplitMenu(89165))))), NodeService.SplitMenu(109345)))

                ' The heading uses NodeService 207757, shared with Gonderilen_Havale. 207820 is
                ' this type's distinct argument.
                SelectionLoader.doq.SplitMenu(Nothing, Nothing, PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(207757)), Tablo_Kolonun_Gorunsunlerik, NodeService.SplitMenu(148793), SelectionLoader.dog.MAKBUZ_YAZICI, CInt(SelectionLoader.dog.MAKBUZ_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, NodeService.SplitMenu(207820), WindowSetPartitionSettings.nextVersion)
            ' Same fields and order as Gelen_Havale, except that both amount entries read 61508.
            Case Banka_Hareket_Tipi.Gonderilen_Havale
                Dt_Select = New DataSet
                ' Loads with NodeService 207861.
                Dt_Select = BuilderSettings.SplitMenu(StubList.SplitMenu(NodeService.SplitMenu(207861), DeviceResolver.SplitMenu(ENT_ID), NodeService.SplitMenu(2067)))
                Dim Tablo_Kolonun_Gorunsunlerik As New List(Of String)
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66020))), IconSet.SplitMenu(66024)), NodeService.SplitMenu(84411))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66028))), IconSet.SplitMenu(66032)), NodeService.SplitMenu(84460))))
                ' 79130 is third and, two fields later, 79175 is fifth, matching Gelen_Havale.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66036))), IconSet.SplitMenu(66040)), NodeService.SplitMenu(79130))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66044))), IconSet.SplitMenu(66048)), NodeService.SplitMenu(89071))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66052))), IconSet.SplitMenu(66056)), NodeService.SplitMenu(79175))))
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66060))), IconSet.SplitMenu(66064)), NodeService.SplitMenu(89026))))
                ' Compared with IconSet 66076. The IconSet pairs keep rising by 4 up to 66104 in
                ' this Case.
                If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66068))), IconSet.SplitMenu(66072)), NodeService.SplitMenu(89120)))), 1, 0) = IconSet.SplitMenu(66076) Then Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66080))), IconSet.SplitMenu(66084)), NodeService.SplitMenu(89120))))
                ' Formatted 61508 rendering, with IconSet 66096 as the FORMATLAMATIPI value.
                Tablo_Kolonun_Gorunsunlerik.Add(Selection.SplitMenu(LineManager.SplitMenu(LineManager.SplitMenu(NodeService.SplitMenu(109345), DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66088))), IconSet.SplitMenu(66092)), NodeService.SplitMenu(61508))), CType(IconSet.SplitMenu(66096), Class1.FORMATLAMATIPI))), NodeService.SplitMenu(109345))))
                Tablo_Kolonun_Gorunsunlerik.Add(StubList.SplitMenu(NodeService.SplitMenu(109345), NodeQueue.SplitMenu(nextVersion, DockingPaneEditor.SplitMenu(NodeInfo.SplitMenu(PcitureQueue.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(Dt_Select), IconSet.SplitMenu(66100))), IconSet.SplitMenu(66104)), NodeService.SplitMenu(61508))))), NodeService.SplitMenu(109345)))

                ' Reuses the 207757 heading, with 208189 as its distinct argument. After this call
                ' returns the Sub ends, because no code follows the Select.
                SelectionLoader.doq.SplitMenu(Nothing, Nothing, PageInvoker.SplitMenu(QueueContext.SplitMenu(), NodeService.SplitMenu(207757)), Tablo_Kolonun_Gorunsunlerik, NodeService.SplitMenu(148793), SelectionLoader.dog.MAKBUZ_YAZICI, CInt(SelectionLoader.dog.MAKBUZ_KOPYASAYISI), Nothing, Nothing, Nothing, SelectionLoader.dog.MAKBUZ_YAZDIRMA_TERCIH, NodeService.SplitMenu(208189), WindowSetPartitionSettings.nextVersion)
        End Select
    End Sub

End Class
End Namespace
