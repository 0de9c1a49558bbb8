' Records a choice from SabitDegerler.Kullanıcı_Kayit_Defteri_Bagla under the current user's
' registry hive, and handles a separate on/off setting under the local machine hive. Both members
' share the Regedit field. Each one opens a key with OptionsStream.SplitMenu, passes it to
' Client.SplitMenu or RegistryDesigner.SplitMenu, and then passes it to
' TextFileConverter.SplitMenu. The method retries its whole sequence once if the first attempt
' throws, while the property has no such handling.
Imports ElleFen

Namespace TorvoRio
Public Class Class_Regedit

    ''' <summary>
    ''' Holds the key most recently opened by either member. It is never reset to Nothing, so it
    ''' still refers to the last key after TextFileConverter.SplitMenu has received it.
    ''' </summary>
    Dim Regedit As Microsoft.Win32.RegistryKey
    ''' <summary>
    ''' Every branch opens the same current-user subkey, makes three Client.SplitMenu calls and ends
    ''' with TextFileConverter.SplitMenu. An enum value that matches no Case does nothing beyond the
    ''' call on the next line.
    ''' </summary>
    Friend Sub Kullanıcı_Kayit_Defteri_Tasi(ByVal BaglanacagıKısmı As SabitDegerler.Kullanıcı_Kayit_Defteri_Bagla)

        BookmarkCollection.SplitMenu(MenuAttribute.SplitMenu(NodeService.SplitMenu(160311), IconSet.SplitMenu(58056) <> 0))

        Select Case BaglanacagıKısmı
            Case SabitDegerler.Kullanıcı_Kayit_Defteri_Bagla.ElleFen
                Try
                    ' If the open or any later call throws, the catch repeats the sequence with a
                    ' different flag for the open. That retry has no Try of its own, so a second
                    ' failure reaches the caller.
                    Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.CurrentUser, NodeService.SplitMenu(160316), IconSet.SplitMenu(58060) <> 0)

                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160371), NodeService.SplitMenu(160390))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160395), NodeService.SplitMenu(11560))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160412), NodeService.SplitMenu(143938))
                    TextFileConverter.SplitMenu(Regedit)

                Catch ex As Exception
                    ' Closes whatever the field holds before it is overwritten. If the open itself
                    ' threw, this is still the key left from an earlier call, or Nothing on the
                    ' first call.
                    If Regedit IsNot Nothing Then Regedit.Close()
                    Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.CurrentUser, NodeService.SplitMenu(160316), IconSet.SplitMenu(58064) <> 0)
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160371), NodeService.SplitMenu(160390))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160395), NodeService.SplitMenu(11560))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160412), NodeService.SplitMenu(143938))
                    TextFileConverter.SplitMenu(Regedit)
                End Try
            Case SabitDegerler.Kullanıcı_Kayit_Defteri_Bagla.SecimDegeri
                Try
                    Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.CurrentUser, NodeService.SplitMenu(160316), IconSet.SplitMenu(58068) <> 0)
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160371), NodeService.SplitMenu(160431))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160395), NodeService.SplitMenu(11560))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160412), NodeService.SplitMenu(143938))
                    TextFileConverter.SplitMenu(Regedit)

                Catch ex As Exception
                    If Regedit IsNot Nothing Then Regedit.Close()
                    Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.CurrentUser, NodeService.SplitMenu(160316), IconSet.SplitMenu(58072) <> 0)
                    ' Here the retry passes a different argument for the first name than the first
                    ' attempt did, so what Client.SplitMenu receives depends on which attempt
                    ' completes.
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160371), NodeService.SplitMenu(160434))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160395), NodeService.SplitMenu(11560))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160412), NodeService.SplitMenu(143938))
                    TextFileConverter.SplitMenu(Regedit)
                End Try
            Case SabitDegerler.Kullanıcı_Kayit_Defteri_Bagla.KullaniciDegeri
                Try
                    Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.CurrentUser, NodeService.SplitMenu(160316), IconSet.SplitMenu(58076) <> 0)
                    ' The arguments for the second and third names are swapped compared with the
                    ' other two branches.
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160371), NodeService.SplitMenu(160439))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160395), NodeService.SplitMenu(143938))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160412), NodeService.SplitMenu(11560))
                    TextFileConverter.SplitMenu(Regedit)

                Catch ex As Exception
                    If Regedit IsNot Nothing Then Regedit.Close()
                    Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.CurrentUser, NodeService.SplitMenu(160316), IconSet.SplitMenu(58080) <> 0)
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160371), NodeService.SplitMenu(160442))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160395), NodeService.SplitMenu(143938))
                    Client.SplitMenu(Regedit, NodeService.SplitMenu(160412), NodeService.SplitMenu(11560))
                    TextFileConverter.SplitMenu(Regedit)
                End Try
        End Select
    End Sub

    ''' <summary>
    ''' The getter always returns Nothing, which for Boolean is False, so reading the property never
    ''' reports what was last assigned. Assigning True or False opens the same local-machine path,
    ''' and the value decides whether the key goes to Client.SplitMenu or to
    ''' RegistryDesigner.SplitMenu.
    ''' </summary>
    Friend Property Onay As Boolean
        Get
            Return Nothing
        End Get
        Set(ByVal value As Boolean)
            ' No Try wraps this, so a failure opening or using the key reaches whoever assigns the
            ' property.
            If value = True Then
                Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.LocalMachine, NodeService.SplitMenu(160449), IconSet.SplitMenu(58084) <> 0)
                Client.SplitMenu(Regedit, ActivatorEventArgs.SplitMenu(), ElleFen.Action.SplitMenu())
                TextFileConverter.SplitMenu(Regedit)
            Else
                Regedit = OptionsStream.SplitMenu(Microsoft.Win32.Registry.LocalMachine, NodeService.SplitMenu(160449), IconSet.SplitMenu(58088) <> 0)
                RegistryDesigner.SplitMenu(Regedit, ActivatorEventArgs.SplitMenu(), IconSet.SplitMenu(58092) <> 0)
                TextFileConverter.SplitMenu(Regedit)
            End If
        End Set
    End Property

End Class
End Namespace
