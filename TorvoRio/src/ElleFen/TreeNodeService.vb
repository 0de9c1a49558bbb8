' Builds this ProcessType subclass's output in its ClearContext override, using a fixed sequence
' of helper calls that all target nextVersion. The constructor stores
' ProjectToolboxLayout.SplitMenu in the base AddPage member. ClearContext later calls
' MyBase.AddPage three times and ends by passing the same ProjectToolboxLayout.SplitMenu value to
' SplitMemory. Every coordinate, size and color argument is looked up from IconSet.SplitMenu by
' integer key. Many positions are measured back from the values that ActionConverter.ClearContext
' and DriveHelper.ClearContext return for this instance.
Namespace ElleFen
Friend NotInheritable Class TreeNodeService : Inherits ProcessType
    ''' <summary>
    ''' Assigns the base AddPage member once, at construction, before any ClearContext call can
    ''' invoke MyBase.AddPage.
    ''' </summary>
    Public Sub New()
        MyBase.AddPage = ProjectToolboxLayout.SplitMenu
    End Sub
    ''' <summary>
    ''' This override is empty and does not call MyBase.SplitMenu, so the base implementation never
    ''' runs for this class.
    ''' </summary>
    Protected Overrides Sub SplitMenu()
    End Sub
    Protected Overrides Sub ClearContext()
        ' One Pen variable is reused: it is set here for the first pair of
        ' PluginConverterToolboxLayout calls and reassigned further down for the later group.
        Dim _gray_solid_pen As Pen
        MenuServiceToolboxLayout.SplitMenu(nextVersion, OptionsDesigner.SplitMenu(IconSet.SplitMenu(278408), IconSet.SplitMenu(278412), IconSet.SplitMenu(278416)))
        _gray_solid_pen = LineSetToolboxLayout.SplitMenu(OptionsDesigner.SplitMenu(IconSet.SplitMenu(278420), IconSet.SplitMenu(278424), IconSet.SplitMenu(278428)))
        ' An argument built as ActionConverter.ClearContext(Me) minus a fixed offset is anchored
        ' to that returned value and shifts whenever it changes, while plain IconSet values stay
        ' put.
        PluginConverterToolboxLayout.SplitMenu(nextVersion, _gray_solid_pen, IconSet.SplitMenu(278432), IconSet.SplitMenu(278436), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278440), IconSet.SplitMenu(278444))
        PluginConverterToolboxLayout.SplitMenu(nextVersion, _gray_solid_pen, IconSet.SplitMenu(278448), IconSet.SplitMenu(278452), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278456), IconSet.SplitMenu(278460))
        ' The Rectangle's width and height are the ActionConverter and DriveHelper values minus
        ' offsets. It is paired with two OptionsDesigner results and a LinearGradientMode cast
        ' from a looked-up integer, then passed along with four more coordinates.
        DockingPaneAttributeToolboxLayout.SplitMenu(nextVersion, ServerSiteToolboxLayout.SplitMenu(New Rectangle(IconSet.SplitMenu(278464), IconSet.SplitMenu(278468), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278472), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278476)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(278480), IconSet.SplitMenu(278484), IconSet.SplitMenu(278488)), OptionsDesigner.SplitMenu(IconSet.SplitMenu(278492), IconSet.SplitMenu(278496), IconSet.SplitMenu(278500)), CType(IconSet.SplitMenu(278504), Drawing2D.LinearGradientMode)), IconSet.SplitMenu(278508), IconSet.SplitMenu(278512), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278516), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278520))
        ' The three AddPage calls pass different argument counts and types, so each one resolves
        ' to a different overload of the base member.
        MyBase.AddPage(ServerDesignerToolboxLayout.SplitMenu(), CType(IconSet.SplitMenu(278524), HorizontalAlignment), IconSet.SplitMenu(278528), IconSet.SplitMenu(278532))
        MyBase.AddPage(LineSetToolboxLayout.SplitMenu(OptionsDesigner.SplitMenu(IconSet.SplitMenu(278536), IconSet.SplitMenu(278540), IconSet.SplitMenu(278544))), IconSet.SplitMenu(278548))
        MyBase.AddPage(ReferenceFactoryToolboxLayout.SplitMenu())
        _gray_solid_pen = LineSetToolboxLayout.SplitMenu(OptionsDesigner.SplitMenu(IconSet.SplitMenu(278552), IconSet.SplitMenu(278556), IconSet.SplitMenu(278560)))
        ' Some calls pass a fresh ReferenceFactoryToolboxLayout.SplitMenu() result instead of the
        ' shared Pen variable.
        PluginConverterToolboxLayout.SplitMenu(nextVersion, ReferenceFactoryToolboxLayout.SplitMenu(), IconSet.SplitMenu(278564), IconSet.SplitMenu(278568), IconSet.SplitMenu(278572), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278576))
        PluginConverterToolboxLayout.SplitMenu(nextVersion, ReferenceFactoryToolboxLayout.SplitMenu(), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278580), IconSet.SplitMenu(278584), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278588), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278592))
        PluginConverterToolboxLayout.SplitMenu(nextVersion, _gray_solid_pen, IconSet.SplitMenu(278596), IconSet.SplitMenu(278600), IconSet.SplitMenu(278604), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278608))
        PluginConverterToolboxLayout.SplitMenu(nextVersion, _gray_solid_pen, ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278612), IconSet.SplitMenu(278616), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278620), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278624))
        ImageProviderToolboxLayout.SplitMenu(nextVersion, ReferenceFactoryToolboxLayout.SplitMenu(), IconSet.SplitMenu(278628), IconSet.SplitMenu(278632), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278636), IconSet.SplitMenu(278640))
        PluginConverterToolboxLayout.SplitMenu(nextVersion, _gray_solid_pen, IconSet.SplitMenu(278644), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278648), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278652), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278656))
        PluginConverterToolboxLayout.SplitMenu(nextVersion, ReferenceFactoryToolboxLayout.SplitMenu(), IconSet.SplitMenu(278660), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278664), ActionConverter.ClearContext(Me) - IconSet.SplitMenu(278668), DriveHelper.ClearContext(Me) - IconSet.SplitMenu(278672))
        ' Runs after every call above and hands SplitMemory the same
        ' ProjectToolboxLayout.SplitMenu value the constructor stored.
        SplitMemory(ProjectToolboxLayout.SplitMenu)
    End Sub
End Class
End Namespace
