' Handles the menu, load, close and print events of a Windows Forms form whose list is rebuilt by
' Temizle. Each filter item stores a format string and a definition string in this form's fields,
' and each sort item stores a value in SelectionLoader.dpb. Both kinds of item then pass the
' clicked sender and RaporTanim to a helper and call Temizle, which combines those fields, dpb and
' the selected id in SelectionLoader.dpi into a DataSet for MediaColor. Filters and sort values
' are kept in separate places, so choosing one leaves the other in effect. FormClosing clears the
' shared values on dpi. Printing builds a list of strings from IslemTamam or from form members and
' hands it, with the printer settings on SelectionLoader.dog, to SelectionLoader.doq.
Namespace TorvoRio
Partial Public Class STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created once per form and passed to every menu handler's helper call and to every
    ''' value-formatting call in the print handler, so menu clicks and printing work on the same
    ''' instance.
    ''' </summary>
    Dim RaporTanim As New Class1
    ''' <summary>
    ''' Friend access lets other code in the assembly assign this DataSet. The print handler reads
    ''' all of its cell values from here, and nothing in this form assigns it.
    ''' </summary>
    Friend IslemTamam As DataSet
    ''' <summary>
    ''' Like SecilenTanimAdi, this is a String field, so it is Nothing until a filter item is
    ''' clicked. The Temizle call in Load therefore runs with both strings at Nothing.
    ''' </summary>
    Dim SecilenFormatAdi As String
    Dim SecilenTanimAdi As String

    ''' <summary>
    ''' Builds a Point whose X is the difference of two values derived from form members and whose Y
    ''' is a third value. For example, values of 500 and 120 give X = 380. The helper receives this
    ''' Point together with the two members it was derived from.
    ''' </summary>
    Private Sub RaporMenu_Opening(sender As Object, e As EventArgs) Handles BTN_MENU.Click
        ElleFen.ActionResolverConditionTable.SplitMenu(ElleFen.AssistantOptionsProjectScope.SplitMenu(Me), ElleFen.EmulatorSerializerProjectScope.SplitMenu(Me), New Point(ElleFen.ActionConverter.SplitMenu(ElleFen.EmulatorSerializerProjectScope.SplitMenu(Me)) - ElleFen.ActionConverter.SplitMenu(ElleFen.AssistantOptionsProjectScope.SplitMenu(Me)), ElleFen.DriveHelper.SplitMenu(ElleFen.EmulatorSerializerProjectScope.SplitMenu(Me))))
    End Sub

    ''' <summary>
    ''' The first filter item takes both strings from the same
    ''' DriveEditor(TemplateDesignerConditionTable) chain with no extra argument, unlike filters 1
    ''' to 6.
    ''' </summary>
    Private Sub TumuRapor_Click(sender As Object, e As EventArgs) Handles BugünküHareketlerToolStripMenuItem.Click
        SecilenFormatAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        SecilenTanimAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ' Every filter and sort handler makes this call with the sender, with 325100 as the third
        ' argument, and with Nothing in the other optional places. Only the IconSet argument
        ' differs from one handler to the next.
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241488)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        ' Temizle reads SecilenFormatAdi and SecilenTanimAdi, so it has to run after both
        ' assignments above. Swapping the order would reload the list with the previous filter.
        Temizle()
    End Sub

    ''' <summary>
    ''' For filters 1 and 2, the format string passes through BookmarkResolver, with an IconSet.ebg
    ''' value as its second argument. The definition string is derived the same way in every filter
    ''' from 1 to 6.
    ''' </summary>
    Private Sub RaporFiltre1_Click(sender As Object, e As EventArgs) Handles SonBirHaftadakiHareketlerToolStripMenuItem.Click
        SecilenFormatAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.BookmarkResolver.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu(), ElleFen.IconSet.ebg(241492)))
        SecilenTanimAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241500)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    ''' <summary>
    ''' Same pattern as RaporFiltre1; only the ebg argument and the IconSet argument of the helper
    ''' call differ.
    ''' </summary>
    Private Sub RaporFiltre2_Click(sender As Object, e As EventArgs) Handles SonİkiHaftadakiHareketlerToolStripMenuItem.Click
        SecilenFormatAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.BookmarkResolver.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu(), ElleFen.IconSet.ebg(241504)))
        SecilenTanimAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241512)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub RaporFiltre3_Click(sender As Object, e As EventArgs) Handles SonBirAydakiHareketlerToolStripMenuItem.Click
        ' Filters 3, 4 and 5 derive the format string through PageDesignerConditionTable with an
        ' IconSet.SplitMenu argument, rather than through BookmarkResolver with an ebg argument.
        SecilenFormatAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.PageDesignerConditionTable.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu(), ElleFen.IconSet.SplitMenu(241516)))
        SecilenTanimAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241520)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    ''' <summary>
    ''' Same pattern as RaporFiltre3, with different constants.
    ''' </summary>
    Private Sub RaporFiltre4_Click(sender As Object, e As EventArgs) Handles SonÜçAydakiHareketlerToolStripMenuItem.Click
        SecilenFormatAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.PageDesignerConditionTable.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu(), ElleFen.IconSet.SplitMenu(241524)))
        SecilenTanimAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241528)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    ''' <summary>
    ''' Same pattern as RaporFiltre3, with different constants.
    ''' </summary>
    Private Sub RaporFiltre5_Click(sender As Object, e As EventArgs) Handles SonAltıAydakiHareketlerToolStripMenuItem.Click
        SecilenFormatAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.PageDesignerConditionTable.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu(), ElleFen.IconSet.SplitMenu(241532)))
        SecilenTanimAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241536)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub RaporFiltre6_Click(sender As Object, e As EventArgs) Handles SonBirYıldakiHareketlerToolStripMenuItem.Click
        ' Filter 6 is the only one that derives the format string through
        ' ActivityManagerConditionTable.
        SecilenFormatAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.ActivityManagerConditionTable.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu(), ElleFen.IconSet.SplitMenu(241540)))
        SecilenTanimAdi = ElleFen.DriveEditor.SplitMenu(ElleFen.TemplateDesignerConditionTable.SplitMenu())
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241544)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub RaporFiltre7_Click(sender As Object, e As EventArgs) Handles TümHareketlerToolStripMenuItem.Click
        ' Filter 7 takes both strings straight from NodeService with two separate arguments.
        ' Nothing is derived from TemplateDesignerConditionTable, so this is the only filter whose
        ' strings do not come from a common source.
        SecilenFormatAdi = ElleFen.NodeService.SplitMenu(325109)
        SecilenTanimAdi = ElleFen.NodeService.SplitMenu(325130)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.SolutionTreeProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241548)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    ''' <summary>
    ''' Called after every filter or sort click and once on Load. It rebuilds the list from the
    ''' current SecilenFormatAdi, SecilenTanimAdi, the sort value in dpb and the selected id in dpi.
    ''' Any change to those values takes effect only when this runs.
    ''' </summary>
    Sub Temizle()
        ElleFen.TreeNodeDesigner.SplitMenu(ElleFen.ToolboxSettingsProjectScope.SplitMenu(Me), ElleFen.NodeStack.SplitMenu(ElleFen.AssemblyInfo.SplitMenu(ElleFen.ToolboxSettingsProjectScope.SplitMenu(Me))))
        Dim dtx As DataSet = ElleFen.SymbolScope.SplitMenu()
        ' FormKilitle is called here with one flag and again after MediaColor with another,
        ' bracketing the load. No Try/Finally surrounds the load, so an exception from the loader
        ' or from MediaColor means the second call never runs.
        ElleFen.SelectionLoader.FormKilitle(Me, ElleFen.IconSet.SplitMenu(241552) <> 0)
        ' The loader receives dpb, which carries the sort value set by the Siralama handlers. It
        ' also receives the selected id from dpi, both selection strings, and the same
        ' AssemblyInfo-of-member expression three times.
        dtx = ElleFen.DriveLoaderToolboxLayout.SplitMenu(ElleFen.SelectionLoader.dpb, ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID, SecilenFormatAdi, SecilenTanimAdi, ElleFen.AssemblyInfo.SplitMenu(ElleFen.ToolboxSettingsProjectScope.SplitMenu(Me)), ElleFen.AssemblyInfo.SplitMenu(ElleFen.ToolboxSettingsProjectScope.SplitMenu(Me)) _
            , ElleFen.AssemblyInfo.SplitMenu(ElleFen.ToolboxSettingsProjectScope.SplitMenu(Me)))

        ' The DataSet from the loader is handed on unchanged. Whatever it contains, including an
        ' empty result, goes straight to MediaColor.
        MediaColor(dtx)
        ElleFen.SelectionLoader.FormKilitle(Me, ElleFen.IconSet.SplitMenu(241556) <> 0)
    End Sub

    Private Sub STOK_HAREKETLER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs first so the list is filled before the remaining setup. At this point no filter has
        ' been chosen, and the sort value in dpb is whatever a previous form left there.
        Temizle()
        Dim x As Boolean = ElleFen.ActivitySerializer.SplitMenu(ElleFen.ToolboxSettingsProjectScope.SplitMenu(Me))
        ' Uses the same form member that Temizle passes to TreeNodeDesigner and AssemblyInfo.
        ElleFen.ImageOptions.ClearContext(ElleFen.ToolboxSettingsProjectScope.SplitMenu(Me))
    End Sub

    ''' <summary>
    ''' The order here is: the two calls on SelectionLoader.dor, then the three search values, then
    ''' the reset of shared dpi fields, then the final call with a flag. Because dpi is reached
    ''' through the type name, its values outlive this form, and the resets keep them from carrying
    ''' into the next one.
    ''' </summary>
    Private Sub STOK_HAREKETLER_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ElleFen.MenuItemFactoryConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me, ElleFen.XmlFileOptionsProjectScope.SplitMenu(Me))
        ElleFen.ActivatorResolverConditionTable.SplitMenu(ElleFen.SelectionLoader.dor, Me)
        ' Each of the three search fields on dpi is passed to ProcessFactory in turn.
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.STOK_HAREKET_LISTESI_ARAMA_TARIH_BETWEEN)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.STOK_HAREKET_LISTESI_ARAMA___DEGER)
        ElleFen.ProcessFactory.SplitMenu(ElleFen.SelectionLoader.dpi.STOK_HAREKET_LISTESI_ARAMA___SORGU)

        ' This resets dpi.STOK_HAREKET_LISTESI_SIRALAMA. The dpb field written by the sort menu
        ' items is left as it is, so that sort choice survives closing.
        ElleFen.SelectionLoader.dpi.STOK_HAREKET_LISTESI_SIRALAMA = ElleFen.ProjectTypePartitionSettings.nextVersion
        ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_HAREKET_ID = ElleFen.IconSet.SplitMenu(241560)
        ' Temizle reads this id when loading, so the next form's first load uses this reset value
        ' unless other code sets the id before it.
        ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID = ElleFen.IconSet.SplitMenu(241564)
        ElleFen.EditorProviderToolboxLayout.SplitMenu(Me, ElleFen.IconSet.SplitMenu(241568) <> 0)
    End Sub

    ''' <summary>
    ''' Each sort handler writes its own constant to the sort field on dpb, which Temizle passes to
    ''' the loader. The filter strings are left alone, so the current filter stays applied. Sort
    ''' handlers pass ActivatorServiceProjectScope(Me) where filter handlers pass
    ''' SolutionTreeProjectScope(Me).
    ''' </summary>
    Private Sub Siralama1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖnceEnEskiKaydedilenToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241572)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241576)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub Siralama2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖnceEnYeniKaydedilenlerToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241580)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241584)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    ''' <summary>
    ''' Same pattern as Siralama1, with its own pair of constants.
    ''' </summary>
    Private Sub Siralama3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles İşlemTürüAlfabetikAZToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241588)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241592)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub Siralama4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles İşlemTürüAlfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241596)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241600)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub Siralama5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AçıklamaAlfabetikAZToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241604)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241608)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub Siralama6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AçıklamaAkfabetikZAToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241612)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241616)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    ''' <summary>
    ''' Same pattern as Siralama1, with its own pair of constants.
    ''' </summary>
    Private Sub Siralama7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖnceEnYüksekAlisTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241620)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241624)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub Siralama8ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖnceEnDüşükAlisTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241628)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241632)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub Siralama9ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖnceEnYüksekSatisTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241636)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241640)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub Siralama10ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ÖnceEnDüşükSatisTutarToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241644)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241648)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    ''' <summary>
    ''' Same pattern as the other sort handlers. What the stored constant means is decided by the
    ''' loader.
    ''' </summary>
    Private Sub Siralama11ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SıfırlaToolStripMenuItem.Click
        ElleFen.SelectionLoader.dpb.STOK___STOK_HAREKET_SECILEN_SIRALAMA = ElleFen.IconSet.SplitMenu(241652)
        ElleFen.PageServiceConditionTable.SplitMenu(RaporTanim, ElleFen.ActivatorServiceProjectScope.SplitMenu(Me), ElleFen.Selection.SplitMenu(ElleFen.ReferenceLoader.SplitMenu(sender, Nothing, ElleFen.NodeService.SplitMenu(325100), ElleFen.AssistantSitePartitionSettings.SplitMenu(ElleFen.IconSet.SplitMenu(241656)), Nothing, Nothing, ElleFen.BuilderTokenPartitionSettings.nextVersion)))
        Temizle()
    End Sub

    Private Sub YazdirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MenuButton_Yazdir.Click
        ' Stops before anything is built when a value derived from a form member equals this
        ' constant.
        If ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.XmlFileOptionsProjectScope.SplitMenu(Me))) = ElleFen.IconSet.SplitMenu(241660) Then Exit Sub

        ' If(…, 1, 0) turns the Boolean from SelectionLoader.dof into 1 or 0, for example True
        ' becomes 1, and compares it with a constant. On a match, a message is shown and the
        ' handler exits without printing.
        If If(ElleFen.TemplateEditorProjectScope.SplitMenu(ElleFen.SelectionLoader.dof), 1, 0) = ElleFen.IconSet.SplitMenu(241664) Then
            Dim Bil As MsgBoxResult = ElleFen.PartitionTable.SplitMenu(ElleFen.NodeService.SplitMenu(408958), ElleFen.IconSet.SplitMenu(241668), ElleFen.FormCollectionPartitionSettings.nextVersion)
            Exit Sub
        End If

        ' The layout is chosen by the selected id in dpi: a match with either of two constants
        ' takes this branch, anything else takes the Else branch. VB's Or evaluates both
        ' comparisons, and both are plain reads.
        If ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID = ElleFen.IconSet.SplitMenu(241672) Or ElleFen.SelectionLoader.dpi.STOK_HAREKET_SECILEN_STOK_ID = ElleFen.IconSet.SplitMenu(241676) Then
            ' The list starts with a value read from an IslemTamam cell. Each later call receives
            ' this same list, and the order of the calls is the order of the values passed to doq.
            Dim RaporDegerleri As List(Of String) = ElleFen.LineResolver.SplitMenu()
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.FunctionInvoker.SplitMenu(ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241680))))))
            Dim print As Double = ElleFen.IconSet.ebg(241684)
            ' This is the pattern for each of the four values. A cell is read from IslemTamam. If
            ' it equals a constant, print takes a fixed ebg value; otherwise print is computed
            ' from a cell through TreeNodeProvider, with an empty string as the last argument, and
            ' then through DomainEventArgs.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241692)))) = ElleFen.IconSet.SplitMenu(241696) Then
                print = ElleFen.IconSet.ebg(241700)
            Else
                print = ElleFen.DomainEventArgs.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241708)), ElleFen.NodeService.SplitMenu(409039), ""))
            End If
            ' Before each append, the Double is passed through CommandInfo and DirectoryStack with
            ' RaporTanim, so every printed value goes through the same instance the menu handlers
            ' use.
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(RaporTanim, ElleFen.CommandInfo.SplitMenu(print), ElleFen.IconSet.SplitMenu(241712))))
            ' Second value: same check-then-compute pattern on different cells and constants.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241716)))) = ElleFen.IconSet.SplitMenu(241720) Then
                print = ElleFen.IconSet.ebg(241724)
            Else
                print = ElleFen.DomainEventArgs.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241732)), ElleFen.NodeService.SplitMenu(409102), ""))
            End If
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(RaporTanim, ElleFen.CommandInfo.SplitMenu(print), ElleFen.IconSet.SplitMenu(241736))))
            ' Third value: same pattern.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241740)))) = ElleFen.IconSet.SplitMenu(241744) Then
                print = ElleFen.IconSet.ebg(241748)
            Else
                print = ElleFen.DomainEventArgs.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241756)), ElleFen.NodeService.SplitMenu(409437), ""))
            End If
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(RaporTanim, ElleFen.CommandInfo.SplitMenu(print), ElleFen.IconSet.SplitMenu(241760))))
            ' Fourth value: same pattern.
            If ElleFen.ClientType.SplitMenu(ElleFen.FileStream.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241764)))) = ElleFen.IconSet.SplitMenu(241768) Then
                print = ElleFen.IconSet.ebg(241772)
            Else
                print = ElleFen.DomainEventArgs.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241780)), ElleFen.NodeService.SplitMenu(409510), ""))
            End If
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(RaporTanim, ElleFen.CommandInfo.SplitMenu(print), ElleFen.IconSet.SplitMenu(241784))))
            ' Hands over IslemTamam, the finished list, and the ISLEMLER_YAZICI,
            ' ISLEMLER_KOPYASAYISI and ISLEMLER_YAZDIRMA_TERCIH values from dog. This branch
            ' passes Nothing in the two places where the Else branch passes the
            ' PathLayoutProjectScope member.
            ElleFen.SelectionLoader.doq.SplitMenu(IslemTamam, ElleFen.NodeService.SplitMenu(415757), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu() _
                , ElleFen.NodeService.SplitMenu(415788)), RaporDegerleri, ElleFen.NodeService.SplitMenu(148793), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI, Nothing,
                Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, Nothing, ElleFen.WindowSetPartitionSettings.nextVersion)
        Else
            ' In this layout, the first entry is the same form-member value that the early exit
            ' checks. The next four entries come from form members through OptionsTable rather
            ' than from IslemTamam.
            Dim RaporDegerleri As List(Of String) = ElleFen.LineResolver.SplitMenu()
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.FunctionInvoker.SplitMenu(ElleFen.ImageSettings.SplitMenu(ElleFen.DockingPaneInvoker.SplitMenu(ElleFen.XmlFileOptionsProjectScope.SplitMenu(Me)))))
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.OptionsTable.SplitMenu(ElleFen.DirectoryListProjectScope.SplitMenu(Me)))
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.OptionsTable.SplitMenu(ElleFen.MenuItemEventArgsProjectScope.SplitMenu(Me)))
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.OptionsTable.SplitMenu(ElleFen.ReferenceDictionaryProjectScope.SplitMenu(Me)))
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.OptionsTable.SplitMenu(ElleFen.StubServiceProjectScope.SplitMenu(Me)))

            ' Here both numeric values always go through the compute path; there is no constant
            ' check that would substitute a fixed value.
            Dim print As Double = ElleFen.IconSet.ebg(241788)
            print = ElleFen.DomainEventArgs.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241796)), ElleFen.NodeService.SplitMenu(409165), ""))
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(RaporTanim, ElleFen.CommandInfo.SplitMenu(print), ElleFen.IconSet.SplitMenu(241800))))
            print = ElleFen.DomainEventArgs.SplitMenu(ElleFen.TreeNodeProvider.SplitMenu(ElleFen.DirectoryContext.SplitMenu(ElleFen.OptionsManager.SplitMenu(IslemTamam), ElleFen.IconSet.SplitMenu(241804)), ElleFen.NodeService.SplitMenu(409232), ""))
            ElleFen.StreamDictionary.SplitMenu(RaporDegerleri, ElleFen.Selection.SplitMenu(ElleFen.DirectoryStack.SplitMenu(RaporTanim, ElleFen.CommandInfo.SplitMenu(print), ElleFen.IconSet.SplitMenu(241808))))

            ' Compared with the first branch, this call uses different NodeService arguments, and
            ' the OptionsTable value of the PathLayoutProjectScope member appears twice: once
            ' combined through PageInvoker and once on its own before the last argument.
            ElleFen.SelectionLoader.doq.SplitMenu(IslemTamam, ElleFen.NodeService.SplitMenu(167945), ElleFen.PageInvoker.SplitMenu(ElleFen.QueueContext.SplitMenu(), ElleFen.NodeService.SplitMenu(415861)), RaporDegerleri, ElleFen.PageInvoker.SplitMenu(ElleFen.OptionsTable.SplitMenu(ElleFen.PathLayoutProjectScope.SplitMenu(Me)) _
                , ElleFen.NodeService.SplitMenu(327007)), ElleFen.SelectionLoader.dog.ISLEMLER_YAZICI, ElleFen.SelectionLoader.dog.ISLEMLER_KOPYASAYISI, Nothing, Nothing, Nothing, ElleFen.SelectionLoader.dog.ISLEMLER_YAZDIRMA_TERCIH, ElleFen.OptionsTable.SplitMenu(ElleFen.PathLayoutProjectScope.SplitMenu(Me)), ElleFen.WindowSetPartitionSettings.nextVersion)
        End If

    End Sub
End Class
End Namespace
