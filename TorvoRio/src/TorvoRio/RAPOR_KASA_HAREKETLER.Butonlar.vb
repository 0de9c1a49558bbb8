' Event handlers for a form, which share one pattern: check form state and flags, build a DataSet
' from a string that includes a value taken from the object returned by
' ActionTypeProjectScope.SplitMenu(Me), then either show a message box or pass the DataSet's
' values on. ResolveMenu and ShowDialog start with the same three silent guards and a flag check
' on SelectionLoader.dof, then split on SelectionLoader.KayitVarMi. ShowDialog adds more DataSet
' checks and confirmations before the hand-off. DisposeOptions reads the shared axl DataSet and
' the axk helper. Several overloads share the name SplitMenu and differ only by event-argument
' type.
Namespace TorvoRio
Partial Public Class RAPOR_KASA_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private nextVersion As System.ComponentModel.IContainer
    ''' <summary>
    ''' Created together with the form, so the four DirectoryStack.SplitMenu calls in DisposeOptions
    ''' all pass this same instance, each with a different FORMATLAMATIPI value.
    ''' </summary>
    Private axk As New Class1
    ''' <summary>
    ''' Read only by DisposeOptions, which does nothing while this field is the same reference as
    ''' LineAttributePartitionSettings.nextVersion or while the value derived from it matches a
    ''' constant.
    ''' </summary>
    Private axl As DataSet

    ''' <summary>
    ''' Hands the DataSet's values to XmlFileConverterConditionTable.SplitMenu with
    ''' SelectionLoader.dou. Both branches build the DataSet the same way and show the same message
    ''' when a value read from it matches a constant. They differ in the fixed string used to build
    ''' the DataSet, and in whether a row value or an empty string is passed as the second argument.
    ''' </summary>
    Private Sub ResolveMenu(sender As Object, e As EventArgs)
        ' The first three guards return without any message. Each one looks at the object returned
        ' by ActionTypeProjectScope.SplitMenu(Me) and compares something derived from it with a
        ' constant, or, at the third, passes it to ConnectionInfo.SplitMenu, which returns a
        ' Boolean.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(207500) Then Exit Sub
        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(207504) Then Exit Sub
        ' ElleFen.IconSet.SplitMenu(207512) <> 0 turns the looked-up number into a Boolean: any
        ' nonzero value gives True, and zero gives False.
        If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207508))), Nothing, ElleFen.IconSet.SplitMenu(207512) <> 0) Then Exit Sub

        ' If(flag, 1, 0) turns the Boolean flag into an Integer before comparing it with the
        ' constant. A True flag becomes 1 and a False flag becomes 0, so this guard fires only for
        ' the flag state whose number equals the constant. Unlike the guards above, it tells the
        ' user with a message box.
        If If(ElleFen.MenuCollectionConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(207516) Then
            Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(359958), CType(ElleFen.IconSet.SplitMenu(207520), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If

        Dim olmayanbelgeliste As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' KayitVarMi receives a fixed string, the value taken from the object through DiskManager
        ' and SelectionSiteConditionTable, and a second fixed string. Its Boolean result picks
        ' which fixed string is used to build the DataSet below.
        If ElleFen.SelectionLoader.KayitVarMi(ElleFen.NodeService.SplitMenu(167474), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207524)))), ElleFen.NodeService.SplitMenu(61268)) Then
            ' A fixed string, the selected value and an empty string go through two nested
            ' LineManager.SplitMenu calls. Selection then turns that text into a String, and
            ' BuilderSettings turns it into the DataSet that replaces the empty one created above.
            olmayanbelgeliste = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(389589), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207528)))), "")))
            ' The value read from the DataSet through OptionsManager, DirectoryContext, FileStream
            ' and ClientType is compared with a constant. On a match the message box is shown and
            ' no hand-off happens.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(olmayanbelgeliste), ElleFen.IconSet.SplitMenu(207532)))) = ElleFen.IconSet.SplitMenu(207536) Then
                Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(207540), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                ' Both values come from the DataSet through PartitionInvoker with a constant, then
                ' PcitureQueue with a fixed string. The first is converted with Selection, the
                ' second with NetworkQueue. The constant is cast to
                ' Class_KayitGoster.MUDAHALE_TIPI to select the mode of the call.
                ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(olmayanbelgeliste), ElleFen.IconSet.SplitMenu(207544))), ElleFen.IconSet.SplitMenu(207548)), ElleFen.NodeService.SplitMenu(61021))), CType(ElleFen.IconSet.SplitMenu(207552), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(olmayanbelgeliste), ElleFen.IconSet.SplitMenu(207556))), ElleFen.IconSet.SplitMenu(207560)), ElleFen.NodeService.SplitMenu(57727))))
            End If
        Else
            ' Same construction as the other branch, but with a different fixed string.
            olmayanbelgeliste = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(389881), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207564)))), "")))
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(olmayanbelgeliste), ElleFen.IconSet.SplitMenu(207568)))) = ElleFen.IconSet.SplitMenu(207572) Then
                Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(207576), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Else
                ' In this branch the second argument is an empty string rather than a value read
                ' from the DataSet. Only the last argument is taken from the row.
                ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", CType(ElleFen.IconSet.SplitMenu(207580), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(olmayanbelgeliste), ElleFen.IconSet.SplitMenu(207584))), ElleFen.IconSet.SplitMenu(207588)), ElleFen.NodeService.SplitMenu(57727))))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies a fixed sequence of settings to objects obtained from the form. The first two
    ''' targets each receive their own result from separate FileManager(BitmapEditor.SplitMenu())
    ''' calls. Next, five objects each get a Line.SplitMenu call with their own constant, followed
    ''' by a ClientEventArgs.SplitMenu call with the shared ProjectTypePartitionSettings.nextVersion
    ''' value.
    ''' </summary>
    Private Sub SplitMemory(sender As Object, e As EventArgs)
        ElleFen.DialogEditor.SplitMenu(ElleFen.ImageConverterProjectScope.SplitMenu(Me), ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
        ElleFen.DialogEditor.SplitMenu(ElleFen.NodeTableProjectScope.SplitMenu(Me), ElleFen.FileManager.SplitMenu(ElleFen.BitmapEditor.SplitMenu()))
        ' The constant is turned into a Boolean by comparing it with zero: nonzero gives True.
        ElleFen.OptionsQueue.SplitMenu(ElleFen.AspectQueueProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(207592) <> 0)
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.DeploymentTokenProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.ContextQueueProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(207596))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ContextQueueProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.MemorySetProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(207600))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.MemorySetProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.BitmapSiteProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(207604))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.BitmapSiteProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.ConfigEditorProjectScope.SplitMenu(Me), ElleFen.IconSet.SplitMenu(207608))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ConfigEditorProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ElleFen.Line.SplitMenu(ElleFen.ProjectSiteConditionTable.SplitMenu(Me), ElleFen.IconSet.SplitMenu(207612))
        ElleFen.ClientEventArgs.SplitMenu(ElleFen.ProjectSiteConditionTable.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
        ' Receives the same shared value that was passed to the first TreeNodeDesigner call, here
        ' for a different object.
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.CommandTokenProjectScope.SplitMenu(Me), ElleFen.ProjectTypePartitionSettings.nextVersion)
    End Sub

    ''' <summary>
    ''' Passes axl, a list of strings and several SelectionLoader.dog settings to
    ''' SelectionLoader.doq.SplitMenu. The call is skipped when the flag check fails, when axl is
    ''' the guarded reference, or when axl's derived value matches a constant.
    ''' </summary>
    Private Sub DisposeOptions(sender As Object, e As EventArgs)
        If If(ElleFen.PluginOptionsConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(207616) Then
            Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(359279), CType(ElleFen.IconSet.SplitMenu(207620), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If
        ' Is compares references, not contents, so this exits only when axl is the very same
        ' object as the shared field.
        If axl Is ElleFen.LineAttributePartitionSettings.nextVersion Then Exit Sub
        If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(axl), ElleFen.IconSet.SplitMenu(207624)))) = ElleFen.IconSet.SplitMenu(207628) Then Exit Sub

        ' The order of the adds below decides the order of the strings in the list that
        ' doq.SplitMenu receives. The value from the object returned by
        ' ActionTypeProjectScope.SplitMenu(Me) comes first, then four values formatted by axk.
        Dim Aranacak_Kelimeler As List(Of String) = ElleFen.LineResolver.SplitMenu()
        ElleFen.StreamDictionary.SplitMenu(Aranacak_Kelimeler, ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)))))
        ' Each of these four lines reads a value from a different object through OptionsTable,
        ' formats it with axk under its own FORMATLAMATIPI constant, converts it with Selection,
        ' and adds it to the list.
        ElleFen.StreamDictionary.SplitMenu(Aranacak_Kelimeler, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(axk, ElleFen.OptionsTable.SplitMenu(ElleFen.DialogEditorProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(207632), Class1.FORMATLAMATIPI))))
        ElleFen.StreamDictionary.SplitMenu(Aranacak_Kelimeler, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(axk, ElleFen.OptionsTable.SplitMenu(ElleFen.ReferenceOptionsProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(207636), Class1.FORMATLAMATIPI))))
        ElleFen.StreamDictionary.SplitMenu(Aranacak_Kelimeler, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(axk, ElleFen.OptionsTable.SplitMenu(ElleFen.ImageTypeProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(207640), Class1.FORMATLAMATIPI))))
        ElleFen.StreamDictionary.SplitMenu(Aranacak_Kelimeler, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(axk, ElleFen.OptionsTable.SplitMenu(ElleFen.ActionSerializerProjectScope.SplitMenu(Me)), CType(ElleFen.IconSet.SplitMenu(207644), Class1.FORMATLAMATIPI))))

        ' CInt converts ISLEMLER_KOPYASAYISI to Integer. It rounds fractional values to the
        ' nearest even number and throws OverflowException when the value is out of Integer range.
        ' The three positional Nothing arguments, and the one after ISLEMLER_YAZDIRMA_TERCIH, are
        ' left unset.
        ElleFen.SelectionLoader.doq.SplitMenu(axl, ElleFen.NodeService.SplitMenu(167474), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(390173)), Aranacak_Kelimeler, ElleFen.NodeService.SplitMenu(390238), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, ElleFen.WindowSetPartitionSettings.nextVersion)
    End Sub

    ''' <summary>
    ''' Runs when the form is closing. It first calls MenuItemFactoryConditionTable with
    ''' SelectionLoader.dor, the form and the object from ActionTypeProjectScope, and then calls
    ''' ActivatorResolverConditionTable with dor and the form alone.
    ''' </summary>
    Private Sub SplitMenu(sender As Object, e As FormClosingEventArgs)
        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.ActionTypeProjectScope.SplitMenu(Me))
        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
    End Sub

    Private Sub SplitMenu(sender As Object, e As PaintEventArgs)
    End Sub

    Private Sub SplitMenu(sender As Object, e As DataGridViewCellEventArgs)
    End Sub

    Private Sub SplitMenu(sender As Object, e As MouseEventArgs)
        ' The value derived from the mouse arguments picks one of two fixed strings for
        ' ServerStackConditionTable.SplitMenu. Any other value matches neither case, and nothing
        ' is passed there.
        Select Case ElleFen.VectorStackConditionTable.SplitMenu(e)
            Case ElleFen.IconSet.SplitMenu(207648)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
            Case ElleFen.IconSet.SplitMenu(207652)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End Select

        ' Runs after the Select Case whatever the mouse value was, so this call happens for every
        ' mouse event this handler receives.
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207656)), ElleFen.IconSet.SplitMenu(207660) <> 0)
    End Sub

    ''' <summary>
    ''' Makes two chained calls. The first takes sender, the name string uyeAdi1 and a one-use
    ''' argument array whose slot at a constant index holds a constant. Its result becomes the first
    ''' argument of the second call, which takes uyeAdi2 and an array holding a Boolean. If sender
    ''' is not what the first call expects, the failure is not caught here.
    ''' </summary>
    Private Sub JoinToolbox(sender As Object, e As EventArgs)
        Dim uyeAdi1 As String = ElleFen.NodeService.SplitMenu(327129)
        Dim parametreler1 As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(207664))
        ' The array's size and the index written here both come from constants. The index must be
        ' less than the size, or assigning the element throws IndexOutOfRangeException.
        parametreler1(ElleFen.IconSet.SplitMenu(207668)) = ElleFen.IconSet.SplitMenu(207672)
        Dim sonuc As Object = ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, uyeAdi1, parametreler1, Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)
        Dim uyeAdi2 As String = ElleFen.NodeService.SplitMenu(327146)
        Dim parametreler2 As Object() = ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(207676))
        parametreler2(ElleFen.IconSet.SplitMenu(207680)) = ElleFen.IconSet.SplitMenu(207684) <> 0
        ElleFen.TextFileEventArgsConditionTable.SplitMenu(sonuc, Nothing, uyeAdi2, parametreler2, Nothing, Nothing, ElleFen.IconSet.SplitMenu(207688) <> 0, ElleFen.IconSet.SplitMenu(207692) <> 0)
    End Sub

    Private Sub SplitMenu(sender As Object, e As DataGridViewColumnEventArgs)
        ' Forwards SelectionLoader.doz and the object from ActionTypeProjectScope only while
        ' RAPOR_KASA_HAREKETLER_GUNCELLE_IZIN is True. Otherwise the column event is ignored.
        If RAPOR_KASA_HAREKETLER_GUNCELLE_IZIN = True Then ElleFen.NodeProviderProjectScope.SplitMenu(ElleFen.SelectionLoader.doz, ElleFen.ActionTypeProjectScope.SplitMenu(Me))
    End Sub

    Private Sub CleanClient(sender As Object, e As EventArgs)
        ' The shared ConditionScope.nextVersion is set before FORM_GRID_DIZAYN is opened, so code
        ' that reads that field during the ActivityTable call sees this value. My.Forms returns
        ' the form's default instance and creates it on first access.
        ElleFen.ConditionScope.nextVersion = CType(ElleFen.IconSet.SplitMenu(207696), ElleFen.ConditionScope.DiskTable)
        Dim dr5x As DialogResult = ElleFen.ActivityTable.SplitMenu(My.Forms.FORM_GRID_DIZAYN)
    End Sub

    ''' <summary>
    ''' Confirms with the user, then hands the selected row's values to
    ''' XmlFileConverterConditionTable.SplitMenu and calls AssemblySettings.SplitMenu on an object
    ''' from the form. The guards before the Try repeat those of ResolveMenu with their own
    ''' constants. Any exception inside the Try is shown in a critical message box, and the handler
    ''' then returns. An Exit Sub inside the Try leaves the handler normally, without reaching the
    ''' Catch.
    ''' </summary>
    Private Sub ShowDialog(sender As Object, e As EventArgs)
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(207700) Then Exit Sub
        If ElleFen.MenuTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(207704) Then Exit Sub
        If ElleFen.ConnectionInfo.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207708))), Nothing, ElleFen.IconSet.SplitMenu(207712) <> 0) Then Exit Sub
        If If(ElleFen.ContextStreamConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(207716) Then
            Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(360669), CType(ElleFen.IconSet.SplitMenu(207720), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If
        Try

            Dim ds1 As DataSet = ElleFen.SymbolScope.SplitMenu()
            ' The KayitVarMi result chooses between two checking sequences. Each one ends with the
            ' same hand-off followed by the AssemblySettings call.
            If ElleFen.SelectionLoader.KayitVarMi(ElleFen.NodeService.SplitMenu(167474), ElleFen.Selection.SplitMenu(ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207724)))), ElleFen.NodeService.SplitMenu(61268)) Then
                ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360033), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207728)))), "")))
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207732)))) = ElleFen.IconSet.SplitMenu(207736) Then
                    Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(207740), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Exit Sub
                End If

                Dim ds2 As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' The query text for ds2 joins a fixed string, a value read from ds1's first
                ' source through PartitionInvoker and PcitureQueue, and the closing fixed string
                ' NodeService.SplitMenu(2067).
                ds2 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360744), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207744))), ElleFen.IconSet.SplitMenu(207748)), ElleFen.NodeService.SplitMenu(61021))), ElleFen.NodeService.SplitMenu(2067))))
                ' The test is strictly greater than. When the value equals the constant, no
                ' question is asked and processing continues.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds2), ElleFen.IconSet.SplitMenu(207752)))) > ElleFen.IconSet.SplitMenu(207756) Then
                    Dim akt_kayit_sayim As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134312), CType(ElleFen.IconSet.SplitMenu(207760), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    ' Only a MsgBoxResult equal to the constant stops the handler. Any other
                    ' answer goes on to the ds3 check.
                    If akt_kayit_sayim = ElleFen.IconSet.SplitMenu(207764) Then Exit Sub
                End If
                Dim ds3 As DataSet = ElleFen.SymbolScope.SplitMenu()
                ds3 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360894), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207768))), ElleFen.IconSet.SplitMenu(207772)), ElleFen.NodeService.SplitMenu(61021))), ElleFen.NodeService.SplitMenu(2067))))
                ' Unlike the ds2 check, a match here always ends the handler after the message,
                ' and the user gets no choice.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds3), ElleFen.IconSet.SplitMenu(207776)))) > ElleFen.IconSet.SplitMenu(207780) Then
                    Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(361056), CType(ElleFen.IconSet.SplitMenu(207784), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Exit Sub
                End If

                ' A third fixed string is passed as the message box title. The answer that matches
                ' the constant cancels the hand-off, and any other answer goes ahead with it.
                Dim mesaj As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), CType(ElleFen.IconSet.SplitMenu(207788), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                If mesaj = ElleFen.IconSet.SplitMenu(207792) Then Exit Sub
                ' The arguments are built the same way as in ResolveMenu, from the ds1 values
                ' found above.
                ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, ElleFen.Selection.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207796))), ElleFen.IconSet.SplitMenu(207800)), ElleFen.NodeService.SplitMenu(61021))), CType(ElleFen.IconSet.SplitMenu(207804), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207808))), ElleFen.IconSet.SplitMenu(207812)), ElleFen.NodeService.SplitMenu(57727))))

                ' Runs only after a successful hand-off, because every earlier exit returns before
                ' reaching it.
                ElleFen.AssemblySettings.SplitMenu(ElleFen.ControlStreamProjectScope.SplitMenu(Me))

            Else

                ds1 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(360351), ElleFen.DiskManager.SplitMenu(ElleFen.SelectionSiteConditionTable.SplitMenu(ElleFen.TreeNodeOptionsConditionTable.SplitMenu(ElleFen.ActionTypeProjectScope.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(207816)))), "")))
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207820)))) = ElleFen.IconSet.SplitMenu(207824) Then
                    Dim secenekYOK As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325668), CType(ElleFen.IconSet.SplitMenu(207828), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Exit Sub
                End If

                ' A value from ds1 is passed to ReferenceHelper together with a fixed string and a
                ' Boolean made from a constant. If the chained Boolean result is True, the user
                ' sees a message that places that same value between two fixed strings, and the
                ' handler stops.
                If ElleFen.WindowToken.SplitMenu(ElleFen.EditorSettings.SplitMenu(ElleFen.ReferenceHelper.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207832))), ElleFen.IconSet.SplitMenu(207836)), ElleFen.NodeService.SplitMenu(326165)), ElleFen.NodeService.SplitMenu(251198), ElleFen.IconSet.SplitMenu(207840) <> 0))) Then
                    Dim Mesaj1 As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(326174), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207844))), ElleFen.IconSet.SplitMenu(207848)), ElleFen.NodeService.SplitMenu(326165))), ElleFen.NodeService.SplitMenu(326191)), CType(ElleFen.IconSet.SplitMenu(207852), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    Exit Sub
                End If

                Dim ds5 As DataSet = ElleFen.SymbolScope.SplitMenu()
                ' ds5 is built like ds2, but the field name given to PcitureQueue is
                ' NodeService.SplitMenu(86030).
                ds5 = ElleFen.BuilderSettings.SplitMenu(ElleFen.Selection.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.LineManager.SplitMenu(ElleFen.NodeService.SplitMenu(361198), ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207856))), ElleFen.IconSet.SplitMenu(207860)), ElleFen.NodeService.SplitMenu(86030))), ElleFen.NodeService.SplitMenu(2067))))
                ' On either path the user is asked exactly once: the question when the value is
                ' greater than the constant, the confirmation otherwise. Each has its own
                ' cancelling result.
                If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds5), ElleFen.IconSet.SplitMenu(207864)))) > ElleFen.IconSet.SplitMenu(207868) Then
                    Dim akt_kayit_sayim As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(134312), CType(ElleFen.IconSet.SplitMenu(207872), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                    If akt_kayit_sayim = ElleFen.IconSet.SplitMenu(207876) Then Exit Sub
                Else
                    Dim mesaj As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(325828), CType(ElleFen.IconSet.SplitMenu(207880), MsgBoxStyle), ElleFen.NodeService.SplitMenu(239105))
                    If mesaj = ElleFen.IconSet.SplitMenu(207884) Then Exit Sub
                End If

                ' As in ResolveMenu's second branch, the second argument is an empty string and
                ' only the last argument comes from ds1.
                ElleFen.XmlFileConverterConditionTable.SplitMenu(ElleFen.SelectionLoader.dou, "", CType(ElleFen.IconSet.SplitMenu(207888), Class_KayitGoster.MUDAHALE_TIPI), ElleFen.NetworkQueue.SplitMenu(ElleFen.PcitureQueue.SplitMenu(ElleFen.PartitionInvoker.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(ds1), ElleFen.IconSet.SplitMenu(207892))), ElleFen.IconSet.SplitMenu(207896)), ElleFen.NodeService.SplitMenu(57727))))

                ElleFen.AssemblySettings.SplitMenu(ElleFen.ControlStreamProjectScope.SplitMenu(Me))
            End If
        Catch ex As Exception
            ' Only the exception message is shown. The exception is not rethrown, so callers of
            ' the handler never see it.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
End Namespace
