' Declares a flat set of sealed, assembly-internal classes in ElleFen, each holding one shared,
' read-only field typed as its own class. No class here declares a constructor, method or other
' member, so no control or data passes between them in this file. Each field is a single value for
' the whole class, not one per instance. Being ReadOnly, it can be assigned only by a field
' initializer or a Shared constructor of that same class, and none is given here.
Namespace ElleFen
Friend NotInheritable Class MenuFactory
    ''' <summary>
    ''' Code reads the field through the class name, as MenuFactory.nextVersion. It has no
    ''' initializer here, so it holds whatever a Shared constructor of the class sets, or Nothing if
    ''' none sets it; callers must allow for a null reference.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuFactory
End Class
Friend NotInheritable Class MenuHelper
    Protected Friend Shared ReadOnly nextVersion As MenuHelper
End Class
Friend NotInheritable Class MenuInfo
    ''' <summary>
    ''' The field is Shared, so there is only one slot for the class. Every instance and every
    ''' caller in the assembly sees the same reference.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuInfo
End Class
Friend NotInheritable Class MenuInvoker
    Protected Friend Shared ReadOnly nextVersion As MenuInvoker
End Class
Friend NotInheritable Class MenuItem
    ''' <summary>
    ''' A field typed as its own class is only a reference, so the class does not contain itself and
    ''' no recursive storage arises.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuItem
End Class
Friend NotInheritable Class MenuItemCollection
    Protected Friend Shared ReadOnly nextVersion As MenuItemCollection
End Class
Friend NotInheritable Class MenuItemContext
    Protected Friend Shared ReadOnly nextVersion As MenuItemContext
End Class
Friend NotInheritable Class MenuItemConverter
    Protected Friend Shared ReadOnly nextVersion As MenuItemConverter
End Class
Friend NotInheritable Class MenuItemDesigner
    Protected Friend Shared ReadOnly nextVersion As MenuItemDesigner
End Class
Friend NotInheritable Class MenuItemDictionary
    Protected Friend Shared ReadOnly nextVersion As MenuItemDictionary
End Class
Friend NotInheritable Class MenuItemEditor
    Protected Friend Shared ReadOnly nextVersion As MenuItemEditor
End Class
Friend NotInheritable Class MenuItemHelper
    Protected Friend Shared ReadOnly nextVersion As MenuItemHelper
End Class
Friend NotInheritable Class MenuItemInfo
    Protected Friend Shared ReadOnly nextVersion As MenuItemInfo
End Class
Friend NotInheritable Class MenuItemInvoker
    ''' <summary>
    ''' This field is Friend rather than Protected Friend, as are those of MenuItemLoader,
    ''' MenuItemService, MenuList, MenuLoader and MenuResolver. The class is NotInheritable, so no
    ''' subclass can exist and the two modifiers give the same assembly-wide access; switching
    ''' between them changes nothing for callers.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemInvoker
End Class
Friend NotInheritable Class MenuItemLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemLayout
End Class
Friend NotInheritable Class MenuItemList
    Protected Friend Shared ReadOnly nextVersion As MenuItemList
End Class
Friend NotInheritable Class MenuItemLoader
    Friend Shared ReadOnly nextVersion As MenuItemLoader
End Class
Friend NotInheritable Class MenuItemManager
    Protected Friend Shared ReadOnly nextVersion As MenuItemManager
End Class
Friend NotInheritable Class MenuItemOptions
    Protected Friend Shared ReadOnly nextVersion As MenuItemOptions
End Class
Friend NotInheritable Class MenuItemProvider
    Protected Friend Shared ReadOnly nextVersion As MenuItemProvider
End Class
Friend NotInheritable Class MenuItemQueue
    Protected Friend Shared ReadOnly nextVersion As MenuItemQueue
End Class
Friend NotInheritable Class MenuItemScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemScope
End Class
Friend NotInheritable Class MenuItemSerializer
    Protected Friend Shared ReadOnly nextVersion As MenuItemSerializer
End Class
Friend NotInheritable Class MenuItemService
    Friend Shared ReadOnly nextVersion As MenuItemService
End Class
Friend NotInheritable Class MenuItemSet
    Protected Friend Shared ReadOnly nextVersion As MenuItemSet
End Class
Friend NotInheritable Class MenuItemSite
    Protected Friend Shared ReadOnly nextVersion As MenuItemSite
End Class
Friend NotInheritable Class MenuItemStream
    Protected Friend Shared ReadOnly nextVersion As MenuItemStream
End Class
Friend NotInheritable Class MenuItemTree
    Protected Friend Shared ReadOnly nextVersion As MenuItemTree
End Class
''' <summary>
''' This class follows the same pattern as the rest: there is no instance state, only the one shared
''' reference.
''' </summary>
Friend NotInheritable Class MenuItemType
    Protected Friend Shared ReadOnly nextVersion As MenuItemType
End Class
Friend NotInheritable Class MenuLayout
    Protected Friend Shared ReadOnly nextVersion As MenuLayout
End Class
Friend NotInheritable Class MenuList
    Friend Shared ReadOnly nextVersion As MenuList
End Class
Friend NotInheritable Class MenuLoader
    Friend Shared ReadOnly nextVersion As MenuLoader
End Class
Friend NotInheritable Class MenuManager
    Protected Friend Shared ReadOnly nextVersion As MenuManager
End Class
Friend NotInheritable Class MenuProvider
    Protected Friend Shared ReadOnly nextVersion As MenuProvider
End Class
Friend NotInheritable Class MenuResolver
    Friend Shared ReadOnly nextVersion As MenuResolver
End Class
Friend NotInheritable Class MenuSerializer
    Protected Friend Shared ReadOnly nextVersion As MenuSerializer
End Class
Friend NotInheritable Class MenuService
    Protected Friend Shared ReadOnly nextVersion As MenuService
End Class
Friend NotInheritable Class MenuSet
    Protected Friend Shared ReadOnly nextVersion As MenuSet
End Class
Friend NotInheritable Class MenuSettings
    Protected Friend Shared ReadOnly nextVersion As MenuSettings
End Class
Friend NotInheritable Class MenuSite
    Protected Friend Shared ReadOnly nextVersion As MenuSite
End Class
Friend NotInheritable Class MenuStack
    Protected Friend Shared ReadOnly nextVersion As MenuStack
End Class
''' <summary>
''' If no constructor is declared for this class, Visual Basic supplies a public parameterless one.
''' Code in the assembly can then still create instances with New, independent of the shared field.
''' </summary>
Friend NotInheritable Class MenuStream
    Protected Friend Shared ReadOnly nextVersion As MenuStream
End Class
End Namespace
