Namespace ElleFen
''' <summary>
''' Same shape as the Menu.vb types, with the PartitionSettings suffix. Each field refers to its own
''' class only.
''' </summary>
Friend NotInheritable Class MenuEventArgsPartitionSettings
    ''' <summary>
    ''' Protected Friend equals Friend on a sealed class. ReadOnly allows assignment only from an
    ''' initializer or a Shared Sub New of this class, and Nothing is held otherwise.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuEventArgsPartitionSettings
End Class
''' <summary>
''' Friend on the class confines it to this assembly, so a Public signature that uses it in a Public
''' type does not compile.
''' </summary>
Friend NotInheritable Class MenuFactoryPartitionSettings
    ''' <summary>
    ''' Being Shared, the field stores one value for the class as a whole, and all instances see
    ''' that single value.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuFactoryPartitionSettings
End Class
Friend NotInheritable Class MenuHelperPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuHelperPartitionSettings
End Class
''' <summary>
''' The field is typed to this NotInheritable class, so it can hold only a MenuInfoPartitionSettings
''' instance or Nothing.
''' </summary>
Friend NotInheritable Class MenuInfoPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuInfoPartitionSettings
End Class
Friend NotInheritable Class MenuInvokerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuInvokerPartitionSettings
End Class
Friend NotInheritable Class MenuItemAttributePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemAttributePartitionSettings
End Class
Friend NotInheritable Class MenuItemContextPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemContextPartitionSettings
End Class
Friend NotInheritable Class MenuItemConverterPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemConverterPartitionSettings
End Class
Friend NotInheritable Class MenuItemDesignerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemDesignerPartitionSettings
End Class
''' <summary>
''' This class differs from its neighbours only in the declared access of its field, and that shows
''' up under reflection as IsAssembly in place of IsFamilyOrAssembly.
''' </summary>
Friend NotInheritable Class MenuItemDictionaryPartitionSettings
    ''' <summary>
    ''' Declared Friend rather than Protected Friend. On this NotInheritable type the two give
    ''' identical access.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemDictionaryPartitionSettings
End Class
Friend NotInheritable Class MenuItemEditorPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemEditorPartitionSettings
End Class
''' <summary>
''' With no instance fields, objects of this class hold no data, and any two of them differ only by
''' reference identity.
''' </summary>
Friend NotInheritable Class MenuItemFactoryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemFactoryPartitionSettings
End Class
Friend NotInheritable Class MenuItemHelperPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemHelperPartitionSettings
End Class
''' <summary>
''' MenuItemInfoPartitionSettings.nextVersion.nextVersion reads one shared slot twice. The second
''' qualifier is not evaluated, so the chain returns the same reference, and Nothing if the slot is
''' empty, without throwing.
''' </summary>
Friend NotInheritable Class MenuItemInfoPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemInfoPartitionSettings
End Class
Friend NotInheritable Class MenuItemInvokerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemInvokerPartitionSettings
End Class
Friend NotInheritable Class MenuItemLayoutPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemLayoutPartitionSettings
End Class
Friend NotInheritable Class MenuItemListPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemListPartitionSettings
End Class
Friend NotInheritable Class MenuItemLoaderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemLoaderPartitionSettings
End Class
Friend NotInheritable Class MenuItemManagerPartitionSettings
    ''' <summary>
    ''' Friend here and Protected Friend elsewhere give VB callers the same reach. Reflection still
    ''' sees two kinds of field, so code that filters on IsFamilyOrAssembly skips this one.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemManagerPartitionSettings
End Class
Friend NotInheritable Class MenuItemOptionsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemOptionsPartitionSettings
End Class
''' <summary>
''' The class sorts between MenuItemOptionsPartitionSettings and MenuItemProviderPartitionSettings:
''' "MenuItemO" precedes "MenuItemP", and "Pa" precedes "Pr".
''' </summary>
Friend NotInheritable Class MenuItemPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemPartitionSettings
End Class
Friend NotInheritable Class MenuItemProviderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemProviderPartitionSettings
End Class
Friend NotInheritable Class MenuItemQueuePartitionSettings
    ''' <summary>
    ''' Switching this field to Protected Friend would change no VB access, but it would change the
    ''' field attributes that reflection reports.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemQueuePartitionSettings
End Class
Friend NotInheritable Class MenuItemResolverPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemResolverPartitionSettings
End Class
Friend NotInheritable Class MenuItemScopePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemScopePartitionSettings
End Class
Friend NotInheritable Class MenuItemSerializerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemSerializerPartitionSettings
End Class
Friend NotInheritable Class MenuItemServicePartitionSettings
    ''' <summary>
    ''' A read through an instance variable, rather than the class name, compiles with a warning,
    ''' and the instance expression is not evaluated, so a Nothing variable causes no exception.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemServicePartitionSettings
End Class
Friend NotInheritable Class MenuItemSetPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemSetPartitionSettings
End Class
Friend NotInheritable Class MenuItemSettingsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemSettingsPartitionSettings
End Class
Friend NotInheritable Class MenuItemSitePartitionSettings
    ''' <summary>
    ''' The sealed class means this field can refer only to an exact MenuItemSitePartitionSettings
    ''' object or to Nothing.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemSitePartitionSettings
End Class
Friend NotInheritable Class MenuItemStackPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemStackPartitionSettings
End Class
Friend NotInheritable Class MenuItemStreamPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemStreamPartitionSettings
End Class
''' <summary>
''' Check the field with Is Nothing, because = is not defined for this class and would not compile.
''' </summary>
Friend NotInheritable Class MenuItemTablePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemTablePartitionSettings
End Class
Friend NotInheritable Class MenuItemTokenPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemTokenPartitionSettings
End Class
''' <summary>
''' MenuItemTypePartitionSettings and MenuItemTypeProjectScope share a stem but are unrelated
''' classes, so neither converts to the other, even with CType.
''' </summary>
Friend NotInheritable Class MenuItemTypePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuItemTypePartitionSettings
End Class
Friend NotInheritable Class MenuListPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuListPartitionSettings
End Class
Friend NotInheritable Class MenuLoaderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuLoaderPartitionSettings
End Class
Friend NotInheritable Class MenuOptionsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuOptionsPartitionSettings
End Class
''' <summary>
''' "MenuO" sorts before "MenuP", and "Par" before "Pro", so this class falls between
''' MenuOptionsPartitionSettings and MenuProviderPartitionSettings.
''' </summary>
Friend NotInheritable Class MenuPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuPartitionSettings
End Class
Friend NotInheritable Class MenuProviderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuProviderPartitionSettings
End Class
''' <summary>
''' If no Sub New is declared, VB provides a Public parameterless one, and New
''' MenuQueuePartitionSettings() works anywhere in the assembly.
''' </summary>
Friend NotInheritable Class MenuQueuePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuQueuePartitionSettings
End Class
Friend NotInheritable Class MenuResolverPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuResolverPartitionSettings
End Class
Friend NotInheritable Class MenuScopePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuScopePartitionSettings
End Class
''' <summary>
''' The field's type repeats the class name, so a rename has to update both, or the field would
''' point to a different type or fail to resolve.
''' </summary>
Friend NotInheritable Class MenuSerializerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuSerializerPartitionSettings
End Class
Friend NotInheritable Class MenuServicePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuServicePartitionSettings
End Class
Friend NotInheritable Class MenuSetPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuSetPartitionSettings
End Class
''' <summary>
''' Another declaration of this name in ElleFen is a conflict unless one of them carries Partial, in
''' which case the two merge into a single class.
''' </summary>
Friend NotInheritable Class MenuSettingsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuSettingsPartitionSettings
End Class
Friend NotInheritable Class MenuSitePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuSitePartitionSettings
End Class
''' <summary>
''' Since VB ignores case in identifiers, adding a member named NextVersion here would collide with
''' the field, whereas a reflection lookup by name is case-sensitive unless it asks for IgnoreCase.
''' </summary>
Friend NotInheritable Class MenuStackPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As MenuStackPartitionSettings
End Class
End Namespace
