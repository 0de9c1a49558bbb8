' BitmapDesigner walks controls, starting from one wrapped control and carrying a running integer
' in decisionAdd. On each pass it builds an ArrayList through helper calls, then hands that list
' to a helper together with a MemoryConverter comparer for the chosen NetworkSettings mode. It
' passes every control in the list, with the current counter, to DeviceService and then steps the
' counter. Controls that pass the ConditionType test are walked by a nested BitmapDesigner that
' shares the same Hashtable, and the counter it returns replaces the current one, so numbering
' carries on through the nested walk.
Namespace ElleFen
Friend Module MenuEditor

    Public NotInheritable Class BitmapDesigner
        Dim scopeStackSoft As System.Windows.Forms.Control
        Dim toolbarDictionarySoft As Hashtable
        ''' <summary>
        ''' The running counter is seeded by the constructors, handed to each visited control,
        ''' advanced after each one and returned by the walk.
        ''' </summary>
        Dim decisionAdd As Integer

        Public Sub New(ByVal valueToolbar As System.Windows.Forms.Control)
            decisionAdd = IconSet.SplitMenu(378476)
            Me.scopeStackSoft = valueToolbar
            decisionAdd = IconSet.SplitMenu(378480)
            Me.toolbarDictionarySoft = New Hashtable()
        End Sub

        ''' <summary>
        ''' Nested walks use this constructor: it takes the caller's counter and shares the caller's
        ''' Hashtable rather than creating a new one, so entries are seen at every depth.
        ''' </summary>
        Private Sub New(ByVal valueToolbar As System.Windows.Forms.Control, ByVal pageNet As Integer, ByVal scopeObject As Hashtable)
            decisionAdd = IconSet.SplitMenu(378484)
            Me.scopeStackSoft = valueToolbar
            decisionAdd = pageNet
            Me.toolbarDictionarySoft = scopeObject
        End Sub

        ''' <summary>
        ''' Hands this instance's Hashtable, the control and the mode to
        ''' ToolbarTreePartitionSettings; nested walkers reuse the same table.
        ''' </summary>
        Public Sub SplitMenu(ByVal panelToken As System.Windows.Forms.Control, ByVal valueFatal As NetworkSettings)
            ToolbarTreePartitionSettings.SplitMenu(Me.toolbarDictionarySoft, panelToken, valueFatal)
        End Sub

        ''' <summary>
        ''' Returns the counter after the whole walk; if any exception occurs, it reports it and
        ''' returns the IconSet fallback value instead.
        ''' </summary>
        Public Function SplitMenu(ByVal valueFatal As NetworkSettings) As Integer
            Try
                Dim collectScreen As ArrayList = ContextEditor.SplitMenu()
                AddinOptionsPartitionSettings.SplitMenu(collectScreen, ImageService.SplitMenu(Me.scopeStackSoft))
                ViewFactoryPartitionSettings.SplitMenu(collectScreen, New MemoryConverter(valueFatal))

                For Each autoEnumerator As System.Windows.Forms.Control In collectScreen
                    DeviceService.SplitMenu(autoEnumerator, decisionAdd)
                    ' The counter moves after each control, so a nested walk starts from the value
                    ' that follows its parent control.
                    decisionAdd = decisionAdd + IconSet.SplitMenu(378460)
                    If ConditionType.SplitMenu(ImageService.SplitMenu(autoEnumerator)) > IconSet.SplitMenu(378464) Then
                        ' A nested walk inherits the caller's mode unless the shared table yields
                        ' a mode for this control.
                        Dim findText As NetworkSettings = valueFatal

                        If IconTokenPartitionSettings.SplitMenu(Me.toolbarDictionarySoft, autoEnumerator) Then
                            findText = CType(PackageManager.SplitMenu(BuilderCollectionPartitionSettings.SplitMenu(Me.toolbarDictionarySoft, autoEnumerator)), NetworkSettings)
                        End If

                        ' The nested walker continues from decisionAdd and its result is adopted,
                        ' so the numbering is not restarted at each depth.
                        decisionAdd = New BitmapDesigner(autoEnumerator, decisionAdd, Me.toolbarDictionarySoft).SplitMenu(findText)
                    End If
                Next

                Return decisionAdd
            Catch editEx As System.Exception
                Dim linkExpand As System.Exception = editEx
                ' The exception goes through MemoryScope and PageInvoker to
                ' BuilderServicePartitionSettings, along with a flag taken from IconSet.
                BuilderServicePartitionSettings.SplitMenu(IconSet.SplitMenu(378468) <> 0, PageInvoker.SplitMenu(NodeService.SplitMenu(566334), MemoryScope.SplitMenu(linkExpand)))
            End Try

            Return IconSet.SplitMenu(378472)
        End Function

        ''' <summary>
        ''' This comparer orders two controls by two keys, GroupStream and SolutionSerializer; the
        ''' mode chooses which key comes first, and the other one breaks ties.
        ''' </summary>
        Private NotInheritable Class MemoryConverter
            Implements System.Collections.IComparer
            Private toolbarDictionarySoft As NetworkSettings

            Public Sub New(ByVal valueFatal As NetworkSettings)
                MyBase.New()
                Me.toolbarDictionarySoft = valueFatal
            End Sub

            Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
                Dim xControl As System.Windows.Forms.Control = PcitureManagerPartitionSettings.SplitMenu(x)
                Dim yControl As System.Windows.Forms.Control = PcitureManagerPartitionSettings.SplitMenu(y)

                ' The plain Or, not OrElse, runs StreamInvoker on both controls; if either test
                ' holds, it reports and returns a fixed IconSet value.
                If StreamInvoker.SplitMenu(xControl) Or StreamInvoker.SplitMenu(yControl) Then
                    BuilderServicePartitionSettings.SplitMenu(IconSet.SplitMenu(378492) <> 0, NodeService.SplitMenu(566786))
                    Return IconSet.SplitMenu(378496)
                End If

                ' When the mode equals this IconSet value, GroupStream orders first; any other
                ' mode orders by SolutionSerializer first.
                If Me.toolbarDictionarySoft = IconSet.SplitMenu(378500) Then
                    If GroupStream.SplitMenu(xControl) < GroupStream.SplitMenu(yControl) Then
                        Return IconSet.SplitMenu(378504)
                    ElseIf GroupStream.SplitMenu(xControl) > GroupStream.SplitMenu(yControl) Then
                        Return IconSet.SplitMenu(378508)
                    Else
                        Return TemplateSerializerPartitionSettings.SplitMenu(SolutionSerializer.SplitMenu(xControl), SolutionSerializer.SplitMenu(yControl))
                    End If
                Else
                    If SolutionSerializer.SplitMenu(xControl) < SolutionSerializer.SplitMenu(yControl) Then
                        Return IconSet.SplitMenu(378512)
                    ElseIf SolutionSerializer.SplitMenu(xControl) > SolutionSerializer.SplitMenu(yControl) Then
                        Return IconSet.SplitMenu(378516)
                    Else
                        Return TemplateSerializerPartitionSettings.SplitMenu(GroupStream.SplitMenu(xControl), GroupStream.SplitMenu(yControl))
                    End If
                End If
            End Function

        End Class

        ''' <summary>
        ''' The walk and the comparer take this mode; its members get the default values 0, 1 and 2.
        ''' </summary>
        Public Enum NetworkSettings
            nextVersion
            firstCaption
            queryList
        End Enum

    End Class

End Module
End Namespace
