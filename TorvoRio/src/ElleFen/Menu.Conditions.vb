Namespace ElleFen
''' <summary>
''' Same shape as the Menu.vb types, with the ConditionTable suffix. Each field holds a reference to
''' its own class, not to the Menu.vb type of the similar name.
''' </summary>
Friend NotInheritable Class MenuEventArgsConditionTable
    ''' <summary>
    ''' Protected Friend reaches no further than Friend here, because nothing can derive from the
    ''' class. The Shared ReadOnly field is writable only from an initializer or this class's Shared
    ''' Sub New, and is Nothing otherwise.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuEventArgsConditionTable
End Class
''' <summary>
''' Each class in this file is Friend, so only code in the same assembly can name it, and a Public
''' member of a Public type cannot use it in its signature.
''' </summary>
Friend NotInheritable Class MenuFactoryConditionTable
    ''' <summary>
    ''' Being Shared, the field has one slot per class, not one per instance, so every instance and
    ''' every caller reads the same value.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuFactoryConditionTable
End Class
Friend NotInheritable Class MenuHelperConditionTable
    ''' <summary>
    ''' Because the class is NotInheritable, this field can hold only an instance of exactly
    ''' MenuHelperConditionTable or Nothing, never an object of a derived type.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuHelperConditionTable
End Class
Friend NotInheritable Class MenuInfoConditionTable
    ''' <summary>
    ''' Outside this class the field has to be qualified, as in MenuInfoConditionTable.nextVersion,
    ''' because every class in the file declares a field of the same name.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuInfoConditionTable
End Class
Friend NotInheritable Class MenuInvokerConditionTable
    ''' <summary>
    ''' Reading it through an instance variable draws a warning that the qualifying expression will
    ''' not be evaluated, so a variable that holds Nothing does not throw on this read.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuInvokerConditionTable
End Class
''' <summary>
''' Reflection reports the field below as IsAssembly, while the Protected Friend fields around it
''' report IsFamilyOrAssembly, even though VB code sees no difference in reach.
''' </summary>
Friend NotInheritable Class MenuItemAttributeConditionTable
    ''' <summary>
    ''' Friend rather than Protected Friend. The access is the same, because the class cannot be
    ''' inherited.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemAttributeConditionTable
End Class
Friend NotInheritable Class MenuItemCollectionConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemCollectionConditionTable
End Class
''' <summary>
''' This class sits where its full name sorts alphabetically: "MenuItemColl" comes before
''' "MenuItemCond", which comes before "MenuItemCont".
''' </summary>
Friend NotInheritable Class MenuItemConditionTable
    ''' <summary>
    ''' Test the value with Is Nothing or IsNot Nothing, because comparing with = does not compile
    ''' for a class that defines no = operator.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuItemConditionTable
End Class
Friend NotInheritable Class MenuItemContextConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemContextConditionTable
End Class
Friend NotInheritable Class MenuItemConverterConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemConverterConditionTable
End Class
Friend NotInheritable Class MenuItemDesignerConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemDesignerConditionTable
End Class
Friend NotInheritable Class MenuItemDictionaryConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemDictionaryConditionTable
End Class
''' <summary>
''' If the class declares no Sub New, VB supplies a Public parameterless one, so New
''' MenuItemEditorConditionTable() compiles anywhere in the assembly.
''' </summary>
Friend NotInheritable Class MenuItemEditorConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemEditorConditionTable
End Class
''' <summary>
''' The class declares no instance fields, so its instances carry no state of their own and differ
''' only by reference.
''' </summary>
Friend NotInheritable Class MenuItemEventArgsConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemEventArgsConditionTable
End Class
Friend NotInheritable Class MenuItemFactoryConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemFactoryConditionTable
End Class
''' <summary>
''' Since the field belongs to the type, MenuItemHelperConditionTable.nextVersion.nextVersion reads
''' the same slot twice. The second read goes through an instance, which is not evaluated, so it
''' returns the same reference and does not throw even when the first read is Nothing.
''' </summary>
Friend NotInheritable Class MenuItemHelperConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemHelperConditionTable
End Class
Friend NotInheritable Class MenuItemInfoConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemInfoConditionTable
End Class
Friend NotInheritable Class MenuItemInvokerConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemInvokerConditionTable
End Class
''' <summary>
''' This class and MenuLayoutConditionTable are unrelated types, so assigning one to a variable of
''' the other, or passing one to CType for the other, is a compile error.
''' </summary>
Friend NotInheritable Class MenuItemLayoutConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemLayoutConditionTable
End Class
Friend NotInheritable Class MenuItemListConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemListConditionTable
End Class
Friend NotInheritable Class MenuItemLoaderConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemLoaderConditionTable
End Class
Friend NotInheritable Class MenuItemManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemManagerConditionTable
End Class
Friend NotInheritable Class MenuItemOptionsConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemOptionsConditionTable
End Class
Friend NotInheritable Class MenuItemProviderConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemProviderConditionTable
End Class
''' <summary>
''' Renaming this class means renaming its field's type as well, because the declaration names the
''' class itself, and a stale name would resolve to another type or not at all.
''' </summary>
Friend NotInheritable Class MenuItemQueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemQueueConditionTable
End Class
Friend NotInheritable Class MenuItemResolverConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemResolverConditionTable
End Class
Friend NotInheritable Class MenuItemScopeConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemScopeConditionTable
End Class
Friend NotInheritable Class MenuItemSerializerConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemSerializerConditionTable
End Class
Friend NotInheritable Class MenuItemServiceConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemServiceConditionTable
End Class
Friend NotInheritable Class MenuItemSetConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemSetConditionTable
End Class
Friend NotInheritable Class MenuItemSettingsConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemSettingsConditionTable
End Class
Friend NotInheritable Class MenuItemSiteConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemSiteConditionTable
End Class
''' <summary>
''' VB identifiers are case-insensitive, so a new member spelled NextVersion in this class would
''' clash with the field.
''' </summary>
Friend NotInheritable Class MenuItemStackConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemStackConditionTable
End Class
Friend NotInheritable Class MenuItemStreamConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemStreamConditionTable
End Class
Friend NotInheritable Class MenuItemTableConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemTableConditionTable
End Class
Friend NotInheritable Class MenuItemTokenConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemTokenConditionTable
End Class
''' <summary>
''' Namespace ElleFen is relative to the project's root namespace, if one is set, so a full name
''' passed to Type.GetType must carry that prefix.
''' </summary>
Friend NotInheritable Class MenuItemTreeConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemTreeConditionTable
End Class
Friend NotInheritable Class MenuItemTypeConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuItemTypeConditionTable
End Class
Friend NotInheritable Class MenuLayoutConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuLayoutConditionTable
End Class
Friend NotInheritable Class MenuListConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuListConditionTable
End Class
Friend NotInheritable Class MenuLoaderConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuLoaderConditionTable
End Class
Friend NotInheritable Class MenuManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuManagerConditionTable
End Class
Friend NotInheritable Class MenuOptionsConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuOptionsConditionTable
End Class
Friend NotInheritable Class MenuProviderConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuProviderConditionTable
End Class
''' <summary>
''' A second class of this name in ElleFen conflicts at compile time unless one of the two
''' declarations is marked Partial, in which case they merge into one class.
''' </summary>
Friend NotInheritable Class MenuQueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuQueueConditionTable
End Class
Friend NotInheritable Class MenuResolverConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuResolverConditionTable
End Class
Friend NotInheritable Class MenuScopeConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuScopeConditionTable
End Class
Friend NotInheritable Class MenuSerializerConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuSerializerConditionTable
End Class
''' <summary>
''' Reflection reports IsInitOnly as True for this ReadOnly field, and finds it only with
''' BindingFlags.NonPublic Or BindingFlags.Static, because it is neither Public nor an instance
''' member.
''' </summary>
Friend NotInheritable Class MenuServiceConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuServiceConditionTable
End Class
Friend NotInheritable Class MenuSetConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuSetConditionTable
End Class
Friend NotInheritable Class MenuSettingsConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuSettingsConditionTable
End Class
Friend NotInheritable Class MenuSiteConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuSiteConditionTable
End Class
Friend NotInheritable Class MenuStackConditionTable
    Protected Friend Shared ReadOnly nextVersion As MenuStackConditionTable
End Class
Friend NotInheritable Class MenuStreamConditionTable
    ''' <summary>
    ''' Inside the class the field can be written as bare nextVersion, but Me.nextVersion draws the
    ''' same warning as any other read of a Shared member through an instance.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuStreamConditionTable
End Class
End Namespace
