' Loads figures for the year text YIL into the form My.Forms.RAPOR_KARZARAR_ANALIZ and then plots
' them on a chart of that form. It does this in three loops, and each loop dispatches on twelve
' cases numbered 0 to 11. The first loop builds two dates, BAS and SON, on each pass and runs nine
' queries that splice those dates between fixed text fragments. After each query, a Select on SG
' picks one form member and writes a formatted value from the result into it when a test on that
' value passes. The second loop reads those members back, adds four of them into ODRtoplam and
' five into IADEtoplam for each case, and writes the formatted difference into that case's own
' output member. The third loop reads the twelve output members, appends each one to a chart
' series with a label, and updates MALIYET_DONEMI along the way, so each loop depends on what the
' one before it wrote.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Class_KarZarar
    ''' <summary>
    ''' Returns nothing; every result ends up in members of the report form or in its chart. YIL is
    ''' passed through PcitureScope.SplitMenu each time a date is built, so every pass of the first
    ''' loop derives the year again from the same string. The form is reached both through the local
    ''' RAPOR and through My.Forms.RAPOR_KARZARAR_ANALIZ, and which of the two a statement uses
    ''' decides whether it sees the form.
    ''' </summary>
    Public Sub KAR_ZARAR_NET_YUKLE(YIL As String)
        ' BAS and SON are rebuilt at the top of every pass of the first loop. Their text is placed
        ' into all nine queries of that pass, so the nine queries of one pass always share the
        ' same pair of dates.
        Dim BAS, SON As Date
        ' DTSIL only ever holds the result of the latest query. Each block replaces it before its
        ' own Select reads it, so a case never sees data left over from an earlier block.
        Dim DTSIL As DataSet
        ' For each case, the second loop adds four form members into ODRtoplam and five into
        ' IADEtoplam, then writes ODRtoplam minus IADEtoplam (after ProcessInvoker.SplitMenu
        ' conversion) into that case's output member.
        Dim ODRtoplam, IADEtoplam As Decimal
        ' MALIYET_DONEMI is given a starting value once the second loop ends. It is then changed
        ' only at the top of each third-loop pass, from En_Y.
        Dim MALIYET_DONEMI As Integer
        ' SORGU is created again for every query and filled by five assignments in this order: a
        ' fixed fragment, the BAS text, a fixed fragment, the SON text, and a closing fragment.
        Dim SORGU As String()
        ' DEGERLER is created again for every chart point in the third loop. It carries En_Y in
        ' one slot and is handed, together with a label fragment, to AspectType.SplitMenu.
        Dim DEGERLER As Object()
        ' GRAFIK is a Chart from System.Windows.Forms.DataVisualization.Charting. It is fetched
        ' from the form only after the second loop has written all twelve output members, and
        ' every series and point call in the third loop goes through it.
        Dim GRAFIK As System.Windows.Forms.DataVisualization.Charting.Chart
        ' RAPOR reaches the report form through My.Forms.RAPOR_KARZARAR_ANALIZ. The query
        ' phase reads the form through that expression directly, not through RAPOR.
        Dim RAPOR As RAPOR_KARZARAR_ANALIZ = My.Forms.RAPOR_KARZARAR_ANALIZ

        ' Twelve setup calls run before any query. Each one hands MenuItemConverter.SplitMenu a
        ' member taken from RAPOR and a Boolean made with CBool from an IconSet.SplitMenu value.
        ' They must stay ahead of the statement that reassigns RAPOR right after them, because
        ' they reach the form through RAPOR.
        MenuItemConverter.SplitMenu(DeviceStack.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42788)))
        MenuItemConverter.SplitMenu(ImageStream.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42792)))
        MenuItemConverter.SplitMenu(TemplateContext.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42796)))
        MenuItemConverter.SplitMenu(MenuItemList.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42800)))
        MenuItemConverter.SplitMenu(OptionsFactory.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42804)))
        MenuItemConverter.SplitMenu(OutlineConverter.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42808)))
        MenuItemConverter.SplitMenu(WindowTree.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42812)))
        MenuItemConverter.SplitMenu(DeploymentResolver.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42816)))
        MenuItemConverter.SplitMenu(Package.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42820)))
        MenuItemConverter.SplitMenu(AspectLayout.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42824)))
        MenuItemConverter.SplitMenu(TemplateTable.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42828)))
        ' Last of the twelve setup calls. Any further setup that goes through RAPOR has to be
        ' placed above the reassignment that follows.
        MenuItemConverter.SplitMenu(XmlFile.SplitMenu(RAPOR), CBool(IconSet.SplitMenu(42832)))

        ' From here until the second loop sets it again, RAPOR holds
        ' TextFileSitePartitionSettings.nextVersion. A new statement in the query phase that used
        ' RAPOR would get this value instead of the form.
        RAPOR = TextFileSitePartitionSettings.nextVersion

        ' DTSIL gets a fresh value before the loop starts. Every query block below also resets it
        ' before building its own query, so this value is never what a Select reads.
        DTSIL = SymbolScope.SplitMenu()
        ' Each pass handles one SG value, with bounds and step taken from IconSet. Each of the
        ' nine Select blocks subtracts its own offset constant from SG and acts only when the
        ' result falls between 0 and 11. An SG outside that window still runs all nine queries but
        ' writes nothing.
        For SG As Integer = IconSet.SplitMenu(42836) To IconSet.SplitMenu(46564) Step IconSet.SplitMenu(46560)
            ' BAS comes from ToolbarProvider.SplitMenu, called with the year parsed from YIL, the
            ' current SG, and a constant.
            BAS = ToolbarProvider.SplitMenu(PcitureScope.SplitMenu(YIL), SG, IconSet.SplitMenu(42840))
            ' SON is built from the same parsed year, but with SG plus an offset and a different
            ' third constant, so its second argument moves in step with BAS as SG advances.
            SON = ToolbarProvider.SplitMenu(PcitureScope.SplitMenu(YIL), SG + IconSet.SplitMenu(42844), IconSet.SplitMenu(42848))

            ' First of nine query blocks that all share one shape: reset DTSIL, fill SORGU, run
            ' the query, then dispatch on SG. The twelve members this block can write are the
            ' first of the four terms that make up ODRtoplam in the second loop.
            DTSIL = SymbolScope.SplitMenu()
            ' ActivatorServicePartitionSettings.SplitMenu allocates SORGU with a size taken from
            ' IconSet. Every index assigned below must fall inside that size, otherwise the
            ' assignment throws IndexOutOfRangeException.
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(42852))
            ' The opening fragment differs in every block and is the only part of the query text
            ' that tells the nine blocks apart. The middle fragment and the way the two dates are
            ' converted stay the same.
            SORGU(IconSet.SplitMenu(42856)) = NodeService.SplitMenu(110474)
            ' DriveEditor.SplitMenu turns BAS into the text stored in this slot. SON goes through
            ' the same conversion, so both dates reach the query in the same form.
            SORGU(IconSet.SplitMenu(42860)) = DriveEditor.SplitMenu(BAS)
            ' All nine blocks use the same middle fragment, NodeService.SplitMenu(110804), between
            ' the two date slots.
            SORGU(IconSet.SplitMenu(42864)) = NodeService.SplitMenu(110804)
            ' The SON text fills the fourth assignment, after the middle fragment.
            SORGU(IconSet.SplitMenu(42868)) = DriveEditor.SplitMenu(SON)
            ' Seven of the nine blocks close with NodeService.SplitMenu(110837). The second and
            ' fifth blocks close with NodeService.SplitMenu(112321) instead.
            SORGU(IconSet.SplitMenu(42872)) = NodeService.SplitMenu(110837)
            ' DatabaseList.SplitMenu receives the whole SORGU array, and BuilderSettings.SplitMenu
            ' turns its result into the DataSet that replaces DTSIL. The cases below read only
            ' this result.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            ' SG minus this block's own offset picks a case from 0 to 11. There is no Case Else,
            ' so any other value leaves every member of this block as it was.
            Select Case SG - IconSet.SplitMenu(42876)
                Case 0
                    ' The guard reads a value from DTSIL through the OptionsManager,
                    ' DirectoryContext, FileStream, PartitionInvoker and ClientScope chain, using
                    ' three IconSet index arguments. It passes that value through
                    ' NodeInfo.SplitMenu and NodeProvider.SplitMenu, turns the Boolean result into
                    ' 1 or 0, and compares it with a constant. The write runs only when they
                    ' match; otherwise VectorLayout keeps whatever it held before.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42880))), IconSet.SplitMenu(42884)), IconSet.SplitMenu(42888)))), 1, 0) = IconSet.SplitMenu(42892) Then
                        ' On a match, the same chain reads a value with its own three index
                        ' arguments. Selection.SplitMenu and DirectoryStack.SplitMenu format it
                        ' using nextVersion and a Class1.FORMATLAMATIPI kind cast from a constant,
                        ' and ConfigService.SplitMenu stores the text in VectorLayout.
                        ' VectorLayout is the first of the four terms the second loop's Case 0
                        ' adds into ODRtoplam.
                        ConfigService.SplitMenu(VectorLayout.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42896))), IconSet.SplitMenu(42900)), IconSet.SplitMenu(42904))), CType(IconSet.SplitMenu(42908), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    ' Same guard shape as Case 0, with its own index and comparison constants. If
                    ' it fails, ReferenceContext is left as it was, and the second loop still adds
                    ' it into its sum.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42912))), IconSet.SplitMenu(42916)), IconSet.SplitMenu(42920)))), 1, 0) = IconSet.SplitMenu(42924) Then
                        ' Writes ReferenceContext, the first of the four terms the second loop's
                        ' Case 1 adds into ODRtoplam.
                        ConfigService.SplitMenu(ReferenceContext.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42928))), IconSet.SplitMenu(42932)), IconSet.SplitMenu(42936))), CType(IconSet.SplitMenu(42940), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42944))), IconSet.SplitMenu(42948)), IconSet.SplitMenu(42952)))), 1, 0) = IconSet.SplitMenu(42956) Then
                        ' Writes DockingPaneCollection, the first ODRtoplam term of the second
                        ' loop's Case 2.
                        ConfigService.SplitMenu(DockingPaneCollection.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42960))), IconSet.SplitMenu(42964)), IconSet.SplitMenu(42968))), CType(IconSet.SplitMenu(42972), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42976))), IconSet.SplitMenu(42980)), IconSet.SplitMenu(42984)))), 1, 0) = IconSet.SplitMenu(42988) Then
                        ' Writes NodeOptions, the first ODRtoplam term of the second loop's Case
                        ' 3.
                        ConfigService.SplitMenu(NodeOptions.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(42992))), IconSet.SplitMenu(42996)), IconSet.SplitMenu(43000))), CType(IconSet.SplitMenu(43004), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43008))), IconSet.SplitMenu(43012)), IconSet.SplitMenu(43016)))), 1, 0) = IconSet.SplitMenu(43020) Then
                        ' Writes ConnectionStream, the first ODRtoplam term of the second loop's
                        ' Case 4.
                        ConfigService.SplitMenu(ConnectionStream.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43024))), IconSet.SplitMenu(43028)), IconSet.SplitMenu(43032))), CType(IconSet.SplitMenu(43036), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43040))), IconSet.SplitMenu(43044)), IconSet.SplitMenu(43048)))), 1, 0) = IconSet.SplitMenu(43052) Then
                        ' Writes VectorSettings, the first ODRtoplam term of the second loop's
                        ' Case 5.
                        ConfigService.SplitMenu(VectorSettings.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43056))), IconSet.SplitMenu(43060)), IconSet.SplitMenu(43064))), CType(IconSet.SplitMenu(43068), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43072))), IconSet.SplitMenu(43076)), IconSet.SplitMenu(43080)))), 1, 0) = IconSet.SplitMenu(43084) Then
                        ' Writes ControlStack, the first ODRtoplam term of the second loop's Case
                        ' 6.
                        ConfigService.SplitMenu(ControlStack.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43088))), IconSet.SplitMenu(43092)), IconSet.SplitMenu(43096))), CType(IconSet.SplitMenu(43100), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43104))), IconSet.SplitMenu(43108)), IconSet.SplitMenu(43112)))), 1, 0) = IconSet.SplitMenu(43116) Then
                        ' Writes ServerSerializer, the first ODRtoplam term of the second loop's
                        ' Case 7.
                        ConfigService.SplitMenu(ServerSerializer.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43120))), IconSet.SplitMenu(43124)), IconSet.SplitMenu(43128))), CType(IconSet.SplitMenu(43132), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43136))), IconSet.SplitMenu(43140)), IconSet.SplitMenu(43144)))), 1, 0) = IconSet.SplitMenu(43148) Then
                        ' Writes ProcessResolver, the first ODRtoplam term of the second loop's
                        ' Case 8.
                        ConfigService.SplitMenu(ProcessResolver.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43152))), IconSet.SplitMenu(43156)), IconSet.SplitMenu(43160))), CType(IconSet.SplitMenu(43164), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43168))), IconSet.SplitMenu(43172)), IconSet.SplitMenu(43176)))), 1, 0) = IconSet.SplitMenu(43180) Then
                        ' Writes ConfigStream, the first ODRtoplam term of the second loop's Case
                        ' 9.
                        ConfigService.SplitMenu(ConfigStream.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43184))), IconSet.SplitMenu(43188)), IconSet.SplitMenu(43192))), CType(IconSet.SplitMenu(43196), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43200))), IconSet.SplitMenu(43204)), IconSet.SplitMenu(43208)))), 1, 0) = IconSet.SplitMenu(43212) Then
                        ' Writes ImageCollection, the first ODRtoplam term of the second loop's
                        ' Case 10.
                        ConfigService.SplitMenu(ImageCollection.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43216))), IconSet.SplitMenu(43220)), IconSet.SplitMenu(43224))), CType(IconSet.SplitMenu(43228), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43232))), IconSet.SplitMenu(43236)), IconSet.SplitMenu(43240)))), 1, 0) = IconSet.SplitMenu(43244) Then
                        ' Writes DiskDesigner, the first ODRtoplam term of the second loop's Case
                        ' 11. After this Select, DTSIL is replaced, so nothing further reads this
                        ' block's result.
                        ConfigService.SplitMenu(DiskDesigner.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43248))), IconSet.SplitMenu(43252)), IconSet.SplitMenu(43256))), CType(IconSet.SplitMenu(43260), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Second query block. The members its Select writes are the first of the five terms
            ' that make up IADEtoplam in the second loop, not ODRtoplam terms.
            DTSIL = SymbolScope.SplitMenu()
            ' SORGU is allocated again, so no fragment from the previous block can carry over into
            ' this query.
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(43264))
            ' Opening fragment for the second block. It differs from the first block's, while the
            ' dates and the middle fragment are the same.
            SORGU(IconSet.SplitMenu(43268)) = NodeService.SplitMenu(111999)
            SORGU(IconSet.SplitMenu(43272)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(43276)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(43280)) = DriveEditor.SplitMenu(SON)
            ' This block is one of the two that close with NodeService.SplitMenu(112321) instead
            ' of 110837.
            SORGU(IconSet.SplitMenu(43284)) = NodeService.SplitMenu(112321)
            ' The result of the second query replaces DTSIL. The first block's result is no longer
            ' reachable after this assignment.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            ' This block's offset constant is separate from the first block's, so matching case
            ' numbers across blocks depends on the IconSet values.
            Select Case SG - IconSet.SplitMenu(43288)
                Case 0
                    ' Guard for StubResolver. A failed test leaves StubResolver unchanged, and the
                    ' second loop's Case 0 still subtracts whatever it holds, as part of
                    ' IADEtoplam.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43292))), IconSet.SplitMenu(43296)), IconSet.SplitMenu(43300)))), 1, 0) = IconSet.SplitMenu(43304) Then
                        ' Writes StubResolver, the first of the five terms the second loop's Case
                        ' 0 adds into IADEtoplam.
                        ConfigService.SplitMenu(StubResolver.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43308))), IconSet.SplitMenu(43312)), IconSet.SplitMenu(43316))), CType(IconSet.SplitMenu(43320), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43324))), IconSet.SplitMenu(43328)), IconSet.SplitMenu(43332)))), 1, 0) = IconSet.SplitMenu(43336) Then
                        ' Writes BitmapInfo, the first IADEtoplam term of the second loop's Case
                        ' 1.
                        ConfigService.SplitMenu(BitmapInfo.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43340))), IconSet.SplitMenu(43344)), IconSet.SplitMenu(43348))), CType(IconSet.SplitMenu(43352), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43356))), IconSet.SplitMenu(43360)), IconSet.SplitMenu(43364)))), 1, 0) = IconSet.SplitMenu(43368) Then
                        ' Writes ProjectAttribute, the first IADEtoplam term of the second loop's
                        ' Case 2.
                        ConfigService.SplitMenu(ProjectAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43372))), IconSet.SplitMenu(43376)), IconSet.SplitMenu(43380))), CType(IconSet.SplitMenu(43384), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43388))), IconSet.SplitMenu(43392)), IconSet.SplitMenu(43396)))), 1, 0) = IconSet.SplitMenu(43400) Then
                        ' Writes PageEventArgs, the first IADEtoplam term of the second loop's
                        ' Case 3.
                        ConfigService.SplitMenu(PageEventArgs.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43404))), IconSet.SplitMenu(43408)), IconSet.SplitMenu(43412))), CType(IconSet.SplitMenu(43416), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43420))), IconSet.SplitMenu(43424)), IconSet.SplitMenu(43428)))), 1, 0) = IconSet.SplitMenu(43432) Then
                        ' Writes TextFileList, the first IADEtoplam term of the second loop's Case
                        ' 4.
                        ConfigService.SplitMenu(TextFileList.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43436))), IconSet.SplitMenu(43440)), IconSet.SplitMenu(43444))), CType(IconSet.SplitMenu(43448), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43452))), IconSet.SplitMenu(43456)), IconSet.SplitMenu(43460)))), 1, 0) = IconSet.SplitMenu(43464) Then
                        ' Writes ImageManager, the first IADEtoplam term of the second loop's Case
                        ' 5.
                        ConfigService.SplitMenu(ImageManager.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43468))), IconSet.SplitMenu(43472)), IconSet.SplitMenu(43476))), CType(IconSet.SplitMenu(43480), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43484))), IconSet.SplitMenu(43488)), IconSet.SplitMenu(43492)))), 1, 0) = IconSet.SplitMenu(43496) Then
                        ' Writes ConfigManager, the first IADEtoplam term of the second loop's
                        ' Case 6.
                        ConfigService.SplitMenu(ConfigManager.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43500))), IconSet.SplitMenu(43504)), IconSet.SplitMenu(43508))), CType(IconSet.SplitMenu(43512), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43516))), IconSet.SplitMenu(43520)), IconSet.SplitMenu(43524)))), 1, 0) = IconSet.SplitMenu(43528) Then
                        ' Writes ComponentTree, the first IADEtoplam term of the second loop's
                        ' Case 7.
                        ConfigService.SplitMenu(ComponentTree.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43532))), IconSet.SplitMenu(43536)), IconSet.SplitMenu(43540))), CType(IconSet.SplitMenu(43544), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43548))), IconSet.SplitMenu(43552)), IconSet.SplitMenu(43556)))), 1, 0) = IconSet.SplitMenu(43560) Then
                        ' Writes MenuItemAttribute, the first IADEtoplam term of the second loop's
                        ' Case 8.
                        ConfigService.SplitMenu(MenuItemAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43564))), IconSet.SplitMenu(43568)), IconSet.SplitMenu(43572))), CType(IconSet.SplitMenu(43576), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43580))), IconSet.SplitMenu(43584)), IconSet.SplitMenu(43588)))), 1, 0) = IconSet.SplitMenu(43592) Then
                        ' Writes ComponentEventArgs, the first IADEtoplam term of the second
                        ' loop's Case 9.
                        ConfigService.SplitMenu(ComponentEventArgs.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43596))), IconSet.SplitMenu(43600)), IconSet.SplitMenu(43604))), CType(IconSet.SplitMenu(43608), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43612))), IconSet.SplitMenu(43616)), IconSet.SplitMenu(43620)))), 1, 0) = IconSet.SplitMenu(43624) Then
                        ' Writes RegistryAttribute, the first IADEtoplam term of the second loop's
                        ' Case 10.
                        ConfigService.SplitMenu(RegistryAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43628))), IconSet.SplitMenu(43632)), IconSet.SplitMenu(43636))), CType(IconSet.SplitMenu(43640), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43644))), IconSet.SplitMenu(43648)), IconSet.SplitMenu(43652)))), 1, 0) = IconSet.SplitMenu(43656) Then
                        ' Writes File, the first IADEtoplam term of the second loop's Case 11.
                        ConfigService.SplitMenu(File.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43660))), IconSet.SplitMenu(43664)), IconSet.SplitMenu(43668))), CType(IconSet.SplitMenu(43672), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Third query block. Its members are the second of the five IADEtoplam terms in the
            ' second loop.
            DTSIL = SymbolScope.SplitMenu()
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(43676))
            ' Opening fragment for the third block. Its closing fragment matches the first
            ' block's.
            SORGU(IconSet.SplitMenu(43680)) = NodeService.SplitMenu(116283)
            SORGU(IconSet.SplitMenu(43684)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(43688)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(43692)) = DriveEditor.SplitMenu(SON)
            SORGU(IconSet.SplitMenu(43696)) = NodeService.SplitMenu(110837)
            ' The third query's result replaces DTSIL before this block's Select reads it.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            Select Case SG - IconSet.SplitMenu(43700)
                Case 0
                    ' Guard for PluginType. It has the same shape as the earlier guards but its
                    ' own constants, so its test does not depend on the tests in the earlier
                    ' blocks.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43704))), IconSet.SplitMenu(43708)), IconSet.SplitMenu(43712)))), 1, 0) = IconSet.SplitMenu(43716) Then
                        ' Writes PluginType, the second IADEtoplam term of the second loop's Case
                        ' 0.
                        ConfigService.SplitMenu(PluginType.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43720))), IconSet.SplitMenu(43724)), IconSet.SplitMenu(43728))), CType(IconSet.SplitMenu(43732), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43736))), IconSet.SplitMenu(43740)), IconSet.SplitMenu(43744)))), 1, 0) = IconSet.SplitMenu(43748) Then
                        ' Writes WindowInfo, the second IADEtoplam term of the second loop's Case
                        ' 1.
                        ConfigService.SplitMenu(WindowInfo.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43752))), IconSet.SplitMenu(43756)), IconSet.SplitMenu(43760))), CType(IconSet.SplitMenu(43764), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43768))), IconSet.SplitMenu(43772)), IconSet.SplitMenu(43776)))), 1, 0) = IconSet.SplitMenu(43780) Then
                        ' Writes MenuItemDictionary, the second IADEtoplam term of the second
                        ' loop's Case 2.
                        ConfigService.SplitMenu(MenuItemDictionary.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43784))), IconSet.SplitMenu(43788)), IconSet.SplitMenu(43792))), CType(IconSet.SplitMenu(43796), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43800))), IconSet.SplitMenu(43804)), IconSet.SplitMenu(43808)))), 1, 0) = IconSet.SplitMenu(43812) Then
                        ' Writes StreamQueue, the second IADEtoplam term of the second loop's Case
                        ' 3.
                        ConfigService.SplitMenu(StreamQueue.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43816))), IconSet.SplitMenu(43820)), IconSet.SplitMenu(43824))), CType(IconSet.SplitMenu(43828), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43832))), IconSet.SplitMenu(43836)), IconSet.SplitMenu(43840)))), 1, 0) = IconSet.SplitMenu(43844) Then
                        ' Writes DeviceProvider, the second IADEtoplam term of the second loop's
                        ' Case 4.
                        ConfigService.SplitMenu(DeviceProvider.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43848))), IconSet.SplitMenu(43852)), IconSet.SplitMenu(43856))), CType(IconSet.SplitMenu(43860), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43864))), IconSet.SplitMenu(43868)), IconSet.SplitMenu(43872)))), 1, 0) = IconSet.SplitMenu(43876) Then
                        ' Writes PackageSet, the second IADEtoplam term of the second loop's Case
                        ' 5.
                        ConfigService.SplitMenu(PackageSet.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43880))), IconSet.SplitMenu(43884)), IconSet.SplitMenu(43888))), CType(IconSet.SplitMenu(43892), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43896))), IconSet.SplitMenu(43900)), IconSet.SplitMenu(43904)))), 1, 0) = IconSet.SplitMenu(43908) Then
                        ' Writes PathContext, the second IADEtoplam term of the second loop's Case
                        ' 6.
                        ConfigService.SplitMenu(PathContext.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43912))), IconSet.SplitMenu(43916)), IconSet.SplitMenu(43920))), CType(IconSet.SplitMenu(43924), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43928))), IconSet.SplitMenu(43932)), IconSet.SplitMenu(43936)))), 1, 0) = IconSet.SplitMenu(43940) Then
                        ' Writes PartitionToken, the second IADEtoplam term of the second loop's
                        ' Case 7.
                        ConfigService.SplitMenu(PartitionToken.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43944))), IconSet.SplitMenu(43948)), IconSet.SplitMenu(43952))), CType(IconSet.SplitMenu(43956), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43960))), IconSet.SplitMenu(43964)), IconSet.SplitMenu(43968)))), 1, 0) = IconSet.SplitMenu(43972) Then
                        ' Writes PathConverter, the second IADEtoplam term of the second loop's
                        ' Case 8.
                        ConfigService.SplitMenu(PathConverter.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43976))), IconSet.SplitMenu(43980)), IconSet.SplitMenu(43984))), CType(IconSet.SplitMenu(43988), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(43992))), IconSet.SplitMenu(43996)), IconSet.SplitMenu(44000)))), 1, 0) = IconSet.SplitMenu(44004) Then
                        ' Writes PageQueue, the second IADEtoplam term of the second loop's Case
                        ' 9.
                        ConfigService.SplitMenu(PageQueue.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44008))), IconSet.SplitMenu(44012)), IconSet.SplitMenu(44016))), CType(IconSet.SplitMenu(44020), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44024))), IconSet.SplitMenu(44028)), IconSet.SplitMenu(44032)))), 1, 0) = IconSet.SplitMenu(44036) Then
                        ' Writes StubToken, the second IADEtoplam term of the second loop's Case
                        ' 10.
                        ConfigService.SplitMenu(StubToken.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44040))), IconSet.SplitMenu(44044)), IconSet.SplitMenu(44048))), CType(IconSet.SplitMenu(44052), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44056))), IconSet.SplitMenu(44060)), IconSet.SplitMenu(44064)))), 1, 0) = IconSet.SplitMenu(44068) Then
                        ' Writes PaneStack, the second IADEtoplam term of the second loop's Case
                        ' 11.
                        ConfigService.SplitMenu(PaneStack.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44072))), IconSet.SplitMenu(44076)), IconSet.SplitMenu(44080))), CType(IconSet.SplitMenu(44084), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Fourth query block. Its members are the third of the five IADEtoplam terms in the
            ' second loop.
            DTSIL = SymbolScope.SplitMenu()
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(44088))
            ' Opening fragment for the fourth block. The rest of the query text follows the same
            ' pattern as the first and third blocks.
            SORGU(IconSet.SplitMenu(44092)) = NodeService.SplitMenu(111357)
            SORGU(IconSet.SplitMenu(44096)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(44100)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(44104)) = DriveEditor.SplitMenu(SON)
            SORGU(IconSet.SplitMenu(44108)) = NodeService.SplitMenu(110837)
            ' The fourth query's result replaces DTSIL.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            Select Case SG - IconSet.SplitMenu(44112)
                Case 0
                    ' Guard for EmulatorFactory. A failed test leaves the member as it was before
                    ' this call.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44116))), IconSet.SplitMenu(44120)), IconSet.SplitMenu(44124)))), 1, 0) = IconSet.SplitMenu(44128) Then
                        ' Writes EmulatorFactory, the third IADEtoplam term of the second loop's
                        ' Case 0.
                        ConfigService.SplitMenu(EmulatorFactory.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44132))), IconSet.SplitMenu(44136)), IconSet.SplitMenu(44140))), CType(IconSet.SplitMenu(44144), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44148))), IconSet.SplitMenu(44152)), IconSet.SplitMenu(44156)))), 1, 0) = IconSet.SplitMenu(44160) Then
                        ' Writes PathToken, the third IADEtoplam term of the second loop's Case 1.
                        ConfigService.SplitMenu(PathToken.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44164))), IconSet.SplitMenu(44168)), IconSet.SplitMenu(44172))), CType(IconSet.SplitMenu(44176), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44180))), IconSet.SplitMenu(44184)), IconSet.SplitMenu(44188)))), 1, 0) = IconSet.SplitMenu(44192) Then
                        ' Writes ControlSite, the third IADEtoplam term of the second loop's Case
                        ' 2.
                        ConfigService.SplitMenu(ControlSite.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44196))), IconSet.SplitMenu(44200)), IconSet.SplitMenu(44204))), CType(IconSet.SplitMenu(44208), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44212))), IconSet.SplitMenu(44216)), IconSet.SplitMenu(44220)))), 1, 0) = IconSet.SplitMenu(44224) Then
                        ' Writes EmulatorInvoker, the third IADEtoplam term of the second loop's
                        ' Case 3.
                        ConfigService.SplitMenu(EmulatorInvoker.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44228))), IconSet.SplitMenu(44232)), IconSet.SplitMenu(44236))), CType(IconSet.SplitMenu(44240), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44244))), IconSet.SplitMenu(44248)), IconSet.SplitMenu(44252)))), 1, 0) = IconSet.SplitMenu(44256) Then
                        ' Writes ActivitySettings, the third IADEtoplam term of the second loop's
                        ' Case 4.
                        ConfigService.SplitMenu(ActivitySettings.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44260))), IconSet.SplitMenu(44264)), IconSet.SplitMenu(44268))), CType(IconSet.SplitMenu(44272), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44276))), IconSet.SplitMenu(44280)), IconSet.SplitMenu(44284)))), 1, 0) = IconSet.SplitMenu(44288) Then
                        ' Writes NetworkDictionary, the third IADEtoplam term of the second loop's
                        ' Case 5.
                        ConfigService.SplitMenu(NetworkDictionary.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44292))), IconSet.SplitMenu(44296)), IconSet.SplitMenu(44300))), CType(IconSet.SplitMenu(44304), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44308))), IconSet.SplitMenu(44312)), IconSet.SplitMenu(44316)))), 1, 0) = IconSet.SplitMenu(44320) Then
                        ' Writes BookmarkInvoker, the third IADEtoplam term of the second loop's
                        ' Case 6.
                        ConfigService.SplitMenu(BookmarkInvoker.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44324))), IconSet.SplitMenu(44328)), IconSet.SplitMenu(44332))), CType(IconSet.SplitMenu(44336), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44340))), IconSet.SplitMenu(44344)), IconSet.SplitMenu(44348)))), 1, 0) = IconSet.SplitMenu(44352) Then
                        ' Writes PaneManager, the third IADEtoplam term of the second loop's Case
                        ' 7.
                        ConfigService.SplitMenu(PaneManager.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44356))), IconSet.SplitMenu(44360)), IconSet.SplitMenu(44364))), CType(IconSet.SplitMenu(44368), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44372))), IconSet.SplitMenu(44376)), IconSet.SplitMenu(44380)))), 1, 0) = IconSet.SplitMenu(44384) Then
                        ' Writes DomainScope, the third IADEtoplam term of the second loop's Case
                        ' 8.
                        ConfigService.SplitMenu(DomainScope.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44388))), IconSet.SplitMenu(44392)), IconSet.SplitMenu(44396))), CType(IconSet.SplitMenu(44400), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44404))), IconSet.SplitMenu(44408)), IconSet.SplitMenu(44412)))), 1, 0) = IconSet.SplitMenu(44416) Then
                        ' Writes BookmarkContext, the third IADEtoplam term of the second loop's
                        ' Case 9.
                        ConfigService.SplitMenu(BookmarkContext.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44420))), IconSet.SplitMenu(44424)), IconSet.SplitMenu(44428))), CType(IconSet.SplitMenu(44432), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44436))), IconSet.SplitMenu(44440)), IconSet.SplitMenu(44444)))), 1, 0) = IconSet.SplitMenu(44448) Then
                        ' Writes PartitionLayout, the third IADEtoplam term of the second loop's
                        ' Case 10.
                        ConfigService.SplitMenu(PartitionLayout.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44452))), IconSet.SplitMenu(44456)), IconSet.SplitMenu(44460))), CType(IconSet.SplitMenu(44464), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44468))), IconSet.SplitMenu(44472)), IconSet.SplitMenu(44476)))), 1, 0) = IconSet.SplitMenu(44480) Then
                        ' Writes ServerStream, the third IADEtoplam term of the second loop's Case
                        ' 11.
                        ConfigService.SplitMenu(ServerStream.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44484))), IconSet.SplitMenu(44488)), IconSet.SplitMenu(44492))), CType(IconSet.SplitMenu(44496), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Fifth query block. Its members are the second of the four ODRtoplam terms in the
            ' second loop.
            DTSIL = SymbolScope.SplitMenu()
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(44500))
            ' Opening fragment for the fifth block. Like the second block, this one closes with
            ' NodeService.SplitMenu(112321).
            SORGU(IconSet.SplitMenu(44504)) = NodeService.SplitMenu(117107)
            SORGU(IconSet.SplitMenu(44508)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(44512)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(44516)) = DriveEditor.SplitMenu(SON)
            SORGU(IconSet.SplitMenu(44520)) = NodeService.SplitMenu(112321)
            ' The fifth query's result replaces DTSIL.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            Select Case SG - IconSet.SplitMenu(44524)
                Case 0
                    ' Guard for VectorList. If it fails, VectorList keeps its earlier content, and
                    ' that content still goes into the second loop's Case 0 ODRtoplam sum.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44528))), IconSet.SplitMenu(44532)), IconSet.SplitMenu(44536)))), 1, 0) = IconSet.SplitMenu(44540) Then
                        ' Writes VectorList, the second ODRtoplam term of the second loop's Case
                        ' 0.
                        ConfigService.SplitMenu(VectorList.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44544))), IconSet.SplitMenu(44548)), IconSet.SplitMenu(44552))), CType(IconSet.SplitMenu(44556), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44560))), IconSet.SplitMenu(44564)), IconSet.SplitMenu(44568)))), 1, 0) = IconSet.SplitMenu(44572) Then
                        ' Writes FunctionAttribute, the second ODRtoplam term of the second loop's
                        ' Case 1.
                        ConfigService.SplitMenu(FunctionAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44576))), IconSet.SplitMenu(44580)), IconSet.SplitMenu(44584))), CType(IconSet.SplitMenu(44588), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44592))), IconSet.SplitMenu(44596)), IconSet.SplitMenu(44600)))), 1, 0) = IconSet.SplitMenu(44604) Then
                        ' Writes SymbolTree, the second ODRtoplam term of the second loop's Case
                        ' 2.
                        ConfigService.SplitMenu(SymbolTree.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44608))), IconSet.SplitMenu(44612)), IconSet.SplitMenu(44616))), CType(IconSet.SplitMenu(44620), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44624))), IconSet.SplitMenu(44628)), IconSet.SplitMenu(44632)))), 1, 0) = IconSet.SplitMenu(44636) Then
                        ' Writes AssistantSerializer, the second ODRtoplam term of the second
                        ' loop's Case 3.
                        ConfigService.SplitMenu(AssistantSerializer.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44640))), IconSet.SplitMenu(44644)), IconSet.SplitMenu(44648))), CType(IconSet.SplitMenu(44652), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44656))), IconSet.SplitMenu(44660)), IconSet.SplitMenu(44664)))), 1, 0) = IconSet.SplitMenu(44668) Then
                        ' Writes OptionsType, the second ODRtoplam term of the second loop's Case
                        ' 4.
                        ConfigService.SplitMenu(OptionsType.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44672))), IconSet.SplitMenu(44676)), IconSet.SplitMenu(44680))), CType(IconSet.SplitMenu(44684), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44688))), IconSet.SplitMenu(44692)), IconSet.SplitMenu(44696)))), 1, 0) = IconSet.SplitMenu(44700) Then
                        ' Writes NodeInvoker, the second ODRtoplam term of the second loop's Case
                        ' 5.
                        ConfigService.SplitMenu(NodeInvoker.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44704))), IconSet.SplitMenu(44708)), IconSet.SplitMenu(44712))), CType(IconSet.SplitMenu(44716), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44720))), IconSet.SplitMenu(44724)), IconSet.SplitMenu(44728)))), 1, 0) = IconSet.SplitMenu(44732) Then
                        ' Writes ViewResolver, the second ODRtoplam term of the second loop's Case
                        ' 6.
                        ConfigService.SplitMenu(ViewResolver.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44736))), IconSet.SplitMenu(44740)), IconSet.SplitMenu(44744))), CType(IconSet.SplitMenu(44748), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44752))), IconSet.SplitMenu(44756)), IconSet.SplitMenu(44760)))), 1, 0) = IconSet.SplitMenu(44764) Then
                        ' Writes NetworkResolver, the second ODRtoplam term of the second loop's
                        ' Case 7.
                        ConfigService.SplitMenu(NetworkResolver.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44768))), IconSet.SplitMenu(44772)), IconSet.SplitMenu(44776))), CType(IconSet.SplitMenu(44780), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44784))), IconSet.SplitMenu(44788)), IconSet.SplitMenu(44792)))), 1, 0) = IconSet.SplitMenu(44796) Then
                        ' Writes ContextHelper, the second ODRtoplam term of the second loop's
                        ' Case 8.
                        ConfigService.SplitMenu(ContextHelper.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44800))), IconSet.SplitMenu(44804)), IconSet.SplitMenu(44808))), CType(IconSet.SplitMenu(44812), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44816))), IconSet.SplitMenu(44820)), IconSet.SplitMenu(44824)))), 1, 0) = IconSet.SplitMenu(44828) Then
                        ' Writes PageSite, the second ODRtoplam term of the second loop's Case 9.
                        ConfigService.SplitMenu(PageSite.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44832))), IconSet.SplitMenu(44836)), IconSet.SplitMenu(44840))), CType(IconSet.SplitMenu(44844), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44848))), IconSet.SplitMenu(44852)), IconSet.SplitMenu(44856)))), 1, 0) = IconSet.SplitMenu(44860) Then
                        ' Writes AspectEventArgs, the second ODRtoplam term of the second loop's
                        ' Case 10.
                        ConfigService.SplitMenu(AspectEventArgs.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44864))), IconSet.SplitMenu(44868)), IconSet.SplitMenu(44872))), CType(IconSet.SplitMenu(44876), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44880))), IconSet.SplitMenu(44884)), IconSet.SplitMenu(44888)))), 1, 0) = IconSet.SplitMenu(44892) Then
                        ' Writes XmlFileList, the second ODRtoplam term of the second loop's Case
                        ' 11.
                        ConfigService.SplitMenu(XmlFileList.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44896))), IconSet.SplitMenu(44900)), IconSet.SplitMenu(44904))), CType(IconSet.SplitMenu(44908), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Sixth query block. Its members are the third of the four ODRtoplam terms in the
            ' second loop.
            DTSIL = SymbolScope.SplitMenu()
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(44912))
            ' Opening fragment for the sixth block, followed by the shared date and middle slots.
            SORGU(IconSet.SplitMenu(44916)) = NodeService.SplitMenu(116685)
            SORGU(IconSet.SplitMenu(44920)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(44924)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(44928)) = DriveEditor.SplitMenu(SON)
            SORGU(IconSet.SplitMenu(44932)) = NodeService.SplitMenu(110837)
            ' The sixth query's result replaces DTSIL.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            Select Case SG - IconSet.SplitMenu(44936)
                Case 0
                    ' Guard for VectorEventArgs, with its own index and comparison constants.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44940))), IconSet.SplitMenu(44944)), IconSet.SplitMenu(44948)))), 1, 0) = IconSet.SplitMenu(44952) Then
                        ' Writes VectorEventArgs, the third ODRtoplam term of the second loop's
                        ' Case 0.
                        ConfigService.SplitMenu(VectorEventArgs.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44956))), IconSet.SplitMenu(44960)), IconSet.SplitMenu(44964))), CType(IconSet.SplitMenu(44968), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44972))), IconSet.SplitMenu(44976)), IconSet.SplitMenu(44980)))), 1, 0) = IconSet.SplitMenu(44984) Then
                        ' Writes WindowAttribute, the third ODRtoplam term of the second loop's
                        ' Case 1.
                        ConfigService.SplitMenu(WindowAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(44988))), IconSet.SplitMenu(44992)), IconSet.SplitMenu(44996))), CType(IconSet.SplitMenu(45000), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45004))), IconSet.SplitMenu(45008)), IconSet.SplitMenu(45012)))), 1, 0) = IconSet.SplitMenu(45016) Then
                        ' Writes DomainHelper, the third ODRtoplam term of the second loop's Case
                        ' 2.
                        ConfigService.SplitMenu(DomainHelper.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45020))), IconSet.SplitMenu(45024)), IconSet.SplitMenu(45028))), CType(IconSet.SplitMenu(45032), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45036))), IconSet.SplitMenu(45040)), IconSet.SplitMenu(45044)))), 1, 0) = IconSet.SplitMenu(45048) Then
                        ' Writes NetworkConverter, the third ODRtoplam term of the second loop's
                        ' Case 3.
                        ConfigService.SplitMenu(NetworkConverter.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45052))), IconSet.SplitMenu(45056)), IconSet.SplitMenu(45060))), CType(IconSet.SplitMenu(45064), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45068))), IconSet.SplitMenu(45072)), IconSet.SplitMenu(45076)))), 1, 0) = IconSet.SplitMenu(45080) Then
                        ' Writes DirectoryDesigner, the third ODRtoplam term of the second loop's
                        ' Case 4.
                        ConfigService.SplitMenu(DirectoryDesigner.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45084))), IconSet.SplitMenu(45088)), IconSet.SplitMenu(45092))), CType(IconSet.SplitMenu(45096), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45100))), IconSet.SplitMenu(45104)), IconSet.SplitMenu(45108)))), 1, 0) = IconSet.SplitMenu(45112) Then
                        ' Writes SymbolEditor, the third ODRtoplam term of the second loop's Case
                        ' 5.
                        ConfigService.SplitMenu(SymbolEditor.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45116))), IconSet.SplitMenu(45120)), IconSet.SplitMenu(45124))), CType(IconSet.SplitMenu(45128), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45132))), IconSet.SplitMenu(45136)), IconSet.SplitMenu(45140)))), 1, 0) = IconSet.SplitMenu(45144) Then
                        ' Writes DriveInfo, the third ODRtoplam term of the second loop's Case 6.
                        ConfigService.SplitMenu(DriveInfo.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45148))), IconSet.SplitMenu(45152)), IconSet.SplitMenu(45156))), CType(IconSet.SplitMenu(45160), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45164))), IconSet.SplitMenu(45168)), IconSet.SplitMenu(45172)))), 1, 0) = IconSet.SplitMenu(45176) Then
                        ' Writes SymbolDesigner, the third ODRtoplam term of the second loop's
                        ' Case 7.
                        ConfigService.SplitMenu(SymbolDesigner.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45180))), IconSet.SplitMenu(45184)), IconSet.SplitMenu(45188))), CType(IconSet.SplitMenu(45192), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45196))), IconSet.SplitMenu(45200)), IconSet.SplitMenu(45204)))), 1, 0) = IconSet.SplitMenu(45208) Then
                        ' Writes DialogService, the third ODRtoplam term of the second loop's Case
                        ' 8.
                        ConfigService.SplitMenu(DialogService.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45212))), IconSet.SplitMenu(45216)), IconSet.SplitMenu(45220))), CType(IconSet.SplitMenu(45224), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45228))), IconSet.SplitMenu(45232)), IconSet.SplitMenu(45236)))), 1, 0) = IconSet.SplitMenu(45240) Then
                        ' Writes ServerInvoker, the third ODRtoplam term of the second loop's Case
                        ' 9.
                        ConfigService.SplitMenu(ServerInvoker.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45244))), IconSet.SplitMenu(45248)), IconSet.SplitMenu(45252))), CType(IconSet.SplitMenu(45256), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45260))), IconSet.SplitMenu(45264)), IconSet.SplitMenu(45268)))), 1, 0) = IconSet.SplitMenu(45272) Then
                        ' Writes MethodSerializer, the third ODRtoplam term of the second loop's
                        ' Case 10.
                        ConfigService.SplitMenu(MethodSerializer.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45276))), IconSet.SplitMenu(45280)), IconSet.SplitMenu(45284))), CType(IconSet.SplitMenu(45288), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45292))), IconSet.SplitMenu(45296)), IconSet.SplitMenu(45300)))), 1, 0) = IconSet.SplitMenu(45304) Then
                        ' Writes ActionList, the third ODRtoplam term of the second loop's Case
                        ' 11.
                        ConfigService.SplitMenu(ActionList.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45308))), IconSet.SplitMenu(45312)), IconSet.SplitMenu(45316))), CType(IconSet.SplitMenu(45320), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Seventh query block. Its members are the fourth and last of the ODRtoplam terms in
            ' the second loop.
            DTSIL = SymbolScope.SplitMenu()
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(45324))
            ' Opening fragment for the seventh block.
            SORGU(IconSet.SplitMenu(45328)) = NodeService.SplitMenu(112436)
            SORGU(IconSet.SplitMenu(45332)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(45336)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(45340)) = DriveEditor.SplitMenu(SON)
            SORGU(IconSet.SplitMenu(45344)) = NodeService.SplitMenu(110837)
            ' The seventh query's result replaces DTSIL.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            Select Case SG - IconSet.SplitMenu(45348)
                Case 0
                    ' Guard for AddinStack. A failed test leaves AddinStack unchanged for the
                    ' second loop's Case 0 sum.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45352))), IconSet.SplitMenu(45356)), IconSet.SplitMenu(45360)))), 1, 0) = IconSet.SplitMenu(45364) Then
                        ' Writes AddinStack, the fourth ODRtoplam term of the second loop's Case
                        ' 0.
                        ConfigService.SplitMenu(AddinStack.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45368))), IconSet.SplitMenu(45372)), IconSet.SplitMenu(45376))), CType(IconSet.SplitMenu(45380), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45384))), IconSet.SplitMenu(45388)), IconSet.SplitMenu(45392)))), 1, 0) = IconSet.SplitMenu(45396) Then
                        ' Writes MenuToken, the fourth ODRtoplam term of the second loop's Case 1.
                        ConfigService.SplitMenu(MenuToken.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45400))), IconSet.SplitMenu(45404)), IconSet.SplitMenu(45408))), CType(IconSet.SplitMenu(45412), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45416))), IconSet.SplitMenu(45420)), IconSet.SplitMenu(45424)))), 1, 0) = IconSet.SplitMenu(45428) Then
                        ' Writes MethodAttribute, the fourth ODRtoplam term of the second loop's
                        ' Case 2.
                        ConfigService.SplitMenu(MethodAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45432))), IconSet.SplitMenu(45436)), IconSet.SplitMenu(45440))), CType(IconSet.SplitMenu(45444), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45448))), IconSet.SplitMenu(45452)), IconSet.SplitMenu(45456)))), 1, 0) = IconSet.SplitMenu(45460) Then
                        ' Writes StreamToken, the fourth ODRtoplam term of the second loop's Case
                        ' 3.
                        ConfigService.SplitMenu(StreamToken.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45464))), IconSet.SplitMenu(45468)), IconSet.SplitMenu(45472))), CType(IconSet.SplitMenu(45476), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45480))), IconSet.SplitMenu(45484)), IconSet.SplitMenu(45488)))), 1, 0) = IconSet.SplitMenu(45492) Then
                        ' Writes ComponentSerializer, the fourth ODRtoplam term of the second
                        ' loop's Case 4.
                        ConfigService.SplitMenu(ComponentSerializer.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45496))), IconSet.SplitMenu(45500)), IconSet.SplitMenu(45504))), CType(IconSet.SplitMenu(45508), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45512))), IconSet.SplitMenu(45516)), IconSet.SplitMenu(45520)))), 1, 0) = IconSet.SplitMenu(45524) Then
                        ' Writes ActivityDictionary, the fourth ODRtoplam term of the second
                        ' loop's Case 5.
                        ConfigService.SplitMenu(ActivityDictionary.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45528))), IconSet.SplitMenu(45532)), IconSet.SplitMenu(45536))), CType(IconSet.SplitMenu(45540), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45544))), IconSet.SplitMenu(45548)), IconSet.SplitMenu(45552)))), 1, 0) = IconSet.SplitMenu(45556) Then
                        ' Writes ViewSite, the fourth ODRtoplam term of the second loop's Case 6.
                        ConfigService.SplitMenu(ViewSite.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45560))), IconSet.SplitMenu(45564)), IconSet.SplitMenu(45568))), CType(IconSet.SplitMenu(45572), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45576))), IconSet.SplitMenu(45580)), IconSet.SplitMenu(45584)))), 1, 0) = IconSet.SplitMenu(45588) Then
                        ' Writes DeploymentSerializer, the fourth ODRtoplam term of the second
                        ' loop's Case 7.
                        ConfigService.SplitMenu(DeploymentSerializer.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45592))), IconSet.SplitMenu(45596)), IconSet.SplitMenu(45600))), CType(IconSet.SplitMenu(45604), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45608))), IconSet.SplitMenu(45612)), IconSet.SplitMenu(45616)))), 1, 0) = IconSet.SplitMenu(45620) Then
                        ' Writes ClientLoader, the fourth ODRtoplam term of the second loop's Case
                        ' 8.
                        ConfigService.SplitMenu(ClientLoader.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45624))), IconSet.SplitMenu(45628)), IconSet.SplitMenu(45632))), CType(IconSet.SplitMenu(45636), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45640))), IconSet.SplitMenu(45644)), IconSet.SplitMenu(45648)))), 1, 0) = IconSet.SplitMenu(45652) Then
                        ' Writes AssemblyType, the fourth ODRtoplam term of the second loop's Case
                        ' 9.
                        ConfigService.SplitMenu(AssemblyType.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45656))), IconSet.SplitMenu(45660)), IconSet.SplitMenu(45664))), CType(IconSet.SplitMenu(45668), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45672))), IconSet.SplitMenu(45676)), IconSet.SplitMenu(45680)))), 1, 0) = IconSet.SplitMenu(45684) Then
                        ' Writes LineStream, the fourth ODRtoplam term of the second loop's Case
                        ' 10.
                        ConfigService.SplitMenu(LineStream.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45688))), IconSet.SplitMenu(45692)), IconSet.SplitMenu(45696))), CType(IconSet.SplitMenu(45700), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45704))), IconSet.SplitMenu(45708)), IconSet.SplitMenu(45712)))), 1, 0) = IconSet.SplitMenu(45716) Then
                        ' Writes NetworkService, the fourth ODRtoplam term of the second loop's
                        ' Case 11.
                        ConfigService.SplitMenu(NetworkService.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45720))), IconSet.SplitMenu(45724)), IconSet.SplitMenu(45728))), CType(IconSet.SplitMenu(45732), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Eighth query block. Its members are the fourth of the five IADEtoplam terms in the
            ' second loop.
            DTSIL = SymbolScope.SplitMenu()
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(45736))
            ' Opening fragment for the eighth block.
            SORGU(IconSet.SplitMenu(45740)) = NodeService.SplitMenu(115396)
            SORGU(IconSet.SplitMenu(45744)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(45748)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(45752)) = DriveEditor.SplitMenu(SON)
            SORGU(IconSet.SplitMenu(45756)) = NodeService.SplitMenu(110837)
            ' The eighth query's result replaces DTSIL.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            Select Case SG - IconSet.SplitMenu(45760)
                Case 0
                    ' Guard for PluginDesigner, with its own constants.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45764))), IconSet.SplitMenu(45768)), IconSet.SplitMenu(45772)))), 1, 0) = IconSet.SplitMenu(45776) Then
                        ' Writes PluginDesigner, the fourth IADEtoplam term of the second loop's
                        ' Case 0.
                        ConfigService.SplitMenu(PluginDesigner.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45780))), IconSet.SplitMenu(45784)), IconSet.SplitMenu(45788))), CType(IconSet.SplitMenu(45792), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45796))), IconSet.SplitMenu(45800)), IconSet.SplitMenu(45804)))), 1, 0) = IconSet.SplitMenu(45808) Then
                        ' Writes ActionHelper, the fourth IADEtoplam term of the second loop's
                        ' Case 1.
                        ConfigService.SplitMenu(ActionHelper.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45812))), IconSet.SplitMenu(45816)), IconSet.SplitMenu(45820))), CType(IconSet.SplitMenu(45824), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45828))), IconSet.SplitMenu(45832)), IconSet.SplitMenu(45836)))), 1, 0) = IconSet.SplitMenu(45840) Then
                        ' Writes AssemblyEditor, the fourth IADEtoplam term of the second loop's
                        ' Case 2.
                        ConfigService.SplitMenu(AssemblyEditor.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45844))), IconSet.SplitMenu(45848)), IconSet.SplitMenu(45852))), CType(IconSet.SplitMenu(45856), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45860))), IconSet.SplitMenu(45864)), IconSet.SplitMenu(45868)))), 1, 0) = IconSet.SplitMenu(45872) Then
                        ' Writes StoreEventArgs, the fourth IADEtoplam term of the second loop's
                        ' Case 3.
                        ConfigService.SplitMenu(StoreEventArgs.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45876))), IconSet.SplitMenu(45880)), IconSet.SplitMenu(45884))), CType(IconSet.SplitMenu(45888), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45892))), IconSet.SplitMenu(45896)), IconSet.SplitMenu(45900)))), 1, 0) = IconSet.SplitMenu(45904) Then
                        ' Writes ContextTree, the fourth IADEtoplam term of the second loop's Case
                        ' 4.
                        ConfigService.SplitMenu(ContextTree.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45908))), IconSet.SplitMenu(45912)), IconSet.SplitMenu(45916))), CType(IconSet.SplitMenu(45920), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45924))), IconSet.SplitMenu(45928)), IconSet.SplitMenu(45932)))), 1, 0) = IconSet.SplitMenu(45936) Then
                        ' Writes IconAttribute, the fourth IADEtoplam term of the second loop's
                        ' Case 5.
                        ConfigService.SplitMenu(IconAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45940))), IconSet.SplitMenu(45944)), IconSet.SplitMenu(45948))), CType(IconSet.SplitMenu(45952), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45956))), IconSet.SplitMenu(45960)), IconSet.SplitMenu(45964)))), 1, 0) = IconSet.SplitMenu(45968) Then
                        ' Writes EditorDesigner, the fourth IADEtoplam term of the second loop's
                        ' Case 6.
                        ConfigService.SplitMenu(EditorDesigner.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45972))), IconSet.SplitMenu(45976)), IconSet.SplitMenu(45980))), CType(IconSet.SplitMenu(45984), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(45988))), IconSet.SplitMenu(45992)), IconSet.SplitMenu(45996)))), 1, 0) = IconSet.SplitMenu(46000) Then
                        ' Writes ConfigCollection, the fourth IADEtoplam term of the second loop's
                        ' Case 7.
                        ConfigService.SplitMenu(ConfigCollection.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46004))), IconSet.SplitMenu(46008)), IconSet.SplitMenu(46012))), CType(IconSet.SplitMenu(46016), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46020))), IconSet.SplitMenu(46024)), IconSet.SplitMenu(46028)))), 1, 0) = IconSet.SplitMenu(46032) Then
                        ' Writes GroupConverter, the fourth IADEtoplam term of the second loop's
                        ' Case 8.
                        ConfigService.SplitMenu(GroupConverter.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46036))), IconSet.SplitMenu(46040)), IconSet.SplitMenu(46044))), CType(IconSet.SplitMenu(46048), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46052))), IconSet.SplitMenu(46056)), IconSet.SplitMenu(46060)))), 1, 0) = IconSet.SplitMenu(46064) Then
                        ' Writes ClientDictionary, the fourth IADEtoplam term of the second loop's
                        ' Case 9.
                        ConfigService.SplitMenu(ClientDictionary.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46068))), IconSet.SplitMenu(46072)), IconSet.SplitMenu(46076))), CType(IconSet.SplitMenu(46080), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46084))), IconSet.SplitMenu(46088)), IconSet.SplitMenu(46092)))), 1, 0) = IconSet.SplitMenu(46096) Then
                        ' Writes PathEventArgs, the fourth IADEtoplam term of the second loop's
                        ' Case 10.
                        ConfigService.SplitMenu(PathEventArgs.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46100))), IconSet.SplitMenu(46104)), IconSet.SplitMenu(46108))), CType(IconSet.SplitMenu(46112), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46116))), IconSet.SplitMenu(46120)), IconSet.SplitMenu(46124)))), 1, 0) = IconSet.SplitMenu(46128) Then
                        ' Writes DirectoryOptions, the fourth IADEtoplam term of the second loop's
                        ' Case 11.
                        ConfigService.SplitMenu(DirectoryOptions.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46132))), IconSet.SplitMenu(46136)), IconSet.SplitMenu(46140))), CType(IconSet.SplitMenu(46144), Class1.FORMATLAMATIPI))))
                    End If
            End Select

            ' Ninth and last query block. Its members are the fifth IADEtoplam term in the second
            ' loop. A new query block would also need a matching term added there, or its value
            ' would never reach the totals.
            DTSIL = SymbolScope.SplitMenu()
            SORGU = ActivatorServicePartitionSettings.SplitMenu(IconSet.SplitMenu(46148))
            ' Opening fragment for the ninth block.
            SORGU(IconSet.SplitMenu(46152)) = NodeService.SplitMenu(115952)
            SORGU(IconSet.SplitMenu(46156)) = DriveEditor.SplitMenu(BAS)
            SORGU(IconSet.SplitMenu(46160)) = NodeService.SplitMenu(110804)
            SORGU(IconSet.SplitMenu(46164)) = DriveEditor.SplitMenu(SON)
            SORGU(IconSet.SplitMenu(46168)) = NodeService.SplitMenu(110837)
            ' The ninth query's result replaces DTSIL. It is the last value DTSIL takes in a pass.
            DTSIL = BuilderSettings.SplitMenu(DatabaseList.SplitMenu(SORGU))
            Select Case SG - IconSet.SplitMenu(46172)
                Case 0
                    ' Guard for IconSettings. If it fails, IconSettings keeps its earlier content
                    ' for the second loop's Case 0.
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46176))), IconSet.SplitMenu(46180)), IconSet.SplitMenu(46184)))), 1, 0) = IconSet.SplitMenu(46188) Then
                        ' Writes IconSettings, the fifth IADEtoplam term of the second loop's Case
                        ' 0.
                        ConfigService.SplitMenu(IconSettings.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46192))), IconSet.SplitMenu(46196)), IconSet.SplitMenu(46200))), CType(IconSet.SplitMenu(46204), Class1.FORMATLAMATIPI))))
                    End If
                Case 1
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46208))), IconSet.SplitMenu(46212)), IconSet.SplitMenu(46216)))), 1, 0) = IconSet.SplitMenu(46220) Then
                        ' Writes ContextList, the fifth IADEtoplam term of the second loop's Case
                        ' 1.
                        ConfigService.SplitMenu(ContextList.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46224))), IconSet.SplitMenu(46228)), IconSet.SplitMenu(46232))), CType(IconSet.SplitMenu(46236), Class1.FORMATLAMATIPI))))
                    End If
                Case 2
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46240))), IconSet.SplitMenu(46244)), IconSet.SplitMenu(46248)))), 1, 0) = IconSet.SplitMenu(46252) Then
                        ' Writes DialogType, the fifth IADEtoplam term of the second loop's Case
                        ' 2.
                        ConfigService.SplitMenu(DialogType.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46256))), IconSet.SplitMenu(46260)), IconSet.SplitMenu(46264))), CType(IconSet.SplitMenu(46268), Class1.FORMATLAMATIPI))))
                    End If
                Case 3
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46272))), IconSet.SplitMenu(46276)), IconSet.SplitMenu(46280)))), 1, 0) = IconSet.SplitMenu(46284) Then
                        ' Writes ResourceEditor, the fifth IADEtoplam term of the second loop's
                        ' Case 3.
                        ConfigService.SplitMenu(ResourceEditor.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46288))), IconSet.SplitMenu(46292)), IconSet.SplitMenu(46296))), CType(IconSet.SplitMenu(46300), Class1.FORMATLAMATIPI))))
                    End If
                Case 4
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46304))), IconSet.SplitMenu(46308)), IconSet.SplitMenu(46312)))), 1, 0) = IconSet.SplitMenu(46316) Then
                        ' Writes ComponentDesigner, the fifth IADEtoplam term of the second loop's
                        ' Case 4.
                        ConfigService.SplitMenu(ComponentDesigner.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46320))), IconSet.SplitMenu(46324)), IconSet.SplitMenu(46328))), CType(IconSet.SplitMenu(46332), Class1.FORMATLAMATIPI))))
                    End If
                Case 5
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46336))), IconSet.SplitMenu(46340)), IconSet.SplitMenu(46344)))), 1, 0) = IconSet.SplitMenu(46348) Then
                        ' Writes ReferenceProvider, the fifth IADEtoplam term of the second loop's
                        ' Case 5.
                        ConfigService.SplitMenu(ReferenceProvider.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46352))), IconSet.SplitMenu(46356)), IconSet.SplitMenu(46360))), CType(IconSet.SplitMenu(46364), Class1.FORMATLAMATIPI))))
                    End If
                Case 6
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46368))), IconSet.SplitMenu(46372)), IconSet.SplitMenu(46376)))), 1, 0) = IconSet.SplitMenu(46380) Then
                        ' Writes DomainList, the fifth IADEtoplam term of the second loop's Case
                        ' 6.
                        ConfigService.SplitMenu(DomainList.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46384))), IconSet.SplitMenu(46388)), IconSet.SplitMenu(46392))), CType(IconSet.SplitMenu(46396), Class1.FORMATLAMATIPI))))
                    End If
                Case 7
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46400))), IconSet.SplitMenu(46404)), IconSet.SplitMenu(46408)))), 1, 0) = IconSet.SplitMenu(46412) Then
                        ' Writes SelectionEventArgs, the fifth IADEtoplam term of the second
                        ' loop's Case 7.
                        ConfigService.SplitMenu(SelectionEventArgs.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46416))), IconSet.SplitMenu(46420)), IconSet.SplitMenu(46424))), CType(IconSet.SplitMenu(46428), Class1.FORMATLAMATIPI))))
                    End If
                Case 8
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46432))), IconSet.SplitMenu(46436)), IconSet.SplitMenu(46440)))), 1, 0) = IconSet.SplitMenu(46444) Then
                        ' Writes AssistantEditor, the fifth IADEtoplam term of the second loop's
                        ' Case 8.
                        ConfigService.SplitMenu(AssistantEditor.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46448))), IconSet.SplitMenu(46452)), IconSet.SplitMenu(46456))), CType(IconSet.SplitMenu(46460), Class1.FORMATLAMATIPI))))
                    End If
                Case 9
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46464))), IconSet.SplitMenu(46468)), IconSet.SplitMenu(46472)))), 1, 0) = IconSet.SplitMenu(46476) Then
                        ' Writes RegistryProvider, the fifth IADEtoplam term of the second loop's
                        ' Case 9.
                        ConfigService.SplitMenu(RegistryProvider.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46480))), IconSet.SplitMenu(46484)), IconSet.SplitMenu(46488))), CType(IconSet.SplitMenu(46492), Class1.FORMATLAMATIPI))))
                    End If
                Case 10
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46496))), IconSet.SplitMenu(46500)), IconSet.SplitMenu(46504)))), 1, 0) = IconSet.SplitMenu(46508) Then
                        ' Writes RegistryConverter, the fifth IADEtoplam term of the second loop's
                        ' Case 10.
                        ConfigService.SplitMenu(RegistryConverter.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46512))), IconSet.SplitMenu(46516)), IconSet.SplitMenu(46520))), CType(IconSet.SplitMenu(46524), Class1.FORMATLAMATIPI))))
                    End If
                Case 11
                    If If(NodeProvider.SplitMenu(NodeInfo.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46528))), IconSet.SplitMenu(46532)), IconSet.SplitMenu(46536)))), 1, 0) = IconSet.SplitMenu(46540) Then
                        ' Writes XmlFileScope, the fifth IADEtoplam term of the second loop's Case
                        ' 11. This is the last write of the query phase.
                        ConfigService.SplitMenu(XmlFileScope.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Selection.SplitMenu(ClientScope.SplitMenu(PartitionInvoker.SplitMenu(FileStream.SplitMenu(DirectoryContext.SplitMenu(OptionsManager.SplitMenu(DTSIL), IconSet.SplitMenu(46544))), IconSet.SplitMenu(46548)), IconSet.SplitMenu(46552))), CType(IconSet.SplitMenu(46556), Class1.FORMATLAMATIPI))))
                    End If
            End Select
        Next

        ' Both totals are handed to CommandSettingsPartitionSettings.SplitMenu once, before the
        ' summing loop begins. Neither total is read anywhere before this.
        CommandSettingsPartitionSettings.SplitMenu(ODRtoplam)
        CommandSettingsPartitionSettings.SplitMenu(IADEtoplam)

        ' Second loop: one pass per Cont, with bounds and step taken from IconSet. It runs only
        ' after every query pass has finished, so it reads the members as the last SG pass that
        ' reached each case left them.
        For Cont As Integer = IconSet.SplitMenu(46568) To IconSet.SplitMenu(46628) Step IconSet.SplitMenu(46624)
            ' RAPOR refers to the form only inside each pass: it is set here and replaced at the
            ' bottom of the pass. Any read of RAPOR in a case must therefore stay between these
            ' two assignments.
            RAPOR = My.Forms.RAPOR_KARZARAR_ANALIZ

            ' Cont minus its offset picks a case from 0 to 11. There is no Case Else, so any other
            ' value writes no output member.
            Select Case Cont - IconSet.SplitMenu(46572)
                Case 0
                    ' ODRtoplam for Case 0 comes from VectorLayout, VectorList, VectorEventArgs
                    ' and AddinStack. Each is read through MenuItemOptions.SplitMenu and
                    ' TreeNodeCollection.SplitMenu before the terms are added. These four are the
                    ' Case 0 outputs of the first, fifth, sixth and seventh query blocks.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(VectorLayout.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(VectorList.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(VectorEventArgs.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(AddinStack.SplitMenu(RAPOR))))
                    ' IADEtoplam for Case 0 adds StubResolver, PluginType, EmulatorFactory,
                    ' PluginDesigner and IconSettings, the Case 0 outputs of the second, third,
                    ' fourth, eighth and ninth blocks. For example, readings of 100, 50, 20 and 30
                    ' for the first group and 10, 20, 5, 5 and 10 for the second give sums of 200
                    ' and 50.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(StubResolver.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PluginType.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(EmulatorFactory.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PluginDesigner.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(IconSettings.SplitMenu(RAPOR))))
                    ' RegistryStream receives Server.SplitMenu of
                    ' ProcessInvoker.SplitMenu(ODRtoplam) minus
                    ' ProcessInvoker.SplitMenu(IADEtoplam), formatted with a Class1.FORMATLAMATIPI
                    ' kind. With the example sums, the subtraction works on 200 and 50. The third
                    ' loop's Case 0 reads RegistryStream back.
                    ConfigService.SplitMenu(RegistryStream.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46576), Class1.FORMATLAMATIPI))))

                Case 1
                    ' Case 1 sums ReferenceContext, FunctionAttribute, WindowAttribute and
                    ' MenuToken, one member from each of the first, fifth, sixth and seventh
                    ' blocks.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ReferenceContext.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(FunctionAttribute.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(WindowAttribute.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(MenuToken.SplitMenu(RAPOR))))
                    ' Case 1 sums BitmapInfo, WindowInfo, PathToken, ActionHelper and ContextList,
                    ' one member from each of the second, third, fourth, eighth and ninth blocks.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(BitmapInfo.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(WindowInfo.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PathToken.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ActionHelper.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ContextList.SplitMenu(RAPOR))))
                    ' Both totals are reassigned just before this, so the difference written to
                    ' StreamResolver uses only Case 1 members. The third loop's Case 1 charts
                    ' StreamResolver.
                    ConfigService.SplitMenu(StreamResolver.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46580), Class1.FORMATLAMATIPI))))

                Case 2
                    ' Case 2 sums DockingPaneCollection, SymbolTree, DomainHelper and
                    ' MethodAttribute into ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DockingPaneCollection.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(SymbolTree.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DomainHelper.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(MethodAttribute.SplitMenu(RAPOR))))
                    ' Case 2 sums ProjectAttribute, MenuItemDictionary, ControlSite,
                    ' AssemblyEditor and DialogType into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ProjectAttribute.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(MenuItemDictionary.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ControlSite.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(AssemblyEditor.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DialogType.SplitMenu(RAPOR))))
                    ' Writes the Case 2 difference to SolutionToken, which the third loop's Case 2
                    ' reads.
                    ConfigService.SplitMenu(SolutionToken.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46584), Class1.FORMATLAMATIPI))))

                Case 3
                    ' Case 3 sums NodeOptions, AssistantSerializer, NetworkConverter and
                    ' StreamToken into ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(NodeOptions.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(AssistantSerializer.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(NetworkConverter.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(StreamToken.SplitMenu(RAPOR))))
                    ' Case 3 sums PageEventArgs, StreamQueue, EmulatorInvoker, StoreEventArgs and
                    ' ResourceEditor into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PageEventArgs.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(StreamQueue.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(EmulatorInvoker.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(StoreEventArgs.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ResourceEditor.SplitMenu(RAPOR))))
                    ' Writes the Case 3 difference to FormAttribute, which the third loop's Case 3
                    ' reads.
                    ConfigService.SplitMenu(FormAttribute.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46588), Class1.FORMATLAMATIPI))))

                Case 4
                    ' Case 4 sums ConnectionStream, OptionsType, DirectoryDesigner and
                    ' ComponentSerializer into ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ConnectionStream.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(OptionsType.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DirectoryDesigner.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ComponentSerializer.SplitMenu(RAPOR))))
                    ' Case 4 sums TextFileList, DeviceProvider, ActivitySettings, ContextTree and
                    ' ComponentDesigner into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(TextFileList.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DeviceProvider.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ActivitySettings.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ContextTree.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ComponentDesigner.SplitMenu(RAPOR))))
                    ' Writes the Case 4 difference to DiskInfo, which the third loop's Case 4
                    ' reads.
                    ConfigService.SplitMenu(DiskInfo.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46592), Class1.FORMATLAMATIPI))))

                Case 5
                    ' Case 5 sums VectorSettings, NodeInvoker, SymbolEditor and ActivityDictionary
                    ' into ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(VectorSettings.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(NodeInvoker.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(SymbolEditor.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ActivityDictionary.SplitMenu(RAPOR))))
                    ' Case 5 sums ImageManager, PackageSet, NetworkDictionary, IconAttribute and
                    ' ReferenceProvider into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ImageManager.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PackageSet.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(NetworkDictionary.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(IconAttribute.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ReferenceProvider.SplitMenu(RAPOR))))
                    ' Writes the Case 5 difference to DockingPaneDictionary, which the third
                    ' loop's Case 5 reads.
                    ConfigService.SplitMenu(DockingPaneDictionary.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46596), Class1.FORMATLAMATIPI))))

                Case 6
                    ' Case 6 sums ControlStack, ViewResolver, DriveInfo and ViewSite into
                    ' ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ControlStack.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ViewResolver.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DriveInfo.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ViewSite.SplitMenu(RAPOR))))
                    ' Case 6 sums ConfigManager, PathContext, BookmarkInvoker, EditorDesigner and
                    ' DomainList into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ConfigManager.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PathContext.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(BookmarkInvoker.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(EditorDesigner.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DomainList.SplitMenu(RAPOR))))
                    ' Writes the Case 6 difference to ActivityType, which the third loop's Case 6
                    ' reads.
                    ConfigService.SplitMenu(ActivityType.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46600), Class1.FORMATLAMATIPI))))

                Case 7
                    ' Case 7 sums ServerSerializer, NetworkResolver, SymbolDesigner and
                    ' DeploymentSerializer into ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ServerSerializer.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(NetworkResolver.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(SymbolDesigner.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DeploymentSerializer.SplitMenu(RAPOR))))
                    ' Case 7 sums ComponentTree, PartitionToken, PaneManager, ConfigCollection and
                    ' SelectionEventArgs into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ComponentTree.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PartitionToken.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PaneManager.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ConfigCollection.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(SelectionEventArgs.SplitMenu(RAPOR))))
                    ' Writes the Case 7 difference to BuilderProvider, which the third loop's Case
                    ' 7 reads.
                    ConfigService.SplitMenu(BuilderProvider.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46604), Class1.FORMATLAMATIPI))))

                Case 8
                    ' Case 8 sums ProcessResolver, ContextHelper, DialogService and ClientLoader
                    ' into ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ProcessResolver.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ContextHelper.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DialogService.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ClientLoader.SplitMenu(RAPOR))))
                    ' Case 8 sums MenuItemAttribute, PathConverter, DomainScope, GroupConverter
                    ' and AssistantEditor into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(MenuItemAttribute.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PathConverter.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DomainScope.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(GroupConverter.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(AssistantEditor.SplitMenu(RAPOR))))
                    ' Writes the Case 8 difference to ProjectList, which the third loop's Case 8
                    ' reads.
                    ConfigService.SplitMenu(ProjectList.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46608), Class1.FORMATLAMATIPI))))

                Case 9
                    ' Case 9 sums ConfigStream, PageSite, ServerInvoker and AssemblyType into
                    ' ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ConfigStream.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PageSite.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ServerInvoker.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(AssemblyType.SplitMenu(RAPOR))))
                    ' Case 9 sums ComponentEventArgs, PageQueue, BookmarkContext, ClientDictionary
                    ' and RegistryProvider into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ComponentEventArgs.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PageQueue.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(BookmarkContext.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ClientDictionary.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(RegistryProvider.SplitMenu(RAPOR))))
                    ' Writes the Case 9 difference to ConnectionProvider, which the third loop's
                    ' Case 9 reads.
                    ConfigService.SplitMenu(ConnectionProvider.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46612), Class1.FORMATLAMATIPI))))

                Case 10
                    ' Case 10 sums ImageCollection, AspectEventArgs, MethodSerializer and
                    ' LineStream into ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ImageCollection.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(AspectEventArgs.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(MethodSerializer.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(LineStream.SplitMenu(RAPOR))))
                    ' Case 10 sums RegistryAttribute, StubToken, PartitionLayout, PathEventArgs
                    ' and RegistryConverter into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(RegistryAttribute.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(StubToken.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PartitionLayout.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PathEventArgs.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(RegistryConverter.SplitMenu(RAPOR))))
                    ' Writes the Case 10 difference to ProcessAttribute, which the third loop's
                    ' Case 10 reads.
                    ConfigService.SplitMenu(ProcessAttribute.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46616), Class1.FORMATLAMATIPI))))

                Case 11
                    ' Case 11 sums DiskDesigner, XmlFileList, ActionList and NetworkService into
                    ' ODRtoplam.
                    PathSet.SplitMenu(ODRtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DiskDesigner.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(XmlFileList.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ActionList.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(NetworkService.SplitMenu(RAPOR))))
                    ' Case 11 sums File, PaneStack, ServerStream, DirectoryOptions and
                    ' XmlFileScope into IADEtoplam.
                    PathSet.SplitMenu(IADEtoplam, TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(File.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(PaneStack.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(ServerStream.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(DirectoryOptions.SplitMenu(RAPOR))) + TreeNodeCollection.SplitMenu(MenuItemOptions.SplitMenu(XmlFileScope.SplitMenu(RAPOR))))
                    ' Writes the Case 11 difference to AssistantConverter, which the third loop's
                    ' last case reads.
                    ConfigService.SplitMenu(AssistantConverter.SplitMenu(RAPOR), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, Server.SplitMenu(ProcessInvoker.SplitMenu(ODRtoplam) - ProcessInvoker.SplitMenu(IADEtoplam)), CType(IconSet.SplitMenu(46620), Class1.FORMATLAMATIPI))))

            End Select
            ' RAPOR is replaced at the end of every pass and set back to the form at the start of
            ' the next, so it holds this value once the loop ends.
            RAPOR = TextFileSitePartitionSettings.nextVersion
        Next

        ' MALIYET_DONEMI starts from an IconSet constant. The third loop compares it with a
        ' separate constant to decide when to overwrite it outright.
        MALIYET_DONEMI = IconSet.SplitMenu(46632)

        ' The chart is fetched from the form only here, after every output member has been
        ' written. The chart steps below read those output members, not ODRtoplam or IADEtoplam.
        GRAFIK = IconInfo.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)
        ' ProjectEventArgs.SplitMenu runs once, before any point is appended, on a series of
        ' GRAFIK reached through ProjectManager, LineSite and PaneToken.
        ProjectEventArgs.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46636))))

        ' En_Y starts from IconSet.ebg rather than SplitMenu. The first pass's MALIYET_DONEMI test
        ' sees this starting value, because each test runs before its pass reads a new En_Y.
        Dim En_Y As Double = IconSet.ebg(46640)
        ' Third loop: one pass per Irow, with bounds and step taken from IconSet. Each case reads
        ' one of the twelve output members and turns it into a chart point with a text label.
        For Irow As Integer = IconSet.SplitMenu(46648) To IconSet.SplitMenu(46952) Step IconSet.SplitMenu(46948)
            ' In a single-line If, Else If is an Else holding a nested If. When MALIYET_DONEMI
            ' equals the first constant it is overwritten unconditionally; otherwise only a larger
            ' En_Y replaces it, so that branch never lowers it. Example: holding 150 with En_Y at
            ' 90 leaves 150, while En_Y at 210 gives 210. CInt throws OverflowException if the
            ' value is outside the Integer range. The En_Y a pass reads is compared only at the
            ' top of the next pass.
            If MALIYET_DONEMI = IconSet.SplitMenu(46652) Then MALIYET_DONEMI = CInt(PageLayout.SplitMenu(En_Y)) Else If MALIYET_DONEMI < En_Y Then MALIYET_DONEMI = CInt(PageLayout.SplitMenu(En_Y))

            ' Irow minus its offset picks a case from 0 to 11. There is no Case Else, so any other
            ' value adds no point and leaves En_Y unchanged.
            Select Case Irow - IconSet.SplitMenu(46656)
                Case 0
                    ' En_Y is read from RegistryStream, the member the second loop's Case 0 wrote,
                    ' through MenuItemOptions.SplitMenu and PluginStream.SplitMenu.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(RegistryStream.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    ' DEGERLER is allocated again for each point, so values from earlier rows
                    ' never carry over into this one.
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46664))
                    ' Only one slot of DEGERLER is assigned, and it holds En_Y. Its index must
                    ' fall inside the size used in the allocation.
                    DEGERLER(IconSet.SplitMenu(46668)) = En_Y
                    ' AspectType.SplitMenu receives a series of GRAFIK, the label fragment
                    ' NodeService.SplitMenu(110892), and DEGERLER. Each case passes its own
                    ' fragment.
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46660))), NodeService.SplitMenu(110892), DEGERLER)
                    ' DomainSite.SplitMenu sets text on the point at index Irow minus its own
                    ' offset, chosen by that index rather than by the append just above. The text
                    ' is En_Y after CommandInfo.SplitMenu, formatted with nextVersion and a
                    ' Class1.FORMATLAMATIPI kind.
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46672))), Irow - IconSet.SplitMenu(46676)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46680), Class1.FORMATLAMATIPI))))
                Case 1
                    ' Case 1 charts StreamResolver, the difference the second loop's Case 1 wrote.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(StreamResolver.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46688))
                    DEGERLER(IconSet.SplitMenu(46692)) = En_Y
                    ' Appends the Case 1 point with its own label fragment,
                    ' NodeService.SplitMenu(110901).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46684))), NodeService.SplitMenu(110901), DEGERLER)
                    ' Labels the point at index Irow minus its offset with the formatted Case 1
                    ' value.
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46696))), Irow - IconSet.SplitMenu(46700)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46704), Class1.FORMATLAMATIPI))))
                Case 2
                    ' Case 2 charts SolutionToken.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(SolutionToken.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46712))
                    DEGERLER(IconSet.SplitMenu(46716)) = En_Y
                    ' Appends the Case 2 point with label fragment NodeService.SplitMenu(110912).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46708))), NodeService.SplitMenu(110912), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46720))), Irow - IconSet.SplitMenu(46724)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46728), Class1.FORMATLAMATIPI))))
                Case 3
                    ' Case 3 charts FormAttribute.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(FormAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46736))
                    DEGERLER(IconSet.SplitMenu(46740)) = En_Y
                    ' Appends the Case 3 point with label fragment NodeService.SplitMenu(110921).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46732))), NodeService.SplitMenu(110921), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46744))), Irow - IconSet.SplitMenu(46748)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46752), Class1.FORMATLAMATIPI))))
                Case 4
                    ' Case 4 charts DiskInfo.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(DiskInfo.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46760))
                    DEGERLER(IconSet.SplitMenu(46764)) = En_Y
                    ' Appends the Case 4 point with label fragment NodeService.SplitMenu(110932).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46756))), NodeService.SplitMenu(110932), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46768))), Irow - IconSet.SplitMenu(46772)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46776), Class1.FORMATLAMATIPI))))
                Case 5
                    ' Case 5 charts DockingPaneDictionary.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(DockingPaneDictionary.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46784))
                    DEGERLER(IconSet.SplitMenu(46788)) = En_Y
                    ' Appends the Case 5 point with label fragment NodeService.SplitMenu(110943).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46780))), NodeService.SplitMenu(110943), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46792))), Irow - IconSet.SplitMenu(46796)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46800), Class1.FORMATLAMATIPI))))
                Case 6
                    ' Case 6 charts ActivityType.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(ActivityType.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46808))
                    DEGERLER(IconSet.SplitMenu(46812)) = En_Y
                    ' Appends the Case 6 point with label fragment NodeService.SplitMenu(110958).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46804))), NodeService.SplitMenu(110958), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46816))), Irow - IconSet.SplitMenu(46820)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46824), Class1.FORMATLAMATIPI))))
                Case 7
                    ' Case 7 charts BuilderProvider.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(BuilderProvider.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46832))
                    DEGERLER(IconSet.SplitMenu(46836)) = En_Y
                    ' Appends the Case 7 point with label fragment NodeService.SplitMenu(110971).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46828))), NodeService.SplitMenu(110971), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46840))), Irow - IconSet.SplitMenu(46844)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46848), Class1.FORMATLAMATIPI))))
                Case 8
                    ' Case 8 charts ProjectList.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(ProjectList.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46856))
                    DEGERLER(IconSet.SplitMenu(46860)) = En_Y
                    ' Appends the Case 8 point with label fragment NodeService.SplitMenu(110986).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46852))), NodeService.SplitMenu(110986), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46864))), Irow - IconSet.SplitMenu(46868)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46872), Class1.FORMATLAMATIPI))))
                Case 9
                    ' Case 9 charts ConnectionProvider.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(ConnectionProvider.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46880))
                    DEGERLER(IconSet.SplitMenu(46884)) = En_Y
                    ' Appends the Case 9 point with label fragment NodeService.SplitMenu(110997).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46876))), NodeService.SplitMenu(110997), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46888))), Irow - IconSet.SplitMenu(46892)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46896), Class1.FORMATLAMATIPI))))
                Case 10
                    ' Case 10 charts ProcessAttribute.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(ProcessAttribute.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46904))
                    DEGERLER(IconSet.SplitMenu(46908)) = En_Y
                    ' Appends the Case 10 point with label fragment NodeService.SplitMenu(111006).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46900))), NodeService.SplitMenu(111006), DEGERLER)
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46912))), Irow - IconSet.SplitMenu(46916)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46920), Class1.FORMATLAMATIPI))))
                Case 11
                    ' Case 11 charts AssistantConverter. The En_Y read here is the last value this
                    ' loop reads.
                    En_Y = PluginStream.SplitMenu(MenuItemOptions.SplitMenu(AssistantConverter.SplitMenu(My.Forms.RAPOR_KARZARAR_ANALIZ)))
                    DEGERLER = AssistantSitePartitionSettings.SplitMenu(IconSet.SplitMenu(46928))
                    DEGERLER(IconSet.SplitMenu(46932)) = En_Y
                    ' Appends the Case 11 point with label fragment NodeService.SplitMenu(111017).
                    AspectType.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46924))), NodeService.SplitMenu(111017), DEGERLER)
                    ' Labels the last point. Its index comes from Irow minus its own offset, just
                    ' as in every other case.
                    DomainSite.SplitMenu(ActivityAttribute.SplitMenu(PaneToken.SplitMenu(LineSite.SplitMenu(ProjectManager.SplitMenu(GRAFIK), IconSet.SplitMenu(46936))), Irow - IconSet.SplitMenu(46940)), Selection.SplitMenu(DirectoryStack.SplitMenu(nextVersion, CommandInfo.SplitMenu(En_Y), CType(IconSet.SplitMenu(46944), Class1.FORMATLAMATIPI))))
            End Select
        Next

        ' GRAFIK is replaced with AspectContextPartitionSettings.nextVersion once every row is
        ' plotted. A chart call added after this would go to that value, not to the form's chart.
        GRAFIK = AspectContextPartitionSettings.nextVersion
    End Sub
End Class
End Namespace
