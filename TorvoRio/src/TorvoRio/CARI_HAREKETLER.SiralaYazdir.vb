' Handlers for a Windows form's sort, print, keyboard, mouse and menu actions, each routing its
' event into ElleFen helper calls. Every sort handler writes the shared
' ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA value and then calls
' ClearContext. The Load handler sets a default for that value before its own ClearContext call.
' The keyboard handler and the ISLEM menu handlers reach the same AssemblySettings actions.
' Printing builds an ordered string list from the form's fields and passes it, with printer
' settings, to one ElleFen.SelectionLoader.doq.SplitMenu call.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class CARI_HAREKETLER
    Inherits System.Windows.Forms.Form

    Private nc As Class1
    Friend ds As DataSet
    ''' <summary>
    ''' Set in CARI_HAREKETLER_Load from the load date and a key.
    ''' </summary>
    Dim firma_kodu_ As String
    ''' <summary>
    ''' Set in CARI_HAREKETLER_Load from its own, second call to
    ''' TemplateDesignerConditionTable.SplitMenu, not from the tarih value used for firma_kodu_.
    ''' </summary>
    Dim sube_kodu_ As String
    ''' <summary>
    ''' This and the five fields below are read by YAZDIR_Click in a fixed order; integer fields are
    ''' turned into list items through FunctionInvoker.SplitMenu.
    ''' </summary>
    Dim CARI_HAREKETLER_COMBO_FILL_INTEGER As Integer
    Dim CARI_HAREKETLER_COMBO_FILL_STRING As String
    Dim CARI_HAREKETLER_COMBO_FILL_INTEGER_1 As Integer
    Dim CARI_HAREKETLER_COMBO_FILL_INTEGER_2 As Integer
    Dim CARI_HAREKETLER_COMBO_FILL_STRING_2 As String
    Dim CARI_HAREKETLER_COMBO_FILL_STRING_3 As String

    Private Sub SIRALAMA_1_Click(sender As Object, e As EventArgs)
        ' The seven SIRALAMA handlers differ only in the key passed here. ClearContext is called
        ' after the assignment, so whatever it does runs with the new sort value already stored.
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121856)
        ClearContext()
    End Sub

    Private Sub SIRALAMA_2_Click(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121860)
        ClearContext()
    End Sub

    Private Sub SIRALAMA_3_Click(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121864)
        ClearContext()
    End Sub

    Private Sub SIRALAMA_4_Click(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121868)
        ClearContext()
    End Sub

    Private Sub SIRALAMA_5_Click(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121872)
        ClearContext()
    End Sub

    Private Sub SIRALAMA_6_Click(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121876)
        ClearContext()
    End Sub

    Private Sub SIRALAMA_7_Click(sender As Object, e As EventArgs)
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121880)
        ClearContext()
    End Sub

    Private Sub CARI_HAREKETLER_KeyDown(sender As Object, e As KeyEventArgs)
        ' The tests are separate If statements, not ElseIf, so every test is checked on each key
        ' press. Each action also has a matching ISLEM menu handler, so changing one should be
        ' mirrored in the other.
        If ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121884) Then ElleFen.AssemblySettings.SplitMenu(ElleFen.MemoryLayoutConditionTable.SplitMenu(Me))
        If ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121888) Then ElleFen.AssemblySettings.SplitMenu(ElleFen.SelectionEditorConditionTable.SplitMenu(Me))
        If ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121892) Then ElleFen.AssemblySettings.SplitMenu(ElleFen.VectorConverterConditionTable.SplitMenu(Me))
        ' Two different key values route to the same DatabaseStack action, as ISLEM_4_Click does.
        If ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121896) Or ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121900) Then ElleFen.AssemblySettings.SplitMenu(ElleFen.DatabaseStackConditionTable.SplitMenu(Me))
        If ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121904) Then ElleFen.AssemblySettings.SplitMenu(ElleFen.DialogOptionsConditionTable.SplitMenu(Me))
        ' And is not short-circuiting, so both sides are evaluated. The action runs only when the
        ' DeploymentServiceConditionTable test is true and the key matches.
        If ElleFen.DeploymentServiceConditionTable.SplitMenu(e) And ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121908) Then ElleFen.AssemblySettings.SplitMenu(ElleFen.ComponentDictionaryConditionTable.SplitMenu(Me))
        If ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121912) Then ElleFen.AssemblySettings.SplitMenu(ElleFen.ServerEventArgsConditionTable.SplitMenu(Me))
        ' The second argument is a Boolean formed by comparing a looked-up value with zero.
        If ElleFen.EditorLoader.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121916) Then ElleFen.SelectionConditionTable.SplitMenu(Me, ElleFen.IconSet.SplitMenu(121920) <> 0)
    End Sub

    Private Sub CARI_HAREKETLER_Load(sender As Object, e As EventArgs)
        ElleFen.DeviceTypeConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ElleFen.ActivityLayoutConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))
        ElleFen.SelectionLoader.FormEfekt(CType(Me, Form), ElleFen.IconSet.SplitMenu(121924) <> 0)
        ' The Boolean flag is turned into 1 or 0 so it can be compared with an integer key. Inside
        ' the block the flag is reassigned, so after one pass the block runs again only if the
        ' flag is set back.
        If If(CARI_HAREKETLER_GUNCELLE_IZIN, 1, 0) = ElleFen.IconSet.SplitMenu(121928) Then
            ElleFen.ConditionScope.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me), ElleFen.ConditionScope.firstSession)
            CARI_HAREKETLER_GUNCELLE_IZIN = ElleFen.IconSet.SplitMenu(121932) <> 0
        End If
        Dim tarih As DateTime = ElleFen.TemplateDesignerConditionTable.SplitMenu()
        firma_kodu_ = ElleFen.DriveEditor.SplitMenu(ElleFen.PageDesignerConditionTable.SplitMenu(tarih, ElleFen.IconSet.SplitMenu(121936)))
        sube_kodu_ = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(VT, ElleFen.PackageTreeConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(320776))
        ' Every load resets the sort selection to this default, replacing any choice made through
        ' the SIRALAMA handlers. ClearContext therefore runs with the default sort.
        ElleFen.SelectionLoader.dpb.CARI___CARI_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(121940)
        ElleFen.PageServiceConditionTable.SplitMenu(VT, ElleFen.StubLayoutConditionTable.SplitMenu(Me), ElleFen.NodeService.SplitMenu(321689))
        ClearContext()
    End Sub

    Private Sub YAZDIR_Click(sender As Object, e As EventArgs)
        ' When this first test matches, the handler does nothing and nothing is printed.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(121944) Then
        ElseIf If(ElleFen.PackageEventArgsConditionTable.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(121948) Then
            ' The second test only shows a message box, so again nothing is printed.
            Dim sonuc As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(338995), ElleFen.IconSet.SplitMenu(121952), ElleFen.FormCollectionPartitionSettings.nextVersion)
        Else
            ' Items are passed to doq.SplitMenu by position, so the order of the StreamDictionary
            ' calls below sets what each slot holds.
            Dim liste As List(Of String) = ElleFen.LineResolver.SplitMenu()
            ' Two list layouts are chosen by comparing the selected cari id with a threshold key.
            ' Below the threshold the list holds five items: INTEGER, INTEGER_1, INTEGER_2,
            ' STRING_2 and STRING_3. Otherwise it holds six, with
            ' CARI_HAREKETLER_COMBO_FILL_STRING inserted second.
            If ElleFen.SelectionLoader.dpi.CARI_HAREKET_SECILEN_CARI_ID < ElleFen.IconSet.SplitMenu(121956) Then
                ElleFen.StreamDictionary.SplitMenu(liste, ElleFen.FunctionInvoker.SplitMenu(CARI_HAREKETLER_COMBO_FILL_INTEGER))
                ElleFen.StreamDictionary.SplitMenu(liste, ElleFen.FunctionInvoker.SplitMenu(CARI_HAREKETLER_COMBO_FILL_INTEGER_1))
                ElleFen.StreamDictionary.SplitMenu(liste, ElleFen.FunctionInvoker.SplitMenu(CARI_HAREKETLER_COMBO_FILL_INTEGER_2))
                ElleFen.StreamDictionary.SplitMenu(liste, CARI_HAREKETLER_COMBO_FILL_STRING_2)
                ElleFen.StreamDictionary.SplitMenu(liste, CARI_HAREKETLER_COMBO_FILL_STRING_3)
                ' The printer, copy count and print preference come from
                ' ElleFen.SelectionLoader.dog. The copy count is converted with CInt, which rounds
                ' and throws on values outside the Integer range.
                ElleFen.SelectionLoader.doq.SplitMenu(mp, ElleFen.NodeService.SplitMenu(165602), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(339076)), liste, ElleFen.PageInvoker.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.PaneProviderConditionTable.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(327007)), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, ElleFen.OptionsTable.SplitMenu(ElleFen.PaneProviderConditionTable.SplitMenu(Me)), ElleFen.WindowSetPartitionSettings.nextVersion)
            Else
                ElleFen.StreamDictionary.SplitMenu(liste, ElleFen.FunctionInvoker.SplitMenu(CARI_HAREKETLER_COMBO_FILL_INTEGER))
                ElleFen.StreamDictionary.SplitMenu(liste, CARI_HAREKETLER_COMBO_FILL_STRING)
                ElleFen.StreamDictionary.SplitMenu(liste, ElleFen.FunctionInvoker.SplitMenu(CARI_HAREKETLER_COMBO_FILL_INTEGER_1))
                ElleFen.StreamDictionary.SplitMenu(liste, ElleFen.FunctionInvoker.SplitMenu(CARI_HAREKETLER_COMBO_FILL_INTEGER_2))
                ElleFen.StreamDictionary.SplitMenu(liste, CARI_HAREKETLER_COMBO_FILL_STRING_2)
                ElleFen.StreamDictionary.SplitMenu(liste, CARI_HAREKETLER_COMBO_FILL_STRING_3)
                ' The only differences from the other branch are the list and the NodeService key
                ' inside the third argument.
                ElleFen.SelectionLoader.doq.SplitMenu(mp, ElleFen.NodeService.SplitMenu(165602), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(339149)), liste, ElleFen.PageInvoker.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.PaneProviderConditionTable.SplitMenu(Me)), ElleFen.NodeService.SplitMenu(327007)), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, CInt(ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI), Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, ElleFen.OptionsTable.SplitMenu(ElleFen.PaneProviderConditionTable.SplitMenu(Me)), ElleFen.WindowSetPartitionSettings.nextVersion)
            End If
        End If
    End Sub

    Private Sub ISLEM_2_Click(sender As Object, e As EventArgs)
        ' Same action as the second KeyDown test.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.SelectionEditorConditionTable.SplitMenu(Me))
    End Sub

    Private Sub ISLEM_4_Click(sender As Object, e As EventArgs)
        ' Same action as the KeyDown test that accepts either of two key values.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.DatabaseStackConditionTable.SplitMenu(Me))
    End Sub

    Private Sub ISLEM_7_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ISLEM_5_Click(sender As Object, e As EventArgs)
        ' Same action as the fifth KeyDown test.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.DialogOptionsConditionTable.SplitMenu(Me))
    End Sub

    Private Sub ISLEM_6_Click(sender As Object, e As EventArgs)
        ' Same action as the KeyDown test that also requires the DeploymentServiceConditionTable
        ' check; here no such check applies.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.ComponentDictionaryConditionTable.SplitMenu(Me))
    End Sub

    Private Sub ISLEM_1_Click(sender As Object, e As EventArgs)
        ' Same action as the first KeyDown test.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.MemoryLayoutConditionTable.SplitMenu(Me))
    End Sub

    Private Sub LISTE_MouseClick(sender As Object, e As MouseEventArgs)
        ' The action fires only when the button-like value read from e matches the key. The point
        ' passed on is built from two coordinates taken from the same event.
        If ElleFen.AspectConditionTable.SplitMenu(e) = ElleFen.IconSet.SplitMenu(121960) Then ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.SolutionHelperConditionTable.SplitMenu(Me), ElleFen.ToolbarEditorConditionTable.SplitMenu(Me), New Point(ElleFen.OutlineServiceConditionTable.SplitMenu(e), ElleFen.IconEditorConditionTable.SplitMenu(e)))
    End Sub

    Private Sub LISTE_MouseDown(sender As Object, e As MouseEventArgs)
        Dim secim As Integer = ElleFen.VectorStackConditionTable.SplitMenu(e)
        ' There is no Case Else, so any other value skips both ServerStackConditionTable calls.
        Select Case secim
            Case ElleFen.IconSet.SplitMenu(121964)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327116))
            Case ElleFen.IconSet.SplitMenu(121968)
                ElleFen.ServerStackConditionTable.SplitMenu(ElleFen.NodeService.SplitMenu(327107))
        End Select
        ' Runs after the Select Case whatever value was read, including values no case matched.
        ElleFen.Dialog.SplitMenu(ElleFen.DiskStack.SplitMenu(ElleFen.ImageService.SplitMenu(ElleFen.ToolbarEditorConditionTable.SplitMenu(Me)), ElleFen.IconSet.SplitMenu(121972)), ElleFen.IconSet.SplitMenu(121976) <> 0)
    End Sub

    Private Sub FORM_AC_Click(sender As Object, e As EventArgs)
        ' The value is stored before the form's default instance is passed to
        ' ActivityTable.SplitMenu, so it is already in place when that call runs.
        ElleFen.ConditionScope.nextVersion = ElleFen.IconSet.SplitMenu(121980)
        Dim sonuc As DialogResult = ElleFen.ActivityTable.SplitMenu(Global.My.Forms.FORM_GRID_DIZAYN)
    End Sub

    Private Sub ISLEM_3_Click(sender As Object, e As EventArgs)
        ' Same action as the third KeyDown test.
        ElleFen.AssemblySettings.SplitMenu(ElleFen.VectorConverterConditionTable.SplitMenu(Me))
    End Sub

    Private Sub ISLEM_8_Click(sender As Object, e As EventArgs)
    End Sub
End Class
End Namespace
