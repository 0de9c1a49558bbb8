' Configures this invoice-movement form for one movement type, which is read from the shared
' ElleFen.ToolboxToken.Hareket_Tipi value rather than passed in. A short prelude runs for every
' type. A Select Case then branches over 24 movement types, six invoice kinds under each of four
' channels (Kasa, Banka, Cek, Senet), and passes objects taken from the form, numeric values and
' per-type flags to ElleFen helper calls. A common tail then loads two DataSets into targets taken
' from BookmarkLayout(Me) and ProjectDesigner(Me), writes the fields cwa and cvz, and ends with a
' call on ActivatorSetPartitionSettings(Me). The field cvj decides, inside each branch, whether
' three extra calls run.
Namespace TorvoRio
Partial Public Class FATURA_HAREKET
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The (Object, EventArgs) parameter pair fits the standard EventHandler delegate, so this Sub
    ''' can be attached to a form event. Its result depends on the form, on the cvj field and on
    ''' shared ElleFen values, not on the sender or event data. The work follows a fixed order: the
    ''' prelude, then the per-type Select, then the two DataSet bindings, then the final resolve
    ''' call.
    ''' </summary>
    Private Sub ClearContext(ByVal e As Object, ByVal m As System.EventArgs)
        ' Runs for every movement type before any branching. The flag is recomputed from
        ' IconSet.SplitMenu each time the method runs; it is not cached in a field.
        Call ElleFen.SelectionLoader.FormEfekt(Me, ElleFen.IconSet.SplitMenu(319904) <> 0)
        ' Pairs the shared SelectionLoader.dor value with a value taken from this form. Like the
        ' call above, it does not depend on the movement type, so it is in place before any branch
        ' runs.
        Call ElleFen.ActivityLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, ElleFen.LineContext.SplitMenu(Me))

        ' The movement type must be set in shared ElleFen state before this method runs. If the
        ' value matches none of the 24 Case labels, no branch runs, because there is no Case Else.
        ' Only the prelude above and the tail after End Select then apply.
        Select Case ElleFen.ToolboxToken.Hareket_Tipi
            ' The six Kasa branches all start with the same MenuDictionaryPartitionSettings value,
            ' 223300. They then set four per-type flags, on the DialogDictionary, MemoryInvoker,
            ' ProjectDesigner and BookmarkLayout targets. Every IconSet number in this Select is
            ' used exactly once, so each flag can differ by both movement type and target.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Mal_Alis_Faturasi_Odeme
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223300))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319908) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319912) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319916) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319920) <> 0)
                ' This ActivatorSetPartitionSettings value depends only on the invoice kind, not
                ' on the channel. Mal Alis payment passes 498510 in the Kasa, Banka, Cek and Senet
                ' branches alike. The cvj block below passes 498549 in all four.
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498510))
                ' When cvj is True, ActivatorSetPartitionSettings(Me) gets a second PartitionScope
                ' call right after the first. PackageCollectionPartitionSettings(Me) is then
                ' paired with a Window-wrapped TextFileTokenPartitionSettings(Me), and an
                ' EmulatorTypePartitionSettings flag is set. When cvj is False, this branch does
                ' not touch those targets.
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498549))
                    ' This pairing line is identical in every branch's cvj block; only the numbers
                    ' around it change by movement type.
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319924) <> 0)
                End If

                ' Within the Kasa group, the closing PackageCollectionPartitionSettings value
                ' depends on direction: the three Odeme cases pass 67267 and the three Tahsilat
                ' cases pass 241229. It runs after the cvj block, so when cvj is True this target
                ' has already been used in the pairing call.
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(67267))
            ' Same call shape as the branch above. For this case the trace is 223300, then 498608,
            ' then 498669 if cvj is True, and 241229 as the closing value.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Toptan_Satis_Faturasi_Tahsilat
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223300))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319928) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319932) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319936) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319940) <> 0)
                ' 498608 and its cvj partner 498669 reappear unchanged in the Banka, Cek and Senet
                ' Toptan Satis tahsilat branches.
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498608))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498669))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319944) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241229))
            ' Shares the closing value 241229 with the other Kasa Tahsilat branches. Its
            ' ActivatorSetPartitionSettings pair, 498744 and 498811, is the same in every
            ' Perakende Satis tahsilat branch across the four channels.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Perakende_Satis_Faturasi_Tahsilat
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223300))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319948) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319952) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319956) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319960) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498744))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498811))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319964) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241229))
            ' Although this is a purchase return, it is grouped with collections by its closing
            ' value: 241229, the same as the Kasa sales Tahsilat cases, not the Odeme value 67267.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Mal_Alis_Iade_Faturasi_Tahsilat
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223300))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319968) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319972) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319976) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319980) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498892))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498947))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319984) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241229))
            ' Sales-return branches are payments. This one closes with 67267 like Kasa Mal Alis
            ' payment, not with the 241229 used by Kasa sales.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Toptan_Satis_Iade_Faturasi_Odeme
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223300))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319988) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319992) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(319996) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320000) <> 0)
                ' The Toptan Satis Iade pair, 499016 then 499081 under cvj, is repeated in every
                ' channel's branch for this invoice kind.
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499016))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499081))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320004) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(67267))
            ' The last Kasa branch. Its ActivatorSetPartitionSettings pair, 499166 and 499237, is
            ' shared with the Perakende Satis Iade branches of the other three channels, and it
            ' closes with the Kasa Odeme value 67267.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Kasa_Perakende_Satis_Iade_Faturasi_Odeme
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223300))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320008) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320012) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320016) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320020) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499166))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499237))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320024) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(67267))
            ' The Banka branches follow the Kasa call shape line for line. They differ only in the
            ' MenuDictionaryPartitionSettings value (223424 instead of 223300), in their own
            ' IconSet flag numbers, and in the closing values: 67733 for Odeme and 241260 for
            ' Tahsilat.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Mal_Alis_Faturası_Odeme
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320028) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320032) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320036) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320040) <> 0)
                ' Trace for this case: 223424, then 498510, then 498549 if cvj is True, then
                ' 67733. Only the first and last numbers differ from Kasa_Mal_Alis_Faturasi_Odeme.
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498510))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498549))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320044) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(67733))
            ' Uses the same ActivatorSetPartitionSettings pair as Kasa Toptan Satis tahsilat. Only
            ' the channel values 223424 and 241260 and the four IconSet flags change.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Toptan_Satis_Faturasi_Tahsilat
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320048) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320052) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320056) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320060) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498608))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498669))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320064) <> 0)
                End If

                ' All three Banka Tahsilat branches, including the purchase-return one below,
                ' close with 241260.
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241260))
            Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Perakende_Satis_Faturasi_Tahsilat
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320068) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320072) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320076) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320080) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498744))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498811))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320084) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241260))
            ' As in the Kasa group, the purchase return closes with the Tahsilat value 241260
            ' rather than the Odeme value 67733.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Mal_Alis_Iade_Faturasi_Tahsilat
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320088) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320092) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320096) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320100) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498892))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498947))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320104) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241260))
            ' The Banka sales-return branches close with the Odeme value 67733, matching Banka Mal
            ' Alis payment.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Toptan_Satis_Iade_Faturasi_Odeme
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320108) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320112) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320116) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320120) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499016))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499081))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320124) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(67733))
            ' Last Banka branch. Its closing value is 67733, and its ActivatorSetPartitionSettings
            ' pair is 499166 and 499237.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Banka_Perakende_Satis_Iade_Faturasi_Odeme
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.MenuDictionaryPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223424))
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320128) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320132) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320136) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320140) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499166))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499237))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320144) <> 0)
                End If

                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(67733))
            ' The Cek branches have a shorter shape. They make no MenuDictionaryPartitionSettings
            ' call and set no ProjectDesigner or BookmarkLayout flag, so inside this Select those
            ' targets get per-type flags only from the Kasa and Banka branches. The tail after End
            ' Select still loads data into ProjectDesigner(Me) and BookmarkLayout(Me) for every
            ' type.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Mal_Alis_Faturası_Odeme
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320148) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320152) <> 0)
                ' Same ActivatorSetPartitionSettings value as every other Mal Alis payment branch,
                ' 498510, with 498549 under cvj.
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498510))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498549))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320156) <> 0)
                End If

                ' StoreTokenPartitionSettings is set only in the Cek and Senet branches, always
                ' after the cvj block and before the closing call. The Cek branches pass 223556.
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223556))
                ' Cek closing values: the Odeme cases pass 241293; Toptan Satis tahsilat and Mal
                ' Alis Iade tahsilat pass 241316; Perakende Satis tahsilat passes 499328.
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241293))
            ' Trace for this case: 498608, then 498669 if cvj is True, then 223556 for
            ' StoreTokenPartitionSettings, then 241316 as the closing value.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Toptan_Satis_Faturasi_Tahsilat
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320160) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320164) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498608))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498669))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320168) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223556))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241316))
            ' Same shape as the other Cek branches. Its closing value is 499328, which differs
            ' from the 241316 of the other two Cek Tahsilat branches.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Perakende_Satis_Faturasi_Tahsilat
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320172) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320176) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498744))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498811))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320180) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223556))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499328))
            ' The purchase return closes with 241316, which puts it with the Cek Tahsilat
            ' branches.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Mal_Alis_Iade_Faturasi_Tahsilat
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320184) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320188) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498892))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498947))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320192) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223556))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241316))
            ' The sales-return branches close with the Cek Odeme value 241293.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Toptan_Satis_Iade_Faturasi_Odeme
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320196) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320200) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499016))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499081))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320204) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223556))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241293))
            Case Cls_Fatura.Fatura_Hareket_Tipi.Cek_Perakende_Satis_Iade_Faturasi_Odeme
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320208) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320212) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499166))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499237))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320216) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223556))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241293))
            ' The Senet branches repeat the Cek shape exactly. They differ in the
            ' StoreTokenPartitionSettings value (223581 instead of 223556), in their IconSet
            ' numbers, and in the closing values: 241345 for Odeme and 241372 for Tahsilat.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Mal_Alis_Faturası_Odeme
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320220) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320224) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498510))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498549))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320228) <> 0)
                End If

                ' Every Senet branch passes 223581 here, at the same point in the order as the Cek
                ' branches' 223556.
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223581))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241345))
            ' Trace for this case: 498608, then 498669 if cvj is True, then 223581, then 241372.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Toptan_Satis_Faturasi_Tahsilat
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320232) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320236) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498608))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498669))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320240) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223581))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241372))
            Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Perakende_Satis_Faturasi_Tahsilat
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320244) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320248) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498744))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498811))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320252) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223581))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241372))
            ' Like the purchase returns in the other channels, this closes with the channel's
            ' Tahsilat value, 241372.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Mal_Alis_Iade_Faturasi_Tahsilat
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320256) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320260) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498892))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(498947))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320264) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223581))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241372))
            ' The Senet sales-return branches close with the Odeme value 241345.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Toptan_Satis_Iade_Faturasi_Odeme
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320268) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320272) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499016))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499081))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320276) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223581))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241345))
            ' The last Case label. Together with the 23 above it, the Select covers six invoice
            ' kinds under each of four channels.
            Case Cls_Fatura.Fatura_Hareket_Tipi.Senet_Perakende_Satis_Iade_Faturasi_Odeme
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.DialogDictionaryPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320280) <> 0)
                Call ElleFen.MenuItemConverter.SplitMenu(ElleFen.MemoryInvokerPartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320284) <> 0)
                Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499166))
                If cvj Then
                    Call ElleFen.PartitionScope.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(499237))
                    Call ElleFen.ImageTokenConditionTable.SplitMenu(ElleFen.Window.SplitMenu(ElleFen.TextFileTokenPartitionSettings.SplitMenu(Me)), ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me))
                    Call ElleFen.Dialog.SplitMenu(ElleFen.EmulatorTypePartitionSettings.SplitMenu(Me), ElleFen.IconSet.SplitMenu(320288) <> 0)
                End If

                Call ElleFen.PartitionScope.SplitMenu(ElleFen.StoreTokenPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(223581))
                Call ElleFen.ProjectLayout.SplitMenu(ElleFen.PackageCollectionPartitionSettings.SplitMenu(Me), ElleFen.NodeService.SplitMenu(241345))
        End Select

        ' The tail runs for every movement type, including one that matched no Case. It loads a
        ' DataSet into BookmarkLayout(Me) and then sets three more values on that same target.
        Dim Restrict As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' The DataSet passed on below is the one returned by BuilderSettings.SplitMenu for the
        ' NodeService 340135 value.
        Restrict = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(340135))
        ' ConnectionSet gets the target and a DirectoryContext built from OptionsManager's result
        ' for the DataSet plus the IconSet 320292 value. It has to follow the assignment above so
        ' that it receives the DataSet returned by BuilderSettings.
        Call ElleFen.ConnectionSet.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Restrict), ElleFen.IconSet.SplitMenu(320292)))
        ' These three calls finish setting up BookmarkLayout(Me) after the DataSet is attached.
        ' They use NodeService 4328 and 4257 and the shared ConfigOptions.byl value.
        Call ElleFen.DomainSettings.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4328))
        Call ElleFen.PackageStack.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4257))
        Call ElleFen.PluginDictionary.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me), ElleFen.ConfigOptions.byl)

        ' The cwa field is assigned before the call below. Any code reached from that call that
        ' reads cwa therefore sees this new value.
        cwa = ElleFen.IconSet.SplitMenu(320296) <> 0

        ' With a single argument, this call cannot bind to the two-parameter handler it sits in,
        ' so it does not re-enter this method. It receives the BookmarkLayout(Me) result passed
        ' through MenuSite and then NetworkQueue.
        Call ClearContext(ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.BookmarkLayout.SplitMenu(Me))))

        ' A second binding block in the same order as the first: fetch a DataSet for NodeService
        ' 223309, pass it to ConnectionSet with IconSet 320300, then call DomainSettings,
        ' PackageStack and PluginDictionary. This time the target is ProjectDesigner(Me), and the
        ' last value is ToolboxProvider.cau.
        Dim Nodes As DataSet = ElleFen.SymbolScope.SplitMenu()
        Nodes = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(223309))
        Call ElleFen.ConnectionSet.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(Nodes), ElleFen.IconSet.SplitMenu(320300)))
        Call ElleFen.DomainSettings.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.NodeService.SplitMenu(52233))
        Call ElleFen.PackageStack.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.NodeService.SplitMenu(26465))
        Call ElleFen.PluginDictionary.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me), ElleFen.ToolboxProvider.cau)

        ' As with cwa above, cvz is written before the follow-up call that uses the same target.
        cvz = ElleFen.IconSet.SplitMenu(320304) <> 0
        ' An unqualified SplitMenu, resolved from this class's scope rather than through an
        ' ElleFen type. It gets ProjectDesigner(Me) passed through MenuSite and NetworkQueue, the
        ' same chain used for BookmarkLayout(Me) in the ClearContext call above.
        Call SplitMenu(ElleFen.NetworkQueue.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ProjectDesigner.SplitMenu(Me))))

        ' The last step. It reads ActivatorSetPartitionSettings(Me) through OptionsTable after
        ' every matching branch has made its PartitionScope call or calls on that target, and
        ' passes the result to NodeResolver together with the form.
        Call ElleFen.NodeResolver.SplitMenu(Me, ElleFen.OptionsTable.SplitMenu(ElleFen.ActivatorSetPartitionSettings.SplitMenu(Me)))
    End Sub

End Class
End Namespace
