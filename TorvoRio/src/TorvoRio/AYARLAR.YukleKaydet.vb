' Event handlers of the AYARLAR form that hand nearly all their work to shared helpers under
' ElleFen, fetching constants through ElleFen.IconSet.SplitMenu and turning them into Boolean
' arguments with <> 0. DisableSolution works on six objects taken from the form, then on two more
' targets, and finally assigns HESAPLARFORMULOLUSTURULDUMU. ShowDialog, ExtractCommand and
' SaveSymbol test that flag first, so what they do depends on whether DisableSolution has already
' run. The three KeyPress handlers share the HATIRLATICI field, and AddPage and JoinToolbox both
' act on the object that ElleFen.XmlFileSet.SplitMenu returns for this form.
Imports System.Security.Cryptography

Namespace TorvoRio
Partial Public Class AYARLAR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed unchanged as the first argument to ReferenceManager.SplitMenu by all three KeyPress
    ''' handlers, so they share this one instance.
    ''' </summary>
    Dim HATIRLATICI As Class1
    ''' <summary>
    ''' Assigned only at the end of DisableSolution; before that it holds False, its default, and
    ''' the later handlers map it to 1 or 0 for their comparisons.
    ''' </summary>
    Dim HESAPLARFORMULOLUSTURULDUMU As Boolean

    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.EventArgs)
    End Sub

    Private Sub ClearContext(ByVal e As Object, ByVal m As System.EventArgs)
    End Sub

    Private Sub BuildActivator(ByVal e As Object, ByVal m As System.EventArgs)
        ' Both branches make the same MenuItemConverter call on the same target and differ only in
        ' which fetched constant becomes the Boolean, so the WindowToken result chooses between
        ' those two values.
        If ElleFen.WindowToken.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(e, Nothing, ElleFen.NodeService.SplitMenu(351490), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(363660)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)) Then
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.RegistryEditor.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363664) <> 0)
        Else
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.RegistryEditor.SplitMenu(Me), ElleFen.IconSet.SplitMenu(363668) <> 0)
        End If
    End Sub

    Private Sub DisableSolution(ByVal e As Object, ByVal m As System.EventArgs)
        ' Each of the six objects goes through TextFileService.SplitMenu and then
        ' ReferenceToken.SplitMenu before the loop hands them any items.
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.OutlineSite.SplitMenu(Me)))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.PackageSite.SplitMenu(Me)))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.DriveService.SplitMenu(Me)))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.DeviceSerializer.SplitMenu(Me)))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ProjectCollection.SplitMenu(Me)))
        ElleFen.ReferenceToken.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ServerScope.SplitMenu(Me)))
        Dim o, x As DataSet
        ' Every item is given to all six objects in the same fixed order, so each one receives the
        ' whole sequence; an empty sequence leaves them as the calls above left them.
        For Each item As Object In ElleFen.TemplateSitePartitionSettings.SplitMenu()
            ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.OutlineSite.SplitMenu(Me)), item)
            ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.PackageSite.SplitMenu(Me)), item)
            ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.DriveService.SplitMenu(Me)), item)
            ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.DeviceSerializer.SplitMenu(Me)), item)
            ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ProjectCollection.SplitMenu(Me)), item)
            ElleFen.MenuLayout.SplitMenu(ElleFen.TextFileService.SplitMenu(ElleFen.ServerScope.SplitMenu(Me)), item)
        Next
        o = ElleFen.SymbolScope.SplitMenu()
        o = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(348284))
        ' The data set is wrapped by OptionsManager and DirectoryContext, together with a fetched
        ' constant, before ConnectionSet attaches it to the MenuService target; the two calls that
        ' follow pass that target a string each.
        ElleFen.ConnectionSet.SplitMenu(ElleFen.MenuService.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(o), ElleFen.IconSet.SplitMenu(363672)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.MenuService.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4328))
        ElleFen.PackageStack.SplitMenu(ElleFen.MenuService.SplitMenu(Me), ElleFen.NodeService.SplitMenu(4257))
        x = ElleFen.SymbolScope.SplitMenu()
        x = ElleFen.BuilderSettings.SplitMenu(ElleFen.NodeService.SplitMenu(542253))
        ' Same three-step pattern as for o, applied to the DeploymentOptions target with its own
        ' data set and strings.
        ElleFen.ConnectionSet.SplitMenu(ElleFen.DeploymentOptions.SplitMenu(Me), ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(x), ElleFen.IconSet.SplitMenu(363676)))
        ElleFen.DomainSettings.SplitMenu(ElleFen.DeploymentOptions.SplitMenu(Me), ElleFen.NodeService.SplitMenu(52233))
        ElleFen.PackageStack.SplitMenu(ElleFen.DeploymentOptions.SplitMenu(Me), ElleFen.NodeService.SplitMenu(26465))
        ElleFen.OptionsInvokerPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dog)
        ' Set last, after every target above has been prepared, so the handlers that test this
        ' flag only see its new value once the whole setup has finished.
        HESAPLARFORMULOLUSTURULDUMU = ElleFen.IconSet.SplitMenu(363680) <> 0
    End Sub

    ''' <summary>
    ''' The KeyPress overloads of SplitMenu, ClearContext and BuildActivator all make the same call,
    ''' passing the sender twice along with the key arguments.
    ''' </summary>
    Private Sub SplitMenu(ByVal e As Object, ByVal m As System.Windows.Forms.KeyPressEventArgs)
        ElleFen.ReferenceManager.SplitMenu(HATIRLATICI, e, e, m)
    End Sub

    Private Sub ClearContext(ByVal e As Object, ByVal m As System.Windows.Forms.KeyPressEventArgs)
        ElleFen.ReferenceManager.SplitMenu(HATIRLATICI, e, e, m)
    End Sub

    Private Sub BuildActivator(ByVal e As Object, ByVal m As System.Windows.Forms.KeyPressEventArgs)
        ElleFen.ReferenceManager.SplitMenu(HATIRLATICI, e, e, m)
    End Sub

    Private Sub AddPage(ByVal e As Object, ByVal m As System.EventArgs)
        ' Both sides are masked to their low 32 bits and compared as unsigned numbers, so a
        ' negative result counts as very large; for example -1 becomes 4294967295 and passes the
        ' test against any smaller constant.
        If CUInt(CLng(ElleFen.DomainStack.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.XmlFileSet.SplitMenu(Me)), Nothing, ElleFen.IconSet.SplitMenu(363684) <> 0)) And &HFFFFFFFFL) > CUInt(CLng(ElleFen.IconSet.SplitMenu(363688)) And &HFFFFFFFFL) Then
            If If(ElleFen.SymbolInvoker.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.XmlFileSet.SplitMenu(Me))), 1, 0) = ElleFen.IconSet.SplitMenu(363692) Then
                ' A message is built from two fetched strings around the XmlFileSet object, and
                ' the numeric result of PartitionTable.SplitMenu decides whether DomainStream
                ' runs.
                If CInt(ElleFen.PartitionTable.SplitMenu(ElleFen.StubList.SplitMenu(ElleFen.NodeService.SplitMenu(542372), ElleFen.OptionsTable.SplitMenu(ElleFen.XmlFileSet.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(542443)), CType(ElleFen.IconSet.SplitMenu(363696), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)) = ElleFen.IconSet.SplitMenu(363700) Then
                    Try
                        ElleFen.DomainStream.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.XmlFileSet.SplitMenu(Me)))
                    Catch ex As Exception
                        ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(542554), CType(ElleFen.IconSet.SplitMenu(363704), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                        Exit Sub
                    End Try
                End If
            End If
        End If
        ' Reached when any of the three tests fails or when DomainStream returns without an
        ' exception.
        ElleFen.IconListPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dog)
        ElleFen.ToolboxDictionaryPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(363708) <> 0)
    End Sub

    Private Sub ResolveMenu(ByVal e As Object, ByVal m As System.EventArgs)
    End Sub

    Private Sub SplitMemory(ByVal e As Object, ByVal m As System.EventArgs)
    End Sub

    Private Sub DisposeOptions(ByVal e As Object, ByVal m As System.EventArgs)
        ' Makes the same call that ends AddPage, differing only in the constant that becomes the
        ' Boolean.
        ElleFen.ToolboxDictionaryPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(363712) <> 0)
    End Sub

    Private Sub JoinToolbox(ByVal e As Object, ByVal m As System.EventArgs)
        Dim secenek As DialogResult = ElleFen.TextFileInfoPartitionSettings.SplitMenu(ElleFen.ActionDictionaryPartitionSettings.SplitMenu(Me))
        ' Anything other than OK, such as a cancelled dialog, leaves the XmlFileSet object
        ' untouched.
        If secenek <> DialogResult.OK Then Exit Sub
        ' The value read back from the same ActionDictionary object that was shown is what
        ' PartitionScope applies to the XmlFileSet object.
        ElleFen.PartitionScope.SplitMenu(ElleFen.XmlFileSet.SplitMenu(Me), ElleFen.PartitionTreePartitionSettings.SplitMenu(ElleFen.ActionDictionaryPartitionSettings.SplitMenu(Me)))
    End Sub

    Private Sub CleanClient(ByVal e As Object, ByVal m As System.EventArgs)
    End Sub

    Private Sub ShowDialog(ByVal e As Object, ByVal m As System.EventArgs)
        ' The flag is compared as 1 or 0 with a fetched constant; a True result from
        ' ConnectionInfo then exits early before the second test.
        If If(HESAPLARFORMULOLUSTURULDUMU, 1, 0) = ElleFen.IconSet.SplitMenu(363716) Then
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.TreeNodeList.SplitMenu(Me)), ElleFen.StoreFactory.queryList, ElleFen.IconSet.SplitMenu(363720) <> 0) Then Exit Sub
            If If(ElleFen.ViewAttributePartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(363724) Then
                ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(542597), CType(ElleFen.IconSet.SplitMenu(363728), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                ' PluginDictionary receives the same target and the same StoreFactory.queryList
                ' value that ConnectionInfo was given above.
                ElleFen.PluginDictionary.SplitMenu(ElleFen.TreeNodeList.SplitMenu(Me), ElleFen.StoreFactory.queryList)
            End If
        End If
    End Sub

    Private Sub ExtractCommand(ByVal e As Object, ByVal m As System.EventArgs)
        ' Same sequence as ShowDialog, applied to the ComponentSite target with ConfigOptions.byl.
        If If(HESAPLARFORMULOLUSTURULDUMU, 1, 0) = ElleFen.IconSet.SplitMenu(363732) Then
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.ComponentSite.SplitMenu(Me)), ElleFen.ConfigOptions.byl, ElleFen.IconSet.SplitMenu(363736) <> 0) Then Exit Sub
            If If(ElleFen.LineSerializerPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(363740) Then
                ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(542722), CType(ElleFen.IconSet.SplitMenu(363744), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                ElleFen.PluginDictionary.SplitMenu(ElleFen.ComponentSite.SplitMenu(Me), ElleFen.ConfigOptions.byl)
            End If
        End If
    End Sub

    Private Sub SaveSymbol(ByVal e As Object, ByVal m As System.EventArgs)
        ' Same sequence as ShowDialog, applied to the AspectStack target with ToolboxProvider.cau.
        If If(HESAPLARFORMULOLUSTURULDUMU, 1, 0) = ElleFen.IconSet.SplitMenu(363748) Then
            If ElleFen.ConnectionInfo.SplitMenu(ElleFen.MenuSite.SplitMenu(ElleFen.AspectStack.SplitMenu(Me)), ElleFen.ToolboxProvider.cau, ElleFen.IconSet.SplitMenu(363752) <> 0) Then Exit Sub
            If If(ElleFen.SolutionDictionaryPartitionSettings.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(363756) Then
                ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(542849), CType(ElleFen.IconSet.SplitMenu(363760), MsgBoxStyle), ElleFen.FormCollectionPartitionSettings.nextVersion)
                ElleFen.PluginDictionary.SplitMenu(ElleFen.AspectStack.SplitMenu(Me), ElleFen.ToolboxProvider.cau)
            End If
        End If
    End Sub

End Class
End Namespace
