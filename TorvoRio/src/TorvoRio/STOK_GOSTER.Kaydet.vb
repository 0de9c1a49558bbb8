' Save, record-navigation, barcode and input handlers for a stock-item form. The save handler
' checks one field per level of a nested If/Else chain. It can then run optional duplicate
' lookups, write the record, log the operation and refresh STOK_ANA. The Next and Previous
' handlers move a position on STOK_ANA, skip records while a per-key lookup count matches a value,
' and load the landing record into SinifStok. Three Boolean fields are shared between handlers and
' decide which optional save steps run, and SinifStok is the object that both save and navigation
' work on.
Namespace TorvoRio
Partial Public Class STOK_GOSTER
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Form-level Class1 instance created with the form; it is passed to RegistryQueue,
    ''' ReferenceManager and the barcode routines, so every handler in this form uses the same
    ''' instance.
    ''' </summary>
    Dim BAGLANTI As New Class1
    ''' <summary>
    ''' When True, the save handler runs a lookup on the PathOptions field's text before writing and
    ''' aborts on a count mismatch; it defaults to False.
    ''' </summary>
    Dim GrupBirimlerThread_Stok_Dongusu As Boolean
    ''' <summary>
    ''' When True, the save handler runs a second lookup, this one on the TreeNodeSite field's text,
    ''' with the same abort behaviour; it defaults to False.
    ''' </summary>
    Dim GrupBirimlerThread_Cari_Carpan_Ekle As Boolean
    ''' <summary>
    ''' Set on every Text_SatisFiyati edit by Grup_TextChanged; when True after a successful save,
    ''' TaraziDosyasinaYaz is called.
    ''' </summary>
    Dim GrupBirimlerThread_Stok_Genel_Grup_Tanimlar As Boolean
    ''' <summary>
    ''' Passed as the second argument of the DomainStack comparison in Grup_TextChanged; it is
    ''' Friend, so other code in the assembly can assign it before that handler runs.
    ''' </summary>
    Friend ReBarToolbarHander As String
    ''' <summary>
    ''' Stock object shared by save (passed to both write paths) and navigation (filled by
    ''' PackageContext after each move).
    ''' </summary>
    Dim SinifStok As New Cls_Stok

    ''' <summary>
    ''' Each level of the nested If/Else tests one field. The first test that matches shows its
    ''' message and calls ActivitySerializer on that field, and the handler then ends because
    ''' nothing follows in that branch. The order of the levels therefore fixes which problem the
    ''' user is told about first. Only when all four tests fall through does the save proceed.
    ''' </summary>
    Private Sub AramaultiRapor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Kaydet.Click
        Dim Prg_Baslik As String = ElleFen.NodeStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.TreeNodeSite.SplitMenu(Me)))
        Dim Firma_Tip As String = ElleFen.NodeStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.PathOptions.SplitMenu(Me)))
        ' First check: DomainStack compares the TreeNodeSite field's text, with no second
        ' argument, against a constant result.
        If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.TreeNodeSite.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(342392) <> 0) = ElleFen.IconSet.SplitMenu(342396) Then
            Dim Cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(507226), CType(ElleFen.IconSet.SplitMenu(342400), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
            Dim Fatura_Notu As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.TreeNodeSite.SplitMenu(Me))
        Else
            ' Second check, the same pattern on the QueueLoader field.
            If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.QueueLoader.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(342404) <> 0) = ElleFen.IconSet.SplitMenu(342408) Then
                Dim Cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(512916), CType(ElleFen.IconSet.SplitMenu(342412), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                Dim Fatura_Notu As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.QueueLoader.SplitMenu(Me))
            Else
                ' Uses Or rather than OrElse, so both the DomainStack and the PluginStream tests
                ' on the Toolbar field are always evaluated; either one matching stops the save.
                If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.Toolbar.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(342416) <> 0) = ElleFen.IconSet.SplitMenu(342420) Or ElleFen.PluginStream.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.Toolbar.SplitMenu(Me))) = ElleFen.IconSet.ebg(342424) Then
                    Dim Cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(507345), CType(ElleFen.IconSet.SplitMenu(342432), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                    Dim Fatura_Notu As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.Toolbar.SplitMenu(Me))
                Else
                    ' Fourth check, the same two-part Or test on the CommandSettings field.
                    If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandSettings.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(342436) <> 0) = ElleFen.IconSet.SplitMenu(342440) Or ElleFen.PluginStream.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandSettings.SplitMenu(Me))) = ElleFen.IconSet.ebg(342444) Then
                        Dim Cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(507398), CType(ElleFen.IconSet.SplitMenu(342452), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                        Dim Fatura_Notu As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.CommandSettings.SplitMenu(Me))
                    Else
                        ' ds gets an initial value here; each optional lookup below then replaces
                        ' it.
                        Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
                        ' Optional uniqueness check. The query text embeds the PathOptions field's
                        ' text with every apostrophe doubled, so a value such as O'Neil becomes
                        ' O''Neil and stays inside a SQL string literal.
                        If GrupBirimlerThread_Stok_Dongusu = True Then
                            ds = ElleFen.SymbolScope.SplitMenu()
                            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(512953), ElleFen.AssemblyInfo.SplitMenu(ElleFen.PathOptions.SplitMenu(Me)).Replace("'", "''"), ElleFen.NodeService.SplitMenu(2067)))
                            ' Reads a count from the returned data through OptionsManager,
                            ' DirectoryContext, FileStream and ClientType. If it differs from the
                            ' expected constant, a warning is shown, the field is handled by
                            ' ActivitySerializer and ImageOptions.ClearContext, and the handler
                            ' exits before anything is written.
                            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(342456)))) <> ElleFen.IconSet.SplitMenu(342460) Then
                                Dim Uyari As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(513078), CType(ElleFen.IconSet.SplitMenu(342464), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                                Dim Malzeme_Fisi As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.PathOptions.SplitMenu(Me))
                                ElleFen.ImageOptions.ClearContext(ElleFen.PathOptions.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        ' The same check as above, on the TreeNodeSite field's text; it runs only
                        ' after the first optional check has passed or was skipped.
                        If GrupBirimlerThread_Cari_Carpan_Ekle = True Then
                            ds = ElleFen.SymbolScope.SplitMenu()
                            ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(513135), ElleFen.AssemblyInfo.SplitMenu(ElleFen.TreeNodeSite.SplitMenu(Me)).Replace("'", "''"), ElleFen.NodeService.SplitMenu(2067)))
                            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(342468)))) <> ElleFen.IconSet.SplitMenu(342472) Then
                                Dim Uyari As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(507591), CType(ElleFen.IconSet.SplitMenu(342476), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                                Dim Malzeme_Fisi As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.TreeNodeSite.SplitMenu(Me))
                                ElleFen.ImageOptions.ClearContext(ElleFen.TreeNodeSite.SplitMenu(Me))
                                Exit Sub
                            End If
                        End If
                        ' ds1 is loaded with a query keyed on StubFactory.nextVersion. Its count
                        ' later chooses between ResourcePartitionSettings and
                        ' ConditionScopePartitionSettings in both write branches.
                        Dim ds1 As DataSet = ElleFen.SymbolScope.SplitMenu()
                        ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(312783), ElleFen.DeviceResolver.SplitMenu(ElleFen.StubFactory.nextVersion)) & "")
                        ' If(…, 1, 0) turns the Boolean from StreamInvoker into 0 or 1 before
                        ' comparing it with a constant. A match takes the path that writes through
                        ' SinifStok and returns Kayit_No; otherwise NodeQueueProjectScope handles
                        ' SinifStok.
                        If If(ElleFen.StreamInvoker.SplitMenu(ElleFen.ConfigSitePartitionSettings.SplitMenu(ElleFen.ConfigDesigner.SplitMenu(Me))), 1, 0) = ElleFen.IconSet.SplitMenu(342480) Then
                            Dim Kayit_No As String
                            ' If the write throws, a message is shown and the handler exits.
                            ' Logging, the final save call and the refresh of STOK_ANA are then
                            ' all skipped.
                            Try
                                Kayit_No = ElleFen.BuilderSettingsPartitionSettings.SplitMenu(SinifStok, ElleFen.StubFactory.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.QueueLoader.SplitMenu(Me)), ElleFen.ConfigSitePartitionSettings.SplitMenu(ElleFen.ConfigDesigner.SplitMenu(Me)))
                            Catch hata As Exception
                                Dim secim As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(513254), CType(ElleFen.IconSet.SplitMenu(342484), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                                Exit Sub
                            End Try
                            ' Both calls get the same arguments: the SymbolOptions and
                            ' ConnectionList field texts plus Kayit_No. Only the count in ds1
                            ' decides which one runs, so a count above the constant picks
                            ' ResourcePartitionSettings.
                            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(342488)))) > ElleFen.IconSet.SplitMenu(342492) Then
                                ElleFen.ResourcePartitionSettings.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.StubFactory.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.SymbolOptions.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionList.SplitMenu(Me)), Kayit_No)
                            Else
                                ElleFen.ConditionScopePartitionSettings.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.StubFactory.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.SymbolOptions.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionList.SplitMenu(Me)), Kayit_No)
                            End If
                        Else
                            ' In this branch no Kayit_No exists, so both follow-up calls receive
                            ' ProjectTypePartitionSettings.nextVersion in its place.
                            Dim Bos_Tablolar_Filtreli As Boolean = ElleFen.NodeQueueProjectScope.SplitMenu(SinifStok, ElleFen.StubFactory.nextVersion)
                            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(342496)))) > ElleFen.IconSet.SplitMenu(342500) Then
                                ElleFen.ResourcePartitionSettings.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.StubFactory.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.SymbolOptions.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionList.SplitMenu(Me)), ElleFen.ProjectTypePartitionSettings.nextVersion)
                            Else
                                ElleFen.ConditionScopePartitionSettings.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.StubFactory.nextVersion, ElleFen.AssemblyInfo.SplitMenu(ElleFen.SymbolOptions.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConnectionList.SplitMenu(Me)), ElleFen.ProjectTypePartitionSettings.nextVersion)
                            End If
                        End If
                        ' Stores the name returned by IslemAdiGetir for a constant cast to
                        ' ISLEM_BILGI_ID; this happens before the Try and outside its error
                        ' handling.
                        ElleFen.SelectionLoader.syncObjectDisposed = ElleFen.SelectionLoader.IslemAdiGetir(CType(ElleFen.IconSet.SplitMenu(342504), Class_KayitGoster.ISLEM_BILGI_ID))
                        ' Any exception in this block ends the handler silently, with no message.
                        ' The writes made above have already happened by then, while the success
                        ' message and the STOK_ANA refresh do not run.
                        Try
                            ' SonNumaraGetir's result goes into SelectionLoader.dpd first, and
                            ' IslemKaydet then receives dpd. This line must stay ahead of the
                            ' logging call.
                            ElleFen.SelectionLoader.dpd = ElleFen.SelectionLoader.SonNumaraGetir(ElleFen.StubFactory.nextVersion, ElleFen.NodeService.SplitMenu(16251), ElleFen.NodeService.SplitMenu(149480))
                            ElleFen.SelectionLoader.IslemKaydet(ElleFen.NodeService.SplitMenu(513351), ElleFen.NodeService.SplitMenu(306781), CType(ElleFen.IconSet.SplitMenu(342508), Class_KayitGoster.ISLEM_BILGI_ID), CType(ElleFen.IconSet.SplitMenu(342512), ElleFen.SelectionLoader.ViewSerializer), ElleFen.SelectionLoader.dpd, Nothing, ElleFen.ProjectTypePartitionSettings.nextVersion)
                            Dim Ana_Prg As String = ElleFen.ProjectTypePartitionSettings.nextVersion
                            Dim IMECE_BULUNAMADI As String = ElleFen.ClientLoaderConditionTable.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.PcitureManager.SplitMenu(Me)))
                            ' Ana_Prg's initial value never reaches the save call, because both
                            ' branches overwrite it with one of two fixed strings chosen by the
                            ' PcitureManager field.
                            If ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.PcitureManager.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(342516) <> 0) = ElleFen.IconSet.SplitMenu(342520) Then
                                Ana_Prg = ElleFen.NodeService.SplitMenu(507851)
                            Else
                                Ana_Prg = ElleFen.NodeService.SplitMenu(507858)
                            End If
                            ' Fatura_Notu starts from a constant, and each PluginQueue test that
                            ' passes overwrites it. If both pass, the ActivityInfo test's value
                            ' wins because it runs last.
                            Dim Fatura_Notu As Boolean = ElleFen.IconSet.SplitMenu(342524) <> 0
                            If ElleFen.PluginQueue.SplitMenu(ElleFen.ProjectType.SplitMenu(Me)) Then
                                Fatura_Notu = ElleFen.IconSet.SplitMenu(342528) <> 0
                            End If
                            If ElleFen.PluginQueue.SplitMenu(ElleFen.ActivityInfo.SplitMenu(Me)) Then
                                Fatura_Notu = ElleFen.IconSet.SplitMenu(342532) <> 0
                            End If
                            ' Form_x starts from a constant. It is then replaced by PcitureScope
                            ' applied either to a fixed string, when the ControlSettings field
                            ' matches the DomainStack test, or to that field's own text.
                            Dim Form_x As Integer = ElleFen.IconSet.SplitMenu(342536)
                            If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.ControlSettings.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(342540) <> 0) = ElleFen.IconSet.SplitMenu(342544) Then
                                Form_x = ElleFen.PcitureScope.SplitMenu(ElleFen.NodeService.SplitMenu(8740))
                            Else
                                Form_x = ElleFen.PcitureScope.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.ControlSettings.SplitMenu(Me)))
                            End If
                            ' These three blocks reset the FunctionStream, ConfigStack and
                            ' DeviceCollection fields through ClientEventArgs when their test
                            ' matches. They must run before the save call below, which reads the
                            ' same fields through ClientLayout.
                            If ElleFen.ActivatorContext.SplitMenu(ElleFen.FunctionStream.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(342548) Or ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.FunctionStream.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(312416), ElleFen.IconSet.SplitMenu(342552) <> 0) = ElleFen.IconSet.SplitMenu(342556) Then
                                ElleFen.ClientEventArgs.SplitMenu(ElleFen.FunctionStream.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
                            End If
                            If ElleFen.ActivatorContext.SplitMenu(ElleFen.ConfigStack.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(342560) Or ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.ConfigStack.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(312416), ElleFen.IconSet.SplitMenu(342564) <> 0) = ElleFen.IconSet.SplitMenu(342568) Then
                                ElleFen.ClientEventArgs.SplitMenu(ElleFen.ConfigStack.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
                            End If
                            If ElleFen.ActivatorContext.SplitMenu(ElleFen.DeviceCollection.SplitMenu(Me)) = ElleFen.IconSet.SplitMenu(342572) Or ElleFen.DomainStack.SplitMenu(ElleFen.ClientLayout.SplitMenu(ElleFen.DeviceCollection.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(312534), ElleFen.IconSet.SplitMenu(342576) <> 0) = ElleFen.IconSet.SplitMenu(342580) Then
                                ElleFen.ClientEventArgs.SplitMenu(ElleFen.DeviceCollection.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
                            End If
                            ' The main save call. It gathers the field values, with several routed
                            ' through RegistryQueue with BAGLANTI and a few built from constants
                            ' via FunctionInvoker. Form_x goes through FunctionInvoker and
                            ' Fatura_Notu through PartitionResolverPartitionSettings, and an empty
                            ' string is passed in a fixed position.
                            ElleFen.AddinTokenPartitionSettings.SplitMenu(ElleFen.SelectionLoader.don, ElleFen.StubFactory.nextVersion, ElleFen.NodeService.SplitMenu(16251), ElleFen.AssemblyInfo.SplitMenu(ElleFen.TreeNodeSite.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.PathOptions.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.QueueLoader.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.AssistantService.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.FunctionStream.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.DeviceCollection.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.TextFileSite.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.FunctionFactory.SplitMenu(Me)), ElleFen.FunctionInvoker.SplitMenu(Form_x), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ConditionAttribute.SplitMenu(Me))), ElleFen.AssemblyInfo.SplitMenu(ElleFen.VectorProvider.SplitMenu(Me)), Ana_Prg, ElleFen.ClientLayout.SplitMenu(ElleFen.PcitureManager.SplitMenu(Me)), ElleFen.PaneSettings.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.MethodConverter.SplitMenu(Me))), ElleFen.ClientLayout.SplitMenu(ElleFen.DirectoryList.SplitMenu(Me)), ElleFen.ClientLayout.SplitMenu(ElleFen.RegistryLayout.SplitMenu(Me)), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.AssemblyInfo.SplitMenu(ElleFen.Toolbar.SplitMenu(Me))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ImageInvoker.SplitMenu(Me))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(342584))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(342588))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(342592))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandSettings.SplitMenu(Me))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.AssemblyInfo.SplitMenu(ElleFen.SolutionTree.SplitMenu(Me))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(342596))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(342600))), ElleFen.RegistryQueue.SplitMenu(BAGLANTI, ElleFen.FunctionInvoker.SplitMenu(ElleFen.IconSet.SplitMenu(342604))), ElleFen.PartitionResolverPartitionSettings.SplitMenu(Fatura_Notu), "", ElleFen.ClientLayout.SplitMenu(ElleFen.ConfigStack.SplitMenu(Me)))
                        Catch hata As Exception
                            Exit Sub
                        End Try
                        ' Reached only when the whole Try block succeeded; whether it runs depends
                        ' on the last Text_SatisFiyati edit before saving.
                        If GrupBirimlerThread_Stok_Genel_Grup_Tanimlar = True Then
                            ElleFen.SelectionLoader.dow.TaraziDosyasinaYaz()
                        End If
                        ' Post-save steps in order: AspectSerializerPartitionSettings on the form,
                        ' the confirmation message, TahsilatMod, then AssemblySettings on STOK_ANA
                        ' so the list there reflects the save.
                        ElleFen.AspectSerializerPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(342608) <> 0)
                        Dim Cevap As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(220476), CType(ElleFen.IconSet.SplitMenu(342612), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        ElleFen.SelectionLoader.TahsilatMod()
                        ElleFen.AssemblySettings.SplitMenu(ElleFen.DirectoryScopeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Then branch is empty, so nothing happens when the boundary test holds; here the position
    ''' is compared with a size from STOK_ANA minus a constant. Otherwise the position is moved
    ''' forward by a constant and the key at the new position is stored in StubFactory.nextVersion.
    ''' </summary>
    Private Sub btnSonrakiKayit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Sonraki.Click
        If If(ElleFen.DialogTableConditionTable.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))) < ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))) - ElleFen.IconSet.SplitMenu(342616), 1, 0) = ElleFen.IconSet.SplitMenu(342620) Then
        Else
            ElleFen.PcitureFactory.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA), ElleFen.IconSet.SplitMenu(342624), ElleFen.DialogTableConditionTable.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))) + ElleFen.IconSet.SplitMenu(342628)), ElleFen.IconSet.SplitMenu(342632) <> 0)
            ElleFen.StubFactory.nextVersion = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA)), ElleFen.IconSet.SplitMenu(342636))))
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            Dim Adet As Integer
            ' The loop queries by the current key and steps forward again while the count equals
            ' the constant. It stops when the count differs, or when a step leaves the key
            ' unchanged. That second exit keeps the loop from spinning forever at the end, where
            ' the position can no longer advance.
            Do
                ds = ElleFen.SymbolScope.SplitMenu()
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(225336), ElleFen.DeviceResolver.SplitMenu(ElleFen.StubFactory.nextVersion), ElleFen.NodeService.SplitMenu(2067)))
                Adet = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(342640))))
                If Adet = ElleFen.IconSet.SplitMenu(342644) Then
                    Dim Onceki_Kod As Long = ElleFen.StubFactory.nextVersion
                    ElleFen.PcitureFactory.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA), ElleFen.IconSet.SplitMenu(342624), ElleFen.DialogTableConditionTable.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))) + ElleFen.IconSet.SplitMenu(342628)), ElleFen.IconSet.SplitMenu(342632) <> 0)
                    ElleFen.StubFactory.nextVersion = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA)), ElleFen.IconSet.SplitMenu(342636))))
                    ' Onceki_Kod holds the key from before the step; an unchanged key means the
                    ' move had no effect, so the loop exits on the current record.
                    If ElleFen.StubFactory.nextVersion = Onceki_Kod Then Exit Do
                End If
            Loop Until Adet <> ElleFen.IconSet.SplitMenu(342644)
            ' Loads the record the loop settled on into SinifStok through PackageContext, using
            ' two constant Boolean flags.
            ElleFen.PackageContext.SplitMenu(SinifStok, ElleFen.StubFactory.nextVersion, ElleFen.IconSet.SplitMenu(342648) <> 0, ElleFen.IconSet.SplitMenu(342652) <> 0)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Next handler: the empty Then branch covers a position below a constant, and
    ''' otherwise the position moves back by a constant.
    ''' </summary>
    Private Sub btnOncekiKayit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Onceki.Click
        If ElleFen.DialogTableConditionTable.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))) < ElleFen.IconSet.SplitMenu(342656) Then
        Else
            ElleFen.PcitureFactory.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA), ElleFen.IconSet.SplitMenu(342660), ElleFen.DialogTableConditionTable.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))) - ElleFen.IconSet.SplitMenu(342664)), ElleFen.IconSet.SplitMenu(342668) <> 0)
            ElleFen.StubFactory.nextVersion = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA)), ElleFen.IconSet.SplitMenu(342672))))
            Dim ds As DataSet = ElleFen.SymbolScope.SplitMenu()
            Dim Adet As Integer
            ' Same skip logic as the Next loop, stepping backward. It also exits when a step
            ' leaves the key unchanged, which covers the start of the list.
            Do
                ds = ElleFen.SymbolScope.SplitMenu()
                ds = ElleFen.BuilderSettings.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(308042), ElleFen.DeviceResolver.SplitMenu(ElleFen.StubFactory.nextVersion), ElleFen.NodeService.SplitMenu(2067)))
                Adet = ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds), ElleFen.IconSet.SplitMenu(342676))))
                If Adet = ElleFen.IconSet.SplitMenu(342680) Then
                    Dim Onceki_Kod As Long = ElleFen.StubFactory.nextVersion
                    ElleFen.PcitureFactory.SplitMenu(ElleFen.MemoryToken.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA), ElleFen.IconSet.SplitMenu(342660), ElleFen.DialogTableConditionTable.SplitMenu(ElleFen.BookmarkEventArgsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA))) - ElleFen.IconSet.SplitMenu(342664)), ElleFen.IconSet.SplitMenu(342668) <> 0)
                    ElleFen.StubFactory.nextVersion = ElleFen.NetworkQueue.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.NetworkTypeToolboxLayout.SplitMenu(My.Forms.STOK_ANA)), ElleFen.IconSet.SplitMenu(342672))))
                    If ElleFen.StubFactory.nextVersion = Onceki_Kod Then Exit Do
                End If
            Loop Until Adet <> ElleFen.IconSet.SplitMenu(342680)
            ' Loads the landing record into SinifStok through PackageContext, the same way the
            ' Next handler does.
            ElleFen.PackageContext.SplitMenu(SinifStok, ElleFen.StubFactory.nextVersion, ElleFen.IconSet.SplitMenu(342684) <> 0, ElleFen.IconSet.SplitMenu(342688) <> 0)
        End If
    End Sub

    Private Sub YeniKod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_KodUret.Click
        ' Writes the value from SymbolServicePartitionSettings into the TreeNodeSite field through
        ' TreeNodeDesigner.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.TreeNodeSite.SplitMenu(Me), ElleFen.SymbolServicePartitionSettings.SplitMenu(ElleFen.SelectionLoader.don))
    End Sub

    Private Sub Barkod_Duzenle(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_Barkodu.Leave
        ' Runs when the barcode box loses focus, and only when the DomainStack test on
        ' ToolboxTokenPartitionSettings(BAGLANTI) does not match.
        If ElleFen.DomainStack.SplitMenu(ElleFen.ToolboxTokenPartitionSettings.SplitMenu(BAGLANTI), ElleFen.NodeService.SplitMenu(461472), ElleFen.IconSet.SplitMenu(342692) <> 0) <> ElleFen.IconSet.SplitMenu(342696) Then
            Dim Kutu As DC_TEXT
            Dim Metin As String
            ' First range: when CommandSite of the PathOptions text is strictly between two
            ' constants, the text goes through ConfigSite with one constant. The Exit Sub means
            ' the second range is tested only if this one fails, so where the ranges overlap the
            ' first one wins.
            If ElleFen.CommandSite.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.PathOptions.SplitMenu(Me))) > ElleFen.IconSet.SplitMenu(342700) And ElleFen.CommandSite.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.PathOptions.SplitMenu(Me))) < ElleFen.IconSet.SplitMenu(342704) Then
                ' Kutu and Hedef both come from PathOptions.SplitMenu(Me). Kutu gets its own text
                ' back first, then Hedef gets the ConfigSite result, and the two calls run in that
                ' order.
                Dim Hedef As DC_TEXT = ElleFen.PathOptions.SplitMenu(Me)
                Kutu = ElleFen.PathOptions.SplitMenu(Me)
                Metin = ElleFen.AssemblyInfo.SplitMenu(Kutu)
                Dim Sonuc As String = ElleFen.ConfigSite.SplitMenu(Metin, ElleFen.IconSet.SplitMenu(342708))
                ElleFen.TreeNodeDesigner.SplitMenu(Kutu, Metin)
                ElleFen.TreeNodeDesigner.SplitMenu(Hedef, Sonuc)
                Exit Sub
            End If
            ' Second range, with the same steps but a different ConfigSite constant; there is no
            ' Exit Sub because nothing follows.
            If ElleFen.CommandSite.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.PathOptions.SplitMenu(Me))) > ElleFen.IconSet.SplitMenu(342712) And ElleFen.CommandSite.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.PathOptions.SplitMenu(Me))) < ElleFen.IconSet.SplitMenu(342716) Then
                Dim Hedef As DC_TEXT = ElleFen.PathOptions.SplitMenu(Me)
                Kutu = ElleFen.PathOptions.SplitMenu(Me)
                Metin = ElleFen.AssemblyInfo.SplitMenu(Kutu)
                Dim Sonuc As String = ElleFen.ConfigSite.SplitMenu(Metin, ElleFen.IconSet.SplitMenu(342720))
                ElleFen.TreeNodeDesigner.SplitMenu(Kutu, Metin)
                ElleFen.TreeNodeDesigner.SplitMenu(Hedef, Sonuc)
            End If
        End If
    End Sub

    Private Sub Konum_Ayarla(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBarkodUret.Click
        ' Repositions one control relative to another. X is the difference of the two
        ' ActionConverter values and Y is DriveHelper of the second control; for example,
        ' ActionConverter values of 300 and 120 give X = 180.
        ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.ActivatorInfoPartitionSettings.SplitMenu(Me), ElleFen.ConnectionContextPartitionSettings.SplitMenu(Me), New Point(ElleFen.ActionConverter.SplitMenu(ElleFen.ConnectionContextPartitionSettings.SplitMenu(Me)) - ElleFen.ActionConverter.SplitMenu(ElleFen.ActivatorInfoPartitionSettings.SplitMenu(Me)), ElleFen.DriveHelper.SplitMenu(ElleFen.ConnectionContextPartitionSettings.SplitMenu(Me))))
    End Sub

    Private Sub Ean8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The EAN-8 menu item passes BAGLANTI, the PathOptions field and the STOK_EAN8_ILK3_HANE
        ' setting to GroupSetPartitionSettings. It then calls ActivitySerializer on the
        ' QueueLoader field and ignores the result.
        ElleFen.GroupSetPartitionSettings.SplitMenu(BAGLANTI, ElleFen.PathOptions.SplitMenu(Me), ElleFen.SelectionLoader.dog.STOK_EAN8_ILK3_HANE)
        Dim Sonuc As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.QueueLoader.SplitMenu(Me))
    End Sub

    Private Sub Ean13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The EAN-13 variant passes both the STOK_EAN13_ILK3_HANE and STOK_EAN13_FIRMA_KODU
        ' settings, then makes the same follow-up call on the QueueLoader field.
        ElleFen.OptionsInfoPartitionSettings.SplitMenu(BAGLANTI, ElleFen.PathOptions.SplitMenu(Me), ElleFen.SelectionLoader.dog.STOK_EAN13_ILK3_HANE, ElleFen.SelectionLoader.dog.STOK_EAN13_FIRMA_KODU)
        Dim Sonuc As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.QueueLoader.SplitMenu(Me))
    End Sub

    Private Sub BarkodUret_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' The general barcode item needs only BAGLANTI and the PathOptions field, with no settings
        ' values, followed by the same QueueLoader call.
        ElleFen.PackageScopePartitionSettings.SplitMenu(BAGLANTI, ElleFen.PathOptions.SplitMenu(Me))
        Dim Sonuc As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.QueueLoader.SplitMenu(Me))
    End Sub

    Private Sub Grup_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text_SatisFiyati.TextChanged
        ' Recomputed on every text change, so the flag reflects only the last edit. When the
        ' DomainStack comparison against ReBarToolbarHander does not match, one constant is used;
        ' otherwise the other is.
        If ElleFen.DomainStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.CommandSettings.SplitMenu(Me)), ReBarToolbarHander, ElleFen.IconSet.SplitMenu(342724) <> 0) <> ElleFen.IconSet.SplitMenu(342728) Then
            GrupBirimlerThread_Stok_Genel_Grup_Tanimlar = ElleFen.IconSet.SplitMenu(342732) <> 0
        Else
            GrupBirimlerThread_Stok_Genel_Grup_Tanimlar = ElleFen.IconSet.SplitMenu(342736) <> 0
        End If
    End Sub

    Private Sub Sayi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_BirimCarpan.KeyPress
        ' Key filtering for Text_BirimCarpan is delegated to ReferenceManager, which gets the
        ' ControlSettings field along with sender and the KeyPressEventArgs, so any change to the
        ' keystroke happens there.
        ElleFen.ReferenceManager.SplitMenu(BAGLANTI, ElleFen.ControlSettings.SplitMenu(Me), sender, e)
    End Sub

    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Sayi2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_Kdv.KeyPress
        ' The same delegation for Text_Kdv, paired with the MethodConverter field.
        ElleFen.ReferenceManager.SplitMenu(BAGLANTI, ElleFen.MethodConverter.SplitMenu(Me), sender, e)
    End Sub

    Private Sub Panel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Secim_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' CheckedChanged fires both when RadioButton3 is checked and when it is unchecked, so the
        ' PluginQueue test decides whether ContextPartitionSettings runs on the
        ' BuilderHelperPartitionSettings control.
        If ElleFen.PluginQueue.SplitMenu(ElleFen.ActivityContextPartitionSettings.SplitMenu(Me)) Then
            ElleFen.ContextPartitionSettings.SplitMenu(ElleFen.BuilderHelperPartitionSettings.SplitMenu(Me))
        End If
    End Sub
End Class
End Namespace
