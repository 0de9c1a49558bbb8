' Fills the DGV_STOK grid from the first table of a DataSet and wires form load and close to
' ElleFen helper routines. STOK_SORGU_LISTESI_YUKLE clears the grid, adds one grid row per data
' row, and then makes one further call on the form and the grid's rows when any were added. The
' Load and FormClosing handlers pass the form and grid, together with ElleFen.SelectionLoader.dor,
' to helper routines.
Imports FirebirdSql.Data.FirebirdClient
Imports System.Data.OleDb


Namespace TorvoRio
Partial Public Class STOK_TOPLU_FIYAT
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Passed into the formatting call for each of the last four cells of every row.
    ''' </summary>
    Private dhd As Class1

    Public Sub STOK_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)

        ' Clearing first means a repeated call replaces the grid's contents; an empty table leaves
        ' the grid empty. DS and its first table must exist, or the indexing below throws.
        DGV_STOK.Rows.Clear()

        If DS.Tables(0).Rows.Count <> 0 Then
            For K As Integer = 0 To DS.Tables(0).Rows.Count - 1

                With DGV_STOK
                    ' Rows.Add fills cells by column position, so the ten values must stay in the
                    ' grid's column order. The first six are copied as they are; the last four
                    ' pass through Selection.SplitMenu and then DirectoryStack.SplitMenu with dhd
                    ' and the Para format type.
                    .Rows.Add(New Object() {DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(16251)),
                                            DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(50159)),
                                            DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(75440)),
                                            DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(50178)),
                                            DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(50195)),
                                            DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(50214)),
                                            ElleFen.DirectoryStack.SplitMenu(dhd, ElleFen.Selection.SplitMenu(DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(75783))), Class1.FORMATLAMATIPI.Para),
                                            ElleFen.DirectoryStack.SplitMenu(dhd, ElleFen.Selection.SplitMenu(DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(75816))), Class1.FORMATLAMATIPI.Para),
                                            ElleFen.DirectoryStack.SplitMenu(dhd, ElleFen.Selection.SplitMenu(DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(75851))), Class1.FORMATLAMATIPI.Para),
                                            ElleFen.DirectoryStack.SplitMenu(dhd, ElleFen.Selection.SplitMenu(DS.Tables(0).Rows(K).Item(ElleFen.NodeService.SplitMenu(75886))), Class1.FORMATLAMATIPI.Para)})

                End With

            Next

            ' Reached only when the table had at least one row; it takes the form and the grid's
            ' row collection.
            ElleFen.PartitionScope.SplitMenu(ElleFen.EditorAttributePartitionSettings.SplitMenu(Me), ElleFen.PageInvoker.SplitMenu(ElleFen.NodeService.SplitMenu(501277), ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(DGV_STOK.Rows))))
        End If

    End Sub

    Private Sub STOK_TOPLU_FIYAT_FormClosing(sender As Object, e As FormClosingEventArgs)
        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, DGV_STOK)

        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)

        ' The boolean argument is the result of comparing an IconSet lookup against zero.
        ElleFen.MemoryDesignerPartitionSettings.SplitMenu(Me, ElleFen.IconSet.SplitMenu(347728) <> 0)

    End Sub

    Private Sub STOK_TOPLU_FIYAT_Load(sender As Object, e As EventArgs)
        ' As on closing, each flag here comes from an IconSet lookup compared against zero.
        ElleFen.Database.ClearContext(Me, ElleFen.IconSet.SplitMenu(347732) <> 0)
        ElleFen.SelectionLoader.FormEfekt(Me, ElleFen.IconSet.SplitMenu(347736) <> 0)

        ElleFen.ClientContextConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, DGV_STOK)
        ElleFen.DeviceTypeConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ElleFen.ActivityLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, DGV_STOK)

        ElleFen.AssemblySettings.SplitMenu(ElleFen.ActivityFactoryPartitionSettings.SplitMenu(Me))

    End Sub

End Class


End Namespace
