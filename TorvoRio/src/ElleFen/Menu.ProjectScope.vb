Namespace ElleFen
''' <summary>
''' Same shape as the Menu.vb types. Each name gains the ProjectScope suffix, and its field refers
''' only to its own class.
''' </summary>
Friend NotInheritable Class MenuEventArgsProjectScope
    ''' <summary>
    ''' Protected Friend on a type that cannot be inherited is equivalent to Friend. The Shared
    ''' ReadOnly field can be set only by its initializer or this class's Shared Sub New, and is
    ''' Nothing otherwise.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuEventArgsProjectScope
End Class
''' <summary>
''' The Friend class is visible only inside this assembly, and a Public member of a Public type
''' cannot take or return it.
''' </summary>
Friend NotInheritable Class MenuFactoryProjectScope
    ''' <summary>
    ''' Shared gives the class one slot for this field, not one per object, so all readers share a
    ''' single value.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuFactoryProjectScope
End Class
Friend NotInheritable Class MenuHelperProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuHelperProjectScope
End Class
Friend NotInheritable Class MenuInfoProjectScope
    ''' <summary>
    ''' MenuInfoProjectScope.nextVersion.nextVersion is still that one slot. The second qualifier is
    ''' not evaluated, so the chain yields the same reference, or Nothing, without an exception.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuInfoProjectScope
End Class
Friend NotInheritable Class MenuInvokerProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuInvokerProjectScope
End Class
Friend NotInheritable Class MenuItemAttributeProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemAttributeProjectScope
End Class
''' <summary>
''' "MenuItemAttr" precedes "MenuItemColl", which precedes "MenuItemCont", and that alphabetical
''' order sets where this class sits in the file.
''' </summary>
Friend NotInheritable Class MenuItemCollectionProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemCollectionProjectScope
End Class
Friend NotInheritable Class MenuItemContextProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemContextProjectScope
End Class
Friend NotInheritable Class MenuItemConverterProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemConverterProjectScope
End Class
Friend NotInheritable Class MenuItemDesignerProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemDesignerProjectScope
End Class
''' <summary>
''' Compare the field against Nothing with Is or IsNot, because = has no definition for this class
''' and would not compile.
''' </summary>
Friend NotInheritable Class MenuItemDictionaryProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemDictionaryProjectScope
End Class
Friend NotInheritable Class MenuItemEditorProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemEditorProjectScope
End Class
Friend NotInheritable Class MenuItemEventArgsProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemEventArgsProjectScope
End Class
''' <summary>
''' If the class has no Sub New, VB supplies a Public parameterless one, so New
''' MenuItemFactoryProjectScope() can be written anywhere in the assembly.
''' </summary>
Friend NotInheritable Class MenuItemFactoryProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemFactoryProjectScope
End Class
Friend NotInheritable Class MenuItemHelperProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemHelperProjectScope
End Class
Friend NotInheritable Class MenuItemInfoProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemInfoProjectScope
End Class
''' <summary>
''' Reached through an instance rather than through MenuItemInvokerProjectScope, the field draws a
''' warning that the instance expression is not evaluated, so a Nothing variable does not throw.
''' </summary>
Friend NotInheritable Class MenuItemInvokerProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemInvokerProjectScope
End Class
Friend NotInheritable Class MenuItemLayoutProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemLayoutProjectScope
End Class
Friend NotInheritable Class MenuItemListProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemListProjectScope
End Class
Friend NotInheritable Class MenuItemLoaderProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemLoaderProjectScope
End Class
''' <summary>
''' The class has no instance fields, so each object of it holds no data, and objects can be told
''' apart only by reference.
''' </summary>
Friend NotInheritable Class MenuItemManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemManagerProjectScope
End Class
Friend NotInheritable Class MenuItemOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemOptionsProjectScope
End Class
''' <summary>
''' Same pattern as the other classes here. This name is the Menu.vb name MenuItem with the
''' ProjectScope suffix appended, and its field refers only to this class.
''' </summary>
Friend NotInheritable Class MenuItemProjectScope
    ''' <summary>
    ''' NotInheritable keeps this field from ever holding a derived object: its value is a
    ''' MenuItemProjectScope instance or Nothing.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuItemProjectScope
End Class
Friend NotInheritable Class MenuItemProviderProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemProviderProjectScope
End Class
Friend NotInheritable Class MenuItemQueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemQueueProjectScope
End Class
Friend NotInheritable Class MenuItemResolverProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemResolverProjectScope
End Class
Friend NotInheritable Class MenuItemScopeProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemScopeProjectScope
End Class
''' <summary>
''' A rename of this class has to carry over to the field's type, which names the class itself, or
''' the field would bind to something else or to nothing.
''' </summary>
Friend NotInheritable Class MenuItemSerializerProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemSerializerProjectScope
End Class
Friend NotInheritable Class MenuItemServiceProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemServiceProjectScope
End Class
Friend NotInheritable Class MenuItemSetProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemSetProjectScope
End Class
Friend NotInheritable Class MenuItemSettingsProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemSettingsProjectScope
End Class
''' <summary>
''' MenuItemSiteProjectScope and MenuItemSiteToolboxLayout are separate, unrelated types, so
''' assigning one to a variable of the other fails to compile.
''' </summary>
Friend NotInheritable Class MenuItemSiteProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemSiteProjectScope
End Class
Friend NotInheritable Class MenuItemStackProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemStackProjectScope
End Class
Friend NotInheritable Class MenuItemStreamProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemStreamProjectScope
End Class
Friend NotInheritable Class MenuItemTableProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemTableProjectScope
End Class
Friend NotInheritable Class MenuItemTokenProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemTokenProjectScope
End Class
Friend NotInheritable Class MenuItemTreeProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemTreeProjectScope
End Class
Friend NotInheritable Class MenuItemTypeProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuItemTypeProjectScope
End Class
''' <summary>
''' Identifiers are case-insensitive in VB, so NextVersion and nextVersion would be one name, and a
''' second member of that name in this class would not compile.
''' </summary>
Friend NotInheritable Class MenuLayoutProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuLayoutProjectScope
End Class
Friend NotInheritable Class MenuListProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuListProjectScope
End Class
Friend NotInheritable Class MenuLoaderProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuLoaderProjectScope
End Class
Friend NotInheritable Class MenuManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuManagerProjectScope
End Class
Friend NotInheritable Class MenuOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuOptionsProjectScope
End Class
''' <summary>
''' "MenuO" precedes "MenuP", and "Proj" precedes "Prov", so this class lies between
''' MenuOptionsProjectScope and MenuProviderProjectScope.
''' </summary>
Friend NotInheritable Class MenuProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuProjectScope
End Class
Friend NotInheritable Class MenuProviderProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuProviderProjectScope
End Class
Friend NotInheritable Class MenuQueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuQueueProjectScope
End Class
''' <summary>
''' VB grants the field below the same access as the Protected Friend ones, but reflection marks it
''' IsAssembly instead of IsFamilyOrAssembly.
''' </summary>
Friend NotInheritable Class MenuResolverProjectScope
    ''' <summary>
    ''' One of the few fields in this file declared Friend rather than Protected Friend. The access
    ''' is the same, because the class is NotInheritable.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuResolverProjectScope
End Class
Friend NotInheritable Class MenuScopeProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuScopeProjectScope
End Class
''' <summary>
''' Another class of this name in ElleFen is a conflict unless one declaration is Partial, which
''' makes the two a single merged class.
''' </summary>
Friend NotInheritable Class MenuSerializerProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuSerializerProjectScope
End Class
Friend NotInheritable Class MenuServiceProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuServiceProjectScope
End Class
Friend NotInheritable Class MenuSetProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuSetProjectScope
End Class
''' <summary>
''' ElleFen sits under the project's root namespace, if one is set, so a full type name used with
''' Type.GetType must include it.
''' </summary>
Friend NotInheritable Class MenuSettingsProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuSettingsProjectScope
End Class
Friend NotInheritable Class MenuSiteProjectScope
    Protected Friend Shared ReadOnly nextVersion As MenuSiteProjectScope
End Class
Friend NotInheritable Class MenuStackProjectScope
    ''' <summary>
    ''' Reflection sees the field as IsInitOnly and finds it only with BindingFlags.NonPublic Or
    ''' BindingFlags.Static, because it is a non-Public Shared field.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuStackProjectScope
End Class
End Namespace
