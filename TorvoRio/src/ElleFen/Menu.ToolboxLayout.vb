Namespace ElleFen
''' <summary>
''' The field in each class of this file is typed to the class itself, not to the Menu.vb type whose
''' name it extends. The two therefore hold separate, unrelated references.
''' </summary>
Friend NotInheritable Class MenuEventArgsToolboxLayout
    ''' <summary>
    ''' Protected Friend adds nothing over Friend on a sealed type. ReadOnly limits writes to an
    ''' initializer or a Shared Sub New of this class, and without either the value is Nothing.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuEventArgsToolboxLayout
End Class
''' <summary>
''' As a Friend class it can be named only inside this assembly, and a Public member of a Public
''' type cannot expose it.
''' </summary>
Friend NotInheritable Class MenuFactoryToolboxLayout
    ''' <summary>
    ''' The Shared field is one slot for the whole class, so an assignment made by a Shared Sub New,
    ''' if there is one, is seen through every instance.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuFactoryToolboxLayout
End Class
Friend NotInheritable Class MenuHelperToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuHelperToolboxLayout
End Class
''' <summary>
''' Every class in this file uses the field name nextVersion, so code outside a class must qualify
''' it, as in MenuInfoToolboxLayout.nextVersion.
''' </summary>
Friend NotInheritable Class MenuInfoToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuInfoToolboxLayout
End Class
Friend NotInheritable Class MenuInvokerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuInvokerToolboxLayout
End Class
Friend NotInheritable Class MenuItemAttributeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemAttributeToolboxLayout
End Class
''' <summary>
''' "MenuItemAttr" sorts before "MenuItemColl", which sorts before "MenuItemCont", so this class
''' follows the Attribute one and precedes the Context one.
''' </summary>
Friend NotInheritable Class MenuItemCollectionToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemCollectionToolboxLayout
End Class
Friend NotInheritable Class MenuItemContextToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemContextToolboxLayout
End Class
Friend NotInheritable Class MenuItemConverterToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemConverterToolboxLayout
End Class
Friend NotInheritable Class MenuItemDesignerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemDesignerToolboxLayout
End Class
Friend NotInheritable Class MenuItemDictionaryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemDictionaryToolboxLayout
End Class
''' <summary>
''' Apart from its field being Friend, this class matches its neighbours, and the only visible
''' effect is under reflection, where the field reports IsAssembly.
''' </summary>
Friend NotInheritable Class MenuItemEditorToolboxLayout
    ''' <summary>
    ''' Friend rather than Protected Friend, which gives the same reach on a NotInheritable class.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemEditorToolboxLayout
End Class
Friend NotInheritable Class MenuItemEventArgsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemEventArgsToolboxLayout
End Class
Friend NotInheritable Class MenuItemFactoryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemFactoryToolboxLayout
End Class
''' <summary>
''' With the field belonging to the type, MenuItemHelperToolboxLayout.nextVersion.nextVersion reads
''' the same slot twice, and the unevaluated second qualifier means it returns that same reference,
''' or Nothing, with no exception.
''' </summary>
Friend NotInheritable Class MenuItemHelperToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemHelperToolboxLayout
End Class
Friend NotInheritable Class MenuItemInfoToolboxLayout
    ''' <summary>
    ''' This Friend field has the same reach in VB as its Protected Friend neighbours, but a
    ''' reflection filter on IsFamilyOrAssembly would not include it.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemInfoToolboxLayout
End Class
Friend NotInheritable Class MenuItemInvokerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemInvokerToolboxLayout
End Class
Friend NotInheritable Class MenuItemLayoutToolboxLayout
    ''' <summary>
    ''' Switching this field to Protected Friend would leave VB access unchanged and alter only the
    ''' access attributes that reflection reads.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemLayoutToolboxLayout
End Class
Friend NotInheritable Class MenuItemListToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemListToolboxLayout
End Class
''' <summary>
''' The class declares no instance fields, so objects of it store nothing and are distinguished only
''' by reference identity.
''' </summary>
Friend NotInheritable Class MenuItemLoaderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemLoaderToolboxLayout
End Class
Friend NotInheritable Class MenuItemManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemManagerToolboxLayout
End Class
Friend NotInheritable Class MenuItemOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemOptionsToolboxLayout
End Class
Friend NotInheritable Class MenuItemProviderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemProviderToolboxLayout
End Class
''' <summary>
''' Use Is Nothing to check the field, because = is not defined between instances of this class and
''' would fail to compile.
''' </summary>
Friend NotInheritable Class MenuItemQueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemQueueToolboxLayout
End Class
Friend NotInheritable Class MenuItemResolverToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemResolverToolboxLayout
End Class
Friend NotInheritable Class MenuItemScopeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemScopeToolboxLayout
End Class
Friend NotInheritable Class MenuItemSerializerToolboxLayout
    ''' <summary>
    ''' The field below is Friend, so code elsewhere in the assembly reads it as
    ''' MenuItemSerializerToolboxLayout.nextVersion, just as it reads the Protected Friend fields.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuItemSerializerToolboxLayout
End Class
Friend NotInheritable Class MenuItemServiceToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemServiceToolboxLayout
End Class
Friend NotInheritable Class MenuItemSetToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemSetToolboxLayout
End Class
''' <summary>
''' Reading the field through an instance draws a warning and leaves the instance expression
''' unevaluated, so a variable holding Nothing does not throw.
''' </summary>
Friend NotInheritable Class MenuItemSettingsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemSettingsToolboxLayout
End Class
Friend NotInheritable Class MenuItemSiteToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemSiteToolboxLayout
End Class
Friend NotInheritable Class MenuItemStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemStackToolboxLayout
End Class
Friend NotInheritable Class MenuItemStreamToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemStreamToolboxLayout
End Class
Friend NotInheritable Class MenuItemTableToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemTableToolboxLayout
End Class
Friend NotInheritable Class MenuItemTokenToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemTokenToolboxLayout
End Class
''' <summary>
''' Same pattern as the rest of this file. The name is only the Menu.vb name MenuItem with the
''' suffix appended, and nothing in this declaration links the two types.
''' </summary>
Friend NotInheritable Class MenuItemToolboxLayout
    ''' <summary>
    ''' "MenuItemTok" precedes "MenuItemToo", which precedes "MenuItemTr", so this class falls
    ''' between the Token and Tree classes.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As MenuItemToolboxLayout
End Class
Friend NotInheritable Class MenuItemTreeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemTreeToolboxLayout
End Class
''' <summary>
''' MenuItemTypeToolboxLayout and MenuItemTypeProjectScope are unrelated classes, so neither can be
''' assigned or converted with CType to the other.
''' </summary>
Friend NotInheritable Class MenuItemTypeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuItemTypeToolboxLayout
End Class
Friend NotInheritable Class MenuLayoutToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuLayoutToolboxLayout
End Class
Friend NotInheritable Class MenuListToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuListToolboxLayout
End Class
''' <summary>
''' If no Sub New is declared for the class, VB provides a Public parameterless one, so New
''' MenuLoaderToolboxLayout() compiles anywhere in the assembly.
''' </summary>
Friend NotInheritable Class MenuLoaderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuLoaderToolboxLayout
End Class
Friend NotInheritable Class MenuManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuManagerToolboxLayout
End Class
Friend NotInheritable Class MenuOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuOptionsToolboxLayout
End Class
Friend NotInheritable Class MenuProviderToolboxLayout
    ''' <summary>
    ''' Because the class is NotInheritable, this Friend field can hold only a
    ''' MenuProviderToolboxLayout object or Nothing.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As MenuProviderToolboxLayout
End Class
Friend NotInheritable Class MenuQueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuQueueToolboxLayout
End Class
Friend NotInheritable Class MenuResolverToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuResolverToolboxLayout
End Class
''' <summary>
''' Renaming this class must include the field's type, which repeats the class name, or the field
''' would resolve to another type or not at all.
''' </summary>
Friend NotInheritable Class MenuScopeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuScopeToolboxLayout
End Class
Friend NotInheritable Class MenuSerializerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuSerializerToolboxLayout
End Class
Friend NotInheritable Class MenuServiceToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuServiceToolboxLayout
End Class
''' <summary>
''' A second declaration of this name in ElleFen conflicts unless one of them is Partial, and with
''' Partial the declarations merge into one class.
''' </summary>
Friend NotInheritable Class MenuSetToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuSetToolboxLayout
End Class
Friend NotInheritable Class MenuSettingsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuSettingsToolboxLayout
End Class
Friend NotInheritable Class MenuSiteToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuSiteToolboxLayout
End Class
''' <summary>
''' VB name lookup ignores case, so adding a member named NextVersion here would clash, while
''' GetField("nextVersion", ...) matches case exactly unless it is given IgnoreCase.
''' </summary>
Friend NotInheritable Class MenuStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As MenuStackToolboxLayout
End Class
End Namespace
