' Builds one new DataGridView row from data looked up by a stock index, then rewrites cells across
' the form's grid. STOK_KATINI_DEGISTIR loads a DataSet keyed by STOK_IDX and takes one DataRow
' from it. It fills thirteen cells (twelve text cells and one combo cell) from that row, from
' fixed values and from earlier cells, then hands the row to the grid through calls that also
' receive the shared field ctm. The cell values must be computed in a fixed order because later
' cells read earlier ones. A final loop walks grid rows up to a computed bound, skipping empty
' ones, and rewrites several cells in each.
Namespace TorvoRio
    Partial Public Class Fatura_Ekle
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Form-level index shared across the partial class; this method only reads it, adding a
        ''' constant to it for HUCRE2 and passing it to the two grid calls at the end of the row
        ''' build, so it must hold the intended position before STOK_KATINI_DEGISTIR runs.
        ''' </summary>
        Private ctm As Integer

        ''' <summary>
        ''' Builds and hands over one grid row for the stock record identified by STOK_IDX. Nothing
        ''' is returned; all effects go to the new cells and the form's grid. When the loaded data
        ''' passes the check at the top, the method does nothing.
        ''' </summary>
        Sub STOK_KATINI_DEGISTIR(ByVal STOK_IDX As Long, ByVal GRIDDEN_DEGISIM As Boolean)
            Dim barre As Integer = ElleFen.IconSet.SplitMenu(312800)
            Dim DR2 As DataSet
            DR2 = ElleFen.SymbolScope.SplitMenu()
            ' The first DR2 value is replaced here, so every field lookup below reads the DataSet
            ' built from a call that takes STOK_IDX.
            DR2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(417987), ElleFen.DeviceResolver.SplitMenu(STOK_IDX)))
            Dim FRSTK As DataGridViewRow
            Dim HUCRE1, HUCRE2, HUCRE3, HUCRE4, HUCRE5 As DataGridViewTextBoxCell
            Dim HUCRE_LISTE As DataGridViewComboBoxCell
            Dim HUCRE6, HUCRE7, HUCRE8, HUCRE9, HUCRE10, HUCRE11, HUCRE12 As DataGridViewTextBoxCell
            Dim METIN As String
            Dim SATIR As DataRow
            Dim TUTAR As Decimal

            ' The inner If turns a comparison of a value read from DR2 into 1 or 0, and that flag
            ' is compared with another constant. The Then branch is empty, so all of the row
            ' building sits in the Else branch and runs only when this test fails.
            If If(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312804)))) = ElleFen.IconSet.SplitMenu(312808), 1, 0) = ElleFen.IconSet.SplitMenu(312812) Then
            Else
                ' A fresh row object is created on each call and given its settings before any
                ' cell exists, so rows added by earlier calls are not touched.
                FRSTK = ElleFen.IconStack.SplitMenu()
                ElleFen.NetworkEventArgs.SplitMenu(FRSTK, CType(ElleFen.IconSet.SplitMenu(312816), DataGridViewTriState))
                ElleFen.ConditionSite.SplitMenu(FRSTK, ElleFen.IconSet.SplitMenu(312820))
                ' Cells are created in the order they are registered with the row further down;
                ' HUCRE_LISTE sits between HUCRE5 and HUCRE6.
                HUCRE1 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE2 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE3 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE4 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE5 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE_LISTE = ElleFen.ConditionInvoker.SplitMenu()
                HUCRE6 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE7 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE8 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE9 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE10 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE11 = ElleFen.SelectionFactory.SplitMenu()
                HUCRE12 = ElleFen.SelectionFactory.SplitMenu()
                ' The combo cell's display style and flat style are set from constants cast to the
                ' Windows Forms enums, before any item is added.
                ElleFen.AddinTree.SplitMenu(HUCRE_LISTE, CType(ElleFen.IconSet.SplitMenu(312824), DataGridViewComboBoxDisplayStyle))
                ElleFen.PaneDictionary.SplitMenu(HUCRE_LISTE, CType(ElleFen.IconSet.SplitMenu(312828), FlatStyle))
                METIN = ElleFen.ProjectTypePartitionSettings.nextVersion
                ' SATIR is one DataRow taken from a table in DR2. HUCRE1, HUCRE3, HUCRE4, HUCRE6
                ' and HUCRE10 copy fields from it, while HUCRE5 and HUCRE7 get fixed values
                ' instead.
                SATIR = ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312832))), ElleFen.IconSet.SplitMenu(312836))
                ElleFen.CommandList.SplitMenu(HUCRE1, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(SATIR, ElleFen.NodeService.SplitMenu(16251))))
                ElleFen.CommandList.SplitMenu(HUCRE3, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(SATIR, ElleFen.NodeService.SplitMenu(50159))))
                ElleFen.CommandList.SplitMenu(HUCRE4, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(SATIR, ElleFen.NodeService.SplitMenu(50178))))
                ElleFen.CommandList.SplitMenu(HUCRE5, ElleFen.NodeService.SplitMenu(68824))
                ' The condition reads a field through its own lookup into DR2, while the value
                ' added to the combo list on the next line is the same-keyed field taken from
                ' SATIR; an entry appears only when the condition holds.
                If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312840))), ElleFen.IconSet.SplitMenu(312844)), ElleFen.NodeService.SplitMenu(75536))), "", ElleFen.IconSet.SplitMenu(312848) <> 0) <> ElleFen.IconSet.SplitMenu(312852) Then
                    Dim EKLENEN1 As Integer = ElleFen.MenuItemContext.SplitMenu(ElleFen.LineFactory.SplitMenu(HUCRE_LISTE), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(SATIR, ElleFen.NodeService.SplitMenu(75536))))
                End If
                ' Same pattern for a second field, so the list ends up with zero, one or two
                ' entries.
                If ElleFen.DomainStack.SplitMenu(ElleFen.ResourceResolver.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312856))), ElleFen.IconSet.SplitMenu(312860)), ElleFen.NodeService.SplitMenu(75557))), "", ElleFen.IconSet.SplitMenu(312864) <> 0) <> ElleFen.IconSet.SplitMenu(312868) Then
                    Dim EKLENEN2 As Integer = ElleFen.MenuItemContext.SplitMenu(ElleFen.LineFactory.SplitMenu(HUCRE_LISTE), ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(SATIR, ElleFen.NodeService.SplitMenu(75557))))
                End If
                ' The cell's value is set from the list only when at least one entry was added; if
                ' both tests above fail, the list is empty and this call is skipped.
                If HUCRE_LISTE.Items.Count > 0 Then
                    ElleFen.CommandList.SplitMenu(HUCRE_LISTE, ElleFen.NodeInfo.SplitMenu(ElleFen.OptionsListPartitionSettings.SplitMenu(ElleFen.LineFactory.SplitMenu(HUCRE_LISTE), ElleFen.IconSet.SplitMenu(312872))))
                End If
                ' HUCRE7 and HUCRE10 must be filled before the branches below, which read them to
                ' adjust HUCRE6 and to compute the amount.
                ElleFen.CommandList.SplitMenu(HUCRE7, ElleFen.NodeService.SplitMenu(8740))
                ElleFen.CommandList.SplitMenu(HUCRE10, ElleFen.NodeInfo.SplitMenu(ElleFen.PcitureQueue.SplitMenu(SATIR, ElleFen.NodeService.SplitMenu(75710))))
                ' HUCRE6 starts as a converted field of SATIR; the branches below may overwrite it
                ' in place.
                ElleFen.CommandList.SplitMenu(HUCRE6, ElleFen.MenuType.SplitMenu(ElleFen.PcitureQueue.SplitMenu(SATIR, ctj)))
                ' Two values of a form-level setting are checked, and each looks at two
                ' comparisons of DR2 fields keyed by ctk. The first mode changes HUCRE6 only in
                ' its second case, dividing it by an expression built from HUCRE10. The second
                ' mode changes it only in its first case, combining HUCRE6 with a value derived
                ' from HUCRE6 and HUCRE10. In the remaining cases HUCRE6 is rewritten with its own
                ' converted value, and if no mode matches it keeps the value set above.
                If ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(312876) Then
                    If ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312880))), ElleFen.IconSet.SplitMenu(312884)), ctk), ElleFen.NodeService.SplitMenu(309437), ElleFen.IconSet.SplitMenu(312888) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312892))), ElleFen.IconSet.SplitMenu(312896)), ctk), ElleFen.NodeService.SplitMenu(491556), ElleFen.IconSet.SplitMenu(312900) <> 0))) Then
                        ElleFen.CommandList.SplitMenu(HUCRE6, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6)))
                    ElseIf ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312904))), ElleFen.IconSet.SplitMenu(312908)), ctk), ElleFen.NodeService.SplitMenu(309426), ElleFen.IconSet.SplitMenu(312912) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312916))), ElleFen.IconSet.SplitMenu(312920)), ctk), ElleFen.NodeService.SplitMenu(491567), ElleFen.IconSet.SplitMenu(312924) <> 0))) Then
                        ' The divisor depends only on HUCRE10 and constants, so the result follows
                        ' the SATIR field copied into HUCRE10.
                        ElleFen.CommandList.SplitMenu(HUCRE6, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6)) / ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.IconSet.SplitMenu(312928), ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE10), ElleFen.IconSet.SplitMenu(312932)))))
                    End If
                ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(312936) Then
                    If ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312940))), ElleFen.IconSet.SplitMenu(312944)), ctk), ElleFen.NodeService.SplitMenu(309437), ElleFen.IconSet.SplitMenu(312948) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312952))), ElleFen.IconSet.SplitMenu(312956)), ctk), ElleFen.NodeService.SplitMenu(491556), ElleFen.IconSet.SplitMenu(312960) <> 0))) Then
                        ElleFen.CommandList.SplitMenu(HUCRE6, ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6), ElleFen.MenuType.SplitMenu(ElleFen.AssemblyTree.SplitMenu(ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6), ElleFen.IconSet.SplitMenu(312964)), ElleFen.DiskManager.SplitMenu(HUCRE10))))))
                    ElseIf ElleFen.WindowToken.SplitMenu(ElleFen.BitmapLayout.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312968))), ElleFen.IconSet.SplitMenu(312972)), ctk), ElleFen.NodeService.SplitMenu(309426), ElleFen.IconSet.SplitMenu(312976) <> 0), ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(DR2), ElleFen.IconSet.SplitMenu(312980))), ElleFen.IconSet.SplitMenu(312984)), ctk), ElleFen.NodeService.SplitMenu(491567), ElleFen.IconSet.SplitMenu(312988) <> 0))) Then
                        ElleFen.CommandList.SplitMenu(HUCRE6, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6)))
                    End If
                End If
                ' TUTAR is passed to a call here before either branch assigns it; if neither mode
                ' below matches, HUCRE8 receives whatever this call leaves in it.
                ElleFen.CommandSettingsPartitionSettings.SplitMenu(TUTAR)
                ' A second form-level setting, separate from the one used for HUCRE6, picks how
                ' the amount is formed. It is either HUCRE6 minus HUCRE7 directly, or HUCRE6 minus
                ' a value derived from HUCRE6 and HUCRE7.
                If ElleFen.ActivatorContext.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(312992) Then
                    ElleFen.PathSet.SplitMenu(TUTAR, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6)) - ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE7)))
                ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(312996) Then
                    ElleFen.PathSet.SplitMenu(TUTAR, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6)) - ElleFen.MenuType.SplitMenu(ElleFen.AssemblyTree.SplitMenu(ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6), ElleFen.IconSet.SplitMenu(313000)), ElleFen.DiskManager.SplitMenu(HUCRE7))))
                End If
                ElleFen.CommandList.SplitMenu(HUCRE8, TUTAR)
                ' HUCRE9 scales a value derived from TUTAR by HUCRE5, so it depends on both the
                ' amount branch above and the fixed value placed in HUCRE5.
                ElleFen.CommandList.SplitMenu(HUCRE9, ElleFen.ProcessInvoker.SplitMenu(TUTAR) * ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE5)))
                ' HUCRE11 follows the same setting as the HUCRE6 adjustment and is built from
                ' HUCRE9 and HUCRE10; when neither value matches, HUCRE11 is left unset.
                If ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313004) Then
                    ElleFen.CommandList.SplitMenu(HUCRE11, ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE9), ElleFen.MenuType.SplitMenu(ElleFen.AssemblyTree.SplitMenu(ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE9), ElleFen.IconSet.SplitMenu(313008)), ElleFen.DiskManager.SplitMenu(HUCRE10))))))
                ElseIf ElleFen.ActivatorContext.SplitMenu(ElleFen.PluginToken.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(313012) Then
                    ElleFen.CommandList.SplitMenu(HUCRE11, ElleFen.MenuType.SplitMenu(ElleFen.GroupTokenPartitionSettings.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE9), ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE9)) / ElleFen.MenuType.SplitMenu(ElleFen.ProjectSet.SplitMenu(ElleFen.IconSet.SplitMenu(313016), ElleFen.OptionsScope.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE10), ElleFen.IconSet.SplitMenu(313020)))))))
                End If
                ' HUCRE2 is ctm plus a constant, tying this cell to the same shared index that is
                ' passed to the grid below.
                ElleFen.CommandList.SplitMenu(HUCRE2, ctm + ElleFen.IconSet.SplitMenu(313024))
                ' HUCRE12 multiplies the final HUCRE6 by HUCRE5, so it must come after the HUCRE6
                ' branches.
                ElleFen.CommandList.SplitMenu(HUCRE12, ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE6)) * ElleFen.MenuType.SplitMenu(ElleFen.DiskManager.SplitMenu(HUCRE5)))
                ' Cells are handed to the row one by one in this order, which fixes their column
                ' positions: HUCRE1 to HUCRE5, then the combo cell, then HUCRE6 to HUCRE12.
                ' Reordering these lines moves values into other columns.
                Dim SUTUN1 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE1)
                Dim SUTUN2 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE2)
                Dim SUTUN3 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE3)
                Dim SUTUN4 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE4)
                Dim SUTUN5 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE5)
                Dim SUTUN6 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE_LISTE)
                Dim SUTUN7 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE6)
                Dim SUTUN8 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE7)
                Dim SUTUN9 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE8)
                Dim SUTUN10 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE9)
                Dim SUTUN11 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE10)
                Dim SUTUN12 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE11)
                Dim SUTUN13 As Integer = ElleFen.XmlFileInfo.SplitMenu(ElleFen.DiskTree.SplitMenu(FRSTK), HUCRE12)
                Dim ONCEKI As Integer = ElleFen.ServerStackToolboxLayout.SplitMenu(ElleFen.OutlineDesignerPartitionSettings.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)))
                ' Both grid calls take ctm, and the second also takes the finished row, so the row
                ' is handed over only after all thirteen cells are filled and registered.
                ElleFen.AspectToolboxLayout.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ctm)
                ElleFen.DirectoryFactory.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), ctm, FRSTK)
                ' SON is a count read from the grid minus a constant and serves as the inclusive
                ' upper bound of the loop. It is read after the two calls above, so it reflects
                ' the grid as they leave it.
                Dim SON As Integer = ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me))) - ElleFen.IconSet.SplitMenu(313028)
                For i As Integer = ElleFen.IconSet.SplitMenu(313032) To SON Step ElleFen.IconSet.SplitMenu(313228)
                    ' Rows whose checked cell compares equal to Nothing are skipped, so the
                    ' rewriting below runs only on rows with content.
                    If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.Partition.SplitMenu(ElleFen.DiskTree.SplitMenu(ElleFen.RegistryTable.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me)), i)), ElleFen.IconSet.SplitMenu(313036))), Nothing, ElleFen.IconSet.SplitMenu(313040) <> 0) Then
                        Continue For
                    End If
                    ' Each of these lines reads a cell of row i, passes its value through a call
                    ' with one constant and three TriState options, and writes the result back to
                    ' a cell of the same row.
                    ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313044), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313048), i))), ElleFen.IconSet.SplitMenu(313052), CType(ElleFen.IconSet.SplitMenu(313056), TriState), CType(ElleFen.IconSet.SplitMenu(313060), TriState), CType(ElleFen.IconSet.SplitMenu(313064), TriState)))
                    ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313068), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313072), i))), ElleFen.IconSet.SplitMenu(313076), CType(ElleFen.IconSet.SplitMenu(313080), TriState), CType(ElleFen.IconSet.SplitMenu(313084), TriState), CType(ElleFen.IconSet.SplitMenu(313088), TriState)))
                    ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313092), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313096), i))), ElleFen.IconSet.SplitMenu(313100), CType(ElleFen.IconSet.SplitMenu(313104), TriState), CType(ElleFen.IconSet.SplitMenu(313108), TriState), CType(ElleFen.IconSet.SplitMenu(313112), TriState)))
                    ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313116), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313120), i))), ElleFen.IconSet.SplitMenu(313124), CType(ElleFen.IconSet.SplitMenu(313128), TriState), CType(ElleFen.IconSet.SplitMenu(313132), TriState), CType(ElleFen.IconSet.SplitMenu(313136), TriState)))
                    ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313140), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313144), i))), ElleFen.IconSet.SplitMenu(313148), CType(ElleFen.IconSet.SplitMenu(313152), TriState), CType(ElleFen.IconSet.SplitMenu(313156), TriState), CType(ElleFen.IconSet.SplitMenu(313160), TriState)))
                    ' One more cell is rewritten, with a different constant for each of two values
                    ' of a form-level setting; if neither value matches, that cell is left as it
                    ' is.
                    If ElleFen.ConnectionInfo.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me)), ElleFen.ComponentHelper.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(313164)), ElleFen.IconSet.SplitMenu(313168) <> 0) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313172), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313176), i))), ElleFen.IconSet.SplitMenu(313180), CType(ElleFen.IconSet.SplitMenu(313184), TriState), CType(ElleFen.IconSet.SplitMenu(313188), TriState), CType(ElleFen.IconSet.SplitMenu(313192), TriState)))
                    ElseIf ElleFen.ConnectionInfo.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me)), ElleFen.ComponentHelper.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.PartitionFactory.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(313196)), ElleFen.IconSet.SplitMenu(313200) <> 0) Then
                        ElleFen.CommandList.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313204), i), ElleFen.DirectoryResolver.SplitMenu(ElleFen.NodeInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.GroupInfo.SplitMenu(Me), ElleFen.IconSet.SplitMenu(313208), i))), ElleFen.IconSet.SplitMenu(313212), CType(ElleFen.IconSet.SplitMenu(313216), TriState), CType(ElleFen.IconSet.SplitMenu(313220), TriState), CType(ElleFen.IconSet.SplitMenu(313224), TriState)))
                    End If
                Next
                ' ClearContext is called once, with two constants, after every row in the loop
                ' range has been processed.
                ClearContext(ElleFen.IconSet.SplitMenu(313232), ElleFen.IconSet.SplitMenu(313236))
                SATIR = ElleFen.DriveDesignerPartitionSettings.nextVersion
            End If
        End Sub

    End Class
End Namespace
