' Reports the outcome of an operation by showing a message box chosen from the success flag and
' the intervention type, but only when showMessage is True. On success with one matching type, it
' also calls SelectionLoader.TahsilatMod. The other subs with the same parameters have no body.
Imports ElleFen

Namespace TorvoRio
Partial Public Class Class_Kayit_Yeni
    Inherits Class_KayitGoster

    Private nextVersion As Class1

    ''' <summary>
    ''' Branches first on isSuccess, then compares interventionType with values from
    ''' IconSet.SplitMenu. A success and a failure with the same type therefore take separate
    ''' branches.
    ''' </summary>
    Private Sub SplitMenu(ByVal isSuccess As Boolean, ByVal showMessage As Boolean, ByVal interventionType As MUDAHALE_TIPI)
        If isSuccess Then
            If interventionType = IconSet.SplitMenu(53304) Then
                ' showMessage gates everything below it, so passing False makes this success case
                ' do nothing at all.
                If showMessage Then
                    Dim result As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(134569), IconSet.SplitMenu(53308), FormCollectionPartitionSettings.nextVersion)
                    ' Runs only when the outcome is a success, the type matches and showMessage is
                    ' True.
                    Call SelectionLoader.TahsilatMod()
                End If
            End If
        Else
            ' On failure, only two intervention types produce a message; any other type falls
            ' through silently.
            If interventionType = IconSet.SplitMenu(53312) Then
                If showMessage Then
                    Dim result As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(134598), IconSet.SplitMenu(53316), FormCollectionPartitionSettings.nextVersion)
                End If
            ElseIf interventionType = IconSet.SplitMenu(53320) Then
                If showMessage Then
                    Dim result As MsgBoxResult = PartitionTable.SplitMenu(NodeService.SplitMenu(134667), IconSet.SplitMenu(53324), FormCollectionPartitionSettings.nextVersion)
                End If
            End If
        End If
    End Sub

    Private Sub SplitMenu(ByVal operationId As ISLEM_BILGI_ID, ByVal message As String, ByVal interventionType As MUDAHALE_TIPI)
    End Sub

    Private Sub ClearContext(ByVal operationId As ISLEM_BILGI_ID, ByVal message As String, ByVal interventionType As MUDAHALE_TIPI)
    End Sub

    Private Sub BuildActivator(ByVal operationId As ISLEM_BILGI_ID, ByVal message As String, ByVal interventionType As MUDAHALE_TIPI)
    End Sub

    Private Sub DisableSolution(ByVal operationId As ISLEM_BILGI_ID, ByVal message As String, ByVal interventionType As MUDAHALE_TIPI)
    End Sub

    Private Sub AddPage(ByVal operationId As ISLEM_BILGI_ID, ByVal message As String, ByVal interventionType As MUDAHALE_TIPI)
    End Sub

End Class
End Namespace
