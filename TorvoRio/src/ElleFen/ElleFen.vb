' Declares a flat set of sealed, assembly-internal classes in the ElleFen namespace, each holding
' a Shared ReadOnly field named nextVersion that is typed as its own class. Four of them also hold
' a second field of the same kind, named firstCaption. The classes declare no instance members,
' constructors or methods, so their only state is one static reference slot per field, read by
' whatever code names it. Nothing in these declarations assigns the fields, and because they are
' ReadOnly only an initializer or a Shared Sub New of the owning class could set them. Class names
' join a stem such as Project, Queue or Reference with suffixes like ConditionTable,
' PartitionSettings, ProjectScope and ToolboxLayout.
Imports FirebirdSql.Data.FirebirdClient
Imports System.ServiceModel

Namespace ElleFen
''' <summary>
''' The class is NotInheritable, so no class can derive from it. The Protected part of the field's
''' Protected Friend modifier therefore reaches no code, and the field's effective reach is the same
''' as Friend: any code in this assembly. Because the class itself is Friend, code in other
''' assemblies cannot name it at all.
''' </summary>
Friend NotInheritable Class ProjectLoaderConditionTable
    ''' <summary>
    ''' The field's type is its own class, so reading ProjectLoaderConditionTable.nextVersion yields
    ''' either Nothing or an instance of ProjectLoaderConditionTable. Nothing here sets it, so
    ''' callers should test it with Is Nothing or IsNot Nothing before use. In VB the = operator is
    ''' not defined for class types that lack an operator overload, so writing nextVersion = Nothing
    ''' does not compile, and calling a member through a Nothing reference throws
    ''' NullReferenceException.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As ProjectLoaderConditionTable
End Class
''' <summary>
''' No constructor is declared, so VB supplies a public parameterless one. Code in this assembly can
''' therefore write New ProjectLoaderPartitionSettings(). The new object carries no per-instance
''' data, because the only field is Shared.
''' </summary>
Friend NotInheritable Class ProjectLoaderPartitionSettings
    ''' <summary>
    ''' Shared gives one slot for the whole class, not one per object. For example, creating three
    ''' ProjectLoaderPartitionSettings instances still leaves exactly one nextVersion, and reading
    ''' it through any of those instances reads that same slot.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As ProjectLoaderPartitionSettings
End Class
''' <summary>
''' ProjectLoaderProjectScope and ProjectLoaderConditionTable only share a name stem. Neither
''' declares Inherits, so both derive directly from Object. No conversion exists between them, so a
''' value read from one class's nextVersion cannot be stored in the other's.
''' </summary>
Friend NotInheritable Class ProjectLoaderProjectScope
    ''' <summary>
    ''' ReadOnly limits assignment to this declaration's initializer or a Shared Sub New of this
    ''' same class. An assignment written anywhere else, including from another class in this
    ''' namespace, fails to compile. Changing the value from outside therefore means removing
    ''' ReadOnly or adding a Shared constructor here.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As ProjectLoaderProjectScope
End Class
Friend NotInheritable Class ProjectLoaderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectLoaderToolboxLayout
End Class
''' <summary>
''' ProjectManager is a bare stem class followed by four suffixed classes. Each of the five has its
''' own nextVersion slot of its own type, so setting one of them changes none of the others.
''' </summary>
Friend NotInheritable Class ProjectManager
    Protected Friend Shared ReadOnly nextVersion As ProjectManager
End Class
Friend NotInheritable Class ProjectManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectManagerConditionTable
End Class
Friend NotInheritable Class ProjectManagerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectManagerPartitionSettings
End Class
Friend NotInheritable Class ProjectManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectManagerProjectScope
End Class
Friend NotInheritable Class ProjectManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectManagerToolboxLayout
End Class
''' <summary>
''' The ProjectOptions stem appears here only with suffixes. No bare ProjectOptions class is
''' declared in this file, so code that refers to that exact name is resolved elsewhere, if at all.
''' </summary>
Friend NotInheritable Class ProjectOptionsConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectOptionsConditionTable
End Class
Friend NotInheritable Class ProjectOptionsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectOptionsPartitionSettings
End Class
Friend NotInheritable Class ProjectOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectOptionsProjectScope
End Class
Friend NotInheritable Class ProjectOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectOptionsToolboxLayout
End Class
''' <summary>
''' ProjectPartitionSettings attaches a suffix directly to the Project stem. ProjectProjectScope,
''' two classes below, repeats Project for the same reason and is a distinct class with its own
''' slot.
''' </summary>
Friend NotInheritable Class ProjectPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectPartitionSettings
End Class
Friend NotInheritable Class ProjectProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectProjectScope
End Class
''' <summary>
''' ProjectProvider has no Implements clause or methods, so it fulfils no provider contract by
''' itself. Code that needs provider behaviour cannot get it from this class as declared.
''' </summary>
Friend NotInheritable Class ProjectProvider
    Protected Friend Shared ReadOnly nextVersion As ProjectProvider
End Class
Friend NotInheritable Class ProjectProviderConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectProviderConditionTable
End Class
Friend NotInheritable Class ProjectProviderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectProviderPartitionSettings
End Class
Friend NotInheritable Class ProjectProviderProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectProviderProjectScope
End Class
Friend NotInheritable Class ProjectProviderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectProviderToolboxLayout
End Class
Friend NotInheritable Class ProjectQueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectQueueConditionTable
End Class
Friend NotInheritable Class ProjectQueuePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectQueuePartitionSettings
End Class
Friend NotInheritable Class ProjectQueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectQueueProjectScope
End Class
Friend NotInheritable Class ProjectQueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectQueueToolboxLayout
End Class
Friend NotInheritable Class ProjectResolver
    Protected Friend Shared ReadOnly nextVersion As ProjectResolver
End Class
Friend NotInheritable Class ProjectResolverConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectResolverConditionTable
End Class
Friend NotInheritable Class ProjectResolverPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectResolverPartitionSettings
End Class
Friend NotInheritable Class ProjectResolverProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectResolverProjectScope
End Class
Friend NotInheritable Class ProjectResolverToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectResolverToolboxLayout
End Class
''' <summary>
''' Here ProjectScope acts as the stem rather than the suffix. ProjectScopeProjectScope at the end
''' of this group uses it in both roles, and all four classes in the group are independent of
''' ProjectProjectScope.
''' </summary>
Friend NotInheritable Class ProjectScopeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectScopeConditionTable
End Class
Friend NotInheritable Class ProjectScopePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectScopePartitionSettings
End Class
Friend NotInheritable Class ProjectScopeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectScopeProjectScope
End Class
Friend NotInheritable Class ProjectScopeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectScopeToolboxLayout
End Class
''' <summary>
''' ProjectSerializer is one of four classes with two fields. nextVersion and firstCaption are
''' separate slots of the same type, so assigning one leaves the other at Nothing. Both could refer
''' to the same instance only if a Shared Sub New assigned that instance to each.
''' </summary>
Friend NotInheritable Class ProjectSerializer
    ''' <summary>
    ''' This field uses plain Friend while firstCaption below uses Protected Friend. Because the
    ''' class is NotInheritable, both forms grant the same reach, so swapping the modifiers would
    ''' not change which code can read either field.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ProjectSerializer
    ''' <summary>
    ''' firstCaption follows the same ReadOnly rule as nextVersion. Only an initializer on this line
    ''' or a Shared Sub New of ProjectSerializer can give it a value.
    ''' </summary>
    Protected Friend Shared ReadOnly firstCaption As ProjectSerializer
End Class
Friend NotInheritable Class ProjectSerializerConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectSerializerConditionTable
End Class
Friend NotInheritable Class ProjectSerializerPartitionSettings
    ''' <summary>
    ''' The declared modifiers vary across the file, Friend here and Protected Friend on most
    ''' others. The access that results is identical in every case, so the spelling carries no
    ''' meaning for callers.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ProjectSerializerPartitionSettings
End Class
Friend NotInheritable Class ProjectSerializerProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectSerializerProjectScope
End Class
Friend NotInheritable Class ProjectSerializerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectSerializerToolboxLayout
End Class
''' <summary>
''' ProjectService has no ServiceContract or other attribute and no Inherits clause. Nothing in this
''' declaration makes it a service endpoint.
''' </summary>
Friend NotInheritable Class ProjectService
    Protected Friend Shared ReadOnly nextVersion As ProjectService
End Class
Friend NotInheritable Class ProjectServiceConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectServiceConditionTable
End Class
Friend NotInheritable Class ProjectServicePartitionSettings
    Friend Shared ReadOnly nextVersion As ProjectServicePartitionSettings
End Class
Friend NotInheritable Class ProjectServiceProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectServiceProjectScope
End Class
Friend NotInheritable Class ProjectServiceToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectServiceToolboxLayout
End Class
''' <summary>
''' ProjectSet has no members that hold items, so it stores no set of projects. Its only data is the
''' single Shared reference slot.
''' </summary>
Friend NotInheritable Class ProjectSet
    Friend Shared ReadOnly nextVersion As ProjectSet
End Class
Friend NotInheritable Class ProjectSetConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectSetConditionTable
End Class
Friend NotInheritable Class ProjectSetPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectSetPartitionSettings
End Class
Friend NotInheritable Class ProjectSetProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectSetProjectScope
End Class
Friend NotInheritable Class ProjectSetToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectSetToolboxLayout
End Class
Friend NotInheritable Class ProjectSettingsConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectSettingsConditionTable
End Class
Friend NotInheritable Class ProjectSettingsPartitionSettings
    Friend Shared ReadOnly nextVersion As ProjectSettingsPartitionSettings
End Class
Friend NotInheritable Class ProjectSettingsProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectSettingsProjectScope
End Class
Friend NotInheritable Class ProjectSettingsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectSettingsToolboxLayout
End Class
Friend NotInheritable Class ProjectSiteConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectSiteConditionTable
End Class
Friend NotInheritable Class ProjectSitePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectSitePartitionSettings
End Class
Friend NotInheritable Class ProjectSiteProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectSiteProjectScope
End Class
Friend NotInheritable Class ProjectSiteToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectSiteToolboxLayout
End Class
''' <summary>
''' The ProjectStack stem is followed here by only ConditionTable, ProjectScope and ToolboxLayout
''' variants. This file declares no ProjectStackPartitionSettings.
''' </summary>
Friend NotInheritable Class ProjectStack
    ''' <summary>
    ''' The field is Friend. Any code in this assembly can read ProjectStack.nextVersion, but only
    ''' ProjectStack itself can assign it.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ProjectStack
End Class
Friend NotInheritable Class ProjectStackConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectStackConditionTable
End Class
Friend NotInheritable Class ProjectStackProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectStackProjectScope
End Class
Friend NotInheritable Class ProjectStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectStackToolboxLayout
End Class
Friend NotInheritable Class ProjectStreamConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectStreamConditionTable
End Class
Friend NotInheritable Class ProjectStreamPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectStreamPartitionSettings
End Class
Friend NotInheritable Class ProjectStreamProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectStreamProjectScope
End Class
Friend NotInheritable Class ProjectStreamToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectStreamToolboxLayout
End Class
Friend NotInheritable Class ProjectTableConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectTableConditionTable
End Class
Friend NotInheritable Class ProjectTablePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectTablePartitionSettings
End Class
Friend NotInheritable Class ProjectTableProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectTableProjectScope
End Class
Friend NotInheritable Class ProjectTableToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectTableToolboxLayout
End Class
Friend NotInheritable Class ProjectTokenConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectTokenConditionTable
End Class
Friend NotInheritable Class ProjectTokenPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ProjectTokenPartitionSettings
End Class
Friend NotInheritable Class ProjectTokenProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectTokenProjectScope
End Class
Friend NotInheritable Class ProjectTokenToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectTokenToolboxLayout
End Class
''' <summary>
''' ProjectToolboxLayout sits after ProjectTokenToolboxLayout because the classes are listed in
''' ordinal name order. In VB, declaration order inside a namespace has no effect on name lookup or
''' on initialization, so placing a new class anywhere in the file compiles the same way.
''' </summary>
Friend NotInheritable Class ProjectToolboxLayout
    Friend Shared ReadOnly nextVersion As ProjectToolboxLayout
End Class
''' <summary>
''' ProjectTree holds no nodes or children. As with its neighbours, a single Shared self-typed
''' reference is its whole state.
''' </summary>
Friend NotInheritable Class ProjectTree
    Protected Friend Shared ReadOnly nextVersion As ProjectTree
End Class
Friend NotInheritable Class ProjectTreeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectTreeConditionTable
End Class
Friend NotInheritable Class ProjectTreeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectTreeProjectScope
End Class
Friend NotInheritable Class ProjectTreeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectTreeToolboxLayout
End Class
''' <summary>
''' In VB, code inside the ElleFen namespace that writes ProjectType gets this class, not a member
''' of some other namespace, because names declared in the enclosing namespace are found first. This
''' class and its three suffixed variants carry no type metadata.
''' </summary>
Friend NotInheritable Class ProjectType
    Protected Friend Shared ReadOnly nextVersion As ProjectType
End Class
Friend NotInheritable Class ProjectTypeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ProjectTypeConditionTable
End Class
Friend NotInheritable Class ProjectTypeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ProjectTypeProjectScope
End Class
Friend NotInheritable Class ProjectTypeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ProjectTypeToolboxLayout
End Class
''' <summary>
''' The Queue stem's suffixed classes are QueueConditionTable, QueueProjectScope and
''' QueueToolboxLayout, which appear further down in ordinal order rather than beside this class. No
''' QueuePartitionSettings is declared here.
''' </summary>
Friend NotInheritable Class Queue
    ''' <summary>
    ''' Queue is declared inside the ElleFen namespace. Code in this namespace that writes Queue
    ''' gets this class, while System.Collections.Queue needs its namespace written out in full.
    ''' Queue.nextVersion is Nothing until this class assigns it.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As Queue
End Class
''' <summary>
''' The QueueAttribute stem appears only with suffixes. None of these four classes inherits
''' System.Attribute, so none can be applied as an attribute.
''' </summary>
Friend NotInheritable Class QueueAttributeConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueAttributeConditionTable
End Class
Friend NotInheritable Class QueueAttributePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueAttributePartitionSettings
End Class
Friend NotInheritable Class QueueAttributeProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueAttributeProjectScope
End Class
Friend NotInheritable Class QueueAttributeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueAttributeToolboxLayout
End Class
''' <summary>
''' QueueCollection implements no collection interface and holds no items. Enumerating it or adding
''' to it is not possible with what is declared.
''' </summary>
Friend NotInheritable Class QueueCollection
    Friend Shared ReadOnly nextVersion As QueueCollection
End Class
Friend NotInheritable Class QueueCollectionConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueCollectionConditionTable
End Class
Friend NotInheritable Class QueueCollectionPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueCollectionPartitionSettings
End Class
Friend NotInheritable Class QueueCollectionProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueCollectionProjectScope
End Class
Friend NotInheritable Class QueueCollectionToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueCollectionToolboxLayout
End Class
Friend NotInheritable Class QueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueConditionTable
End Class
''' <summary>
''' QueueContext.nextVersion is plain Friend, while its four suffixed variants below use Protected
''' Friend. As elsewhere in the file, the reach is the same in both cases.
''' </summary>
Friend NotInheritable Class QueueContext
    Friend Shared ReadOnly nextVersion As QueueContext
End Class
Friend NotInheritable Class QueueContextConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueContextConditionTable
End Class
Friend NotInheritable Class QueueContextPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueContextPartitionSettings
End Class
Friend NotInheritable Class QueueContextProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueContextProjectScope
End Class
Friend NotInheritable Class QueueContextToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueContextToolboxLayout
End Class
Friend NotInheritable Class QueueConverter
    Protected Friend Shared ReadOnly nextVersion As QueueConverter
End Class
Friend NotInheritable Class QueueConverterConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueConverterConditionTable
End Class
Friend NotInheritable Class QueueConverterPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueConverterPartitionSettings
End Class
Friend NotInheritable Class QueueConverterProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueConverterProjectScope
End Class
''' <summary>
''' The Friend modifier on QueueConverterToolboxLayout.nextVersion differs from the other
''' QueueConverter classes only in spelling, not in reach.
''' </summary>
Friend NotInheritable Class QueueConverterToolboxLayout
    Friend Shared ReadOnly nextVersion As QueueConverterToolboxLayout
End Class
Friend NotInheritable Class QueueDesigner
    Friend Shared ReadOnly nextVersion As QueueDesigner
End Class
Friend NotInheritable Class QueueDesignerConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueDesignerConditionTable
End Class
Friend NotInheritable Class QueueDesignerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueDesignerPartitionSettings
End Class
Friend NotInheritable Class QueueDesignerProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueDesignerProjectScope
End Class
Friend NotInheritable Class QueueDesignerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueDesignerToolboxLayout
End Class
''' <summary>
''' QueueDictionary holds no keys or values. The name describes no behaviour of this declaration,
''' which has only one Shared reference.
''' </summary>
Friend NotInheritable Class QueueDictionary
    Friend Shared ReadOnly nextVersion As QueueDictionary
End Class
Friend NotInheritable Class QueueDictionaryConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueDictionaryConditionTable
End Class
Friend NotInheritable Class QueueDictionaryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueDictionaryPartitionSettings
End Class
Friend NotInheritable Class QueueDictionaryProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueDictionaryProjectScope
End Class
Friend NotInheritable Class QueueDictionaryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueDictionaryToolboxLayout
End Class
Friend NotInheritable Class QueueEditor
    Protected Friend Shared ReadOnly nextVersion As QueueEditor
End Class
Friend NotInheritable Class QueueEditorConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueEditorConditionTable
End Class
Friend NotInheritable Class QueueEditorPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueEditorPartitionSettings
End Class
Friend NotInheritable Class QueueEditorProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueEditorProjectScope
End Class
Friend NotInheritable Class QueueEditorToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueEditorToolboxLayout
End Class
''' <summary>
''' QueueEventArgs has no Inherits clause, so its base is Object, not System.EventArgs. An instance
''' cannot be passed where an EventArgs parameter is expected without a conversion, and none is
''' declared.
''' </summary>
Friend NotInheritable Class QueueEventArgs
    Protected Friend Shared ReadOnly nextVersion As QueueEventArgs
End Class
Friend NotInheritable Class QueueEventArgsConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueEventArgsConditionTable
End Class
Friend NotInheritable Class QueueEventArgsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueEventArgsPartitionSettings
End Class
Friend NotInheritable Class QueueEventArgsProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueEventArgsProjectScope
End Class
Friend NotInheritable Class QueueEventArgsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueEventArgsToolboxLayout
End Class
''' <summary>
''' QueueFactory pairs a Friend nextVersion with a Protected Friend firstCaption, the same split as
''' ProjectSerializer. It has no method that creates anything, so New QueueFactory() is the only way
''' to get an instance.
''' </summary>
Friend NotInheritable Class QueueFactory
    Friend Shared ReadOnly nextVersion As QueueFactory
    Protected Friend Shared ReadOnly firstCaption As QueueFactory
End Class
Friend NotInheritable Class QueueFactoryConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueFactoryConditionTable
End Class
Friend NotInheritable Class QueueFactoryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueFactoryPartitionSettings
End Class
Friend NotInheritable Class QueueFactoryProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueFactoryProjectScope
End Class
Friend NotInheritable Class QueueFactoryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueFactoryToolboxLayout
End Class
Friend NotInheritable Class QueueHelperConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueHelperConditionTable
End Class
Friend NotInheritable Class QueueHelperPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueHelperPartitionSettings
End Class
Friend NotInheritable Class QueueHelperProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueHelperProjectScope
End Class
Friend NotInheritable Class QueueHelperToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueHelperToolboxLayout
End Class
Friend NotInheritable Class QueueInfoConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueInfoConditionTable
End Class
Friend NotInheritable Class QueueInfoPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueInfoPartitionSettings
End Class
Friend NotInheritable Class QueueInfoProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueInfoProjectScope
End Class
Friend NotInheritable Class QueueInfoToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueInfoToolboxLayout
End Class
Friend NotInheritable Class QueueInvokerConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueInvokerConditionTable
End Class
Friend NotInheritable Class QueueInvokerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueInvokerPartitionSettings
End Class
Friend NotInheritable Class QueueInvokerProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueInvokerProjectScope
End Class
Friend NotInheritable Class QueueInvokerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueInvokerToolboxLayout
End Class
''' <summary>
''' QueueLayout reverses the modifier split: nextVersion is Protected Friend and firstCaption is
''' Friend. Since the class is NotInheritable, both fields are still readable from anywhere in this
''' assembly.
''' </summary>
Friend NotInheritable Class QueueLayout
    Protected Friend Shared ReadOnly nextVersion As QueueLayout
    Friend Shared ReadOnly firstCaption As QueueLayout
End Class
Friend NotInheritable Class QueueLayoutConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueLayoutConditionTable
End Class
Friend NotInheritable Class QueueLayoutPartitionSettings
    Friend Shared ReadOnly nextVersion As QueueLayoutPartitionSettings
End Class
Friend NotInheritable Class QueueLayoutProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueLayoutProjectScope
End Class
Friend NotInheritable Class QueueLayoutToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueLayoutToolboxLayout
End Class
Friend NotInheritable Class QueueListConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueListConditionTable
End Class
Friend NotInheritable Class QueueListPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueListPartitionSettings
End Class
Friend NotInheritable Class QueueListProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueListProjectScope
End Class
Friend NotInheritable Class QueueListToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueListToolboxLayout
End Class
''' <summary>
''' The QueueLoader stem has ConditionTable, ProjectScope and ToolboxLayout variants but no
''' PartitionSettings variant in this file, the same pattern as ProjectStack, ProjectTree and
''' ProjectType.
''' </summary>
Friend NotInheritable Class QueueLoader
    Protected Friend Shared ReadOnly nextVersion As QueueLoader
End Class
Friend NotInheritable Class QueueLoaderConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueLoaderConditionTable
End Class
Friend NotInheritable Class QueueLoaderProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueLoaderProjectScope
End Class
Friend NotInheritable Class QueueLoaderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueLoaderToolboxLayout
End Class
''' <summary>
''' QueueManager is the fourth two-field class. Its nextVersion is Friend and its firstCaption is
''' Protected Friend, and the two slots are set independently.
''' </summary>
Friend NotInheritable Class QueueManager
    Friend Shared ReadOnly nextVersion As QueueManager
    Protected Friend Shared ReadOnly firstCaption As QueueManager
End Class
Friend NotInheritable Class QueueManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueManagerConditionTable
End Class
Friend NotInheritable Class QueueManagerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueManagerPartitionSettings
End Class
Friend NotInheritable Class QueueManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueManagerProjectScope
End Class
Friend NotInheritable Class QueueManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueManagerToolboxLayout
End Class
''' <summary>
''' QueueOptions is followed by three variants. This file declares no QueueOptionsPartitionSettings.
''' </summary>
Friend NotInheritable Class QueueOptions
    Protected Friend Shared ReadOnly nextVersion As QueueOptions
End Class
Friend NotInheritable Class QueueOptionsConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueOptionsConditionTable
End Class
Friend NotInheritable Class QueueOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueOptionsProjectScope
End Class
Friend NotInheritable Class QueueOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueOptionsToolboxLayout
End Class
Friend NotInheritable Class QueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueProjectScope
End Class
Friend NotInheritable Class QueueProvider
    Protected Friend Shared ReadOnly nextVersion As QueueProvider
End Class
Friend NotInheritable Class QueueProviderConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueProviderConditionTable
End Class
Friend NotInheritable Class QueueProviderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueProviderPartitionSettings
End Class
Friend NotInheritable Class QueueProviderProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueProviderProjectScope
End Class
Friend NotInheritable Class QueueProviderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueProviderToolboxLayout
End Class
''' <summary>
''' QueueQueue repeats the stem, and it is unrelated by type to both Queue and
''' ProjectQueueConditionTable. Its slot holds only a QueueQueue or Nothing.
''' </summary>
Friend NotInheritable Class QueueQueue
    Protected Friend Shared ReadOnly nextVersion As QueueQueue
End Class
Friend NotInheritable Class QueueQueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueQueueConditionTable
End Class
Friend NotInheritable Class QueueQueuePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueQueuePartitionSettings
End Class
Friend NotInheritable Class QueueQueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueQueueProjectScope
End Class
Friend NotInheritable Class QueueQueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueQueueToolboxLayout
End Class
Friend NotInheritable Class QueueResolverConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueResolverConditionTable
End Class
Friend NotInheritable Class QueueResolverPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueResolverPartitionSettings
End Class
Friend NotInheritable Class QueueResolverProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueResolverProjectScope
End Class
Friend NotInheritable Class QueueResolverToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueResolverToolboxLayout
End Class
''' <summary>
''' QueueScope and QueueProjectScope are separate classes with separate slots. A QueueScope value
''' cannot be assigned to QueueProjectScope.nextVersion because the two types share no base other
''' than Object.
''' </summary>
Friend NotInheritable Class QueueScope
    Protected Friend Shared ReadOnly nextVersion As QueueScope
End Class
Friend NotInheritable Class QueueScopeConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueScopeConditionTable
End Class
Friend NotInheritable Class QueueScopePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueScopePartitionSettings
End Class
Friend NotInheritable Class QueueScopeProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueScopeProjectScope
End Class
Friend NotInheritable Class QueueScopeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueScopeToolboxLayout
End Class
Friend NotInheritable Class QueueSerializer
    Protected Friend Shared ReadOnly nextVersion As QueueSerializer
End Class
Friend NotInheritable Class QueueSerializerConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueSerializerConditionTable
End Class
Friend NotInheritable Class QueueSerializerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueSerializerPartitionSettings
End Class
Friend NotInheritable Class QueueSerializerProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueSerializerProjectScope
End Class
Friend NotInheritable Class QueueSerializerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueSerializerToolboxLayout
End Class
Friend NotInheritable Class QueueService
    Protected Friend Shared ReadOnly nextVersion As QueueService
End Class
Friend NotInheritable Class QueueServiceConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueServiceConditionTable
End Class
Friend NotInheritable Class QueueServicePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueServicePartitionSettings
End Class
Friend NotInheritable Class QueueServiceProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueServiceProjectScope
End Class
Friend NotInheritable Class QueueServiceToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueServiceToolboxLayout
End Class
Friend NotInheritable Class QueueSet
    Protected Friend Shared ReadOnly nextVersion As QueueSet
End Class
Friend NotInheritable Class QueueSetConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueSetConditionTable
End Class
Friend NotInheritable Class QueueSetPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueSetPartitionSettings
End Class
Friend NotInheritable Class QueueSetProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueSetProjectScope
End Class
Friend NotInheritable Class QueueSetToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueSetToolboxLayout
End Class
''' <summary>
''' QueueSettingsPartitionSettings, below, joins two Settings-named parts as it stands. It is a
''' distinct class from QueueSettings and from QueuePartitionSettings, the latter of which is not
''' declared in this file.
''' </summary>
Friend NotInheritable Class QueueSettings
    Protected Friend Shared ReadOnly nextVersion As QueueSettings
End Class
Friend NotInheritable Class QueueSettingsConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueSettingsConditionTable
End Class
Friend NotInheritable Class QueueSettingsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueSettingsPartitionSettings
End Class
Friend NotInheritable Class QueueSettingsProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueSettingsProjectScope
End Class
Friend NotInheritable Class QueueSettingsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueSettingsToolboxLayout
End Class
Friend NotInheritable Class QueueSite
    Protected Friend Shared ReadOnly nextVersion As QueueSite
End Class
Friend NotInheritable Class QueueSiteConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueSiteConditionTable
End Class
Friend NotInheritable Class QueueSitePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueSitePartitionSettings
End Class
Friend NotInheritable Class QueueSiteProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueSiteProjectScope
End Class
Friend NotInheritable Class QueueSiteToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueSiteToolboxLayout
End Class
''' <summary>
''' QueueStack has no push or pop members and no storage beyond its Shared field.
''' </summary>
Friend NotInheritable Class QueueStack
    Protected Friend Shared ReadOnly nextVersion As QueueStack
End Class
Friend NotInheritable Class QueueStackConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueStackConditionTable
End Class
Friend NotInheritable Class QueueStackPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueStackPartitionSettings
End Class
Friend NotInheritable Class QueueStackProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueStackProjectScope
End Class
Friend NotInheritable Class QueueStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueStackToolboxLayout
End Class
''' <summary>
''' QueueStream does not inherit System.IO.Stream, so it cannot be read from, written to, or passed
''' where a Stream is expected.
''' </summary>
Friend NotInheritable Class QueueStream
    Protected Friend Shared ReadOnly nextVersion As QueueStream
End Class
Friend NotInheritable Class QueueStreamConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueStreamConditionTable
End Class
Friend NotInheritable Class QueueStreamPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueStreamPartitionSettings
End Class
Friend NotInheritable Class QueueStreamProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueStreamProjectScope
End Class
Friend NotInheritable Class QueueStreamToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueStreamToolboxLayout
End Class
Friend NotInheritable Class QueueTableConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueTableConditionTable
End Class
Friend NotInheritable Class QueueTablePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueTablePartitionSettings
End Class
Friend NotInheritable Class QueueTableProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueTableProjectScope
End Class
Friend NotInheritable Class QueueTableToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueTableToolboxLayout
End Class
Friend NotInheritable Class QueueToken
    Protected Friend Shared ReadOnly nextVersion As QueueToken
End Class
Friend NotInheritable Class QueueTokenConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueTokenConditionTable
End Class
Friend NotInheritable Class QueueTokenPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueTokenPartitionSettings
End Class
Friend NotInheritable Class QueueTokenProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueTokenProjectScope
End Class
Friend NotInheritable Class QueueTokenToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueTokenToolboxLayout
End Class
Friend NotInheritable Class QueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueToolboxLayout
End Class
Friend NotInheritable Class QueueTree
    Protected Friend Shared ReadOnly nextVersion As QueueTree
End Class
Friend NotInheritable Class QueueTreeConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueTreeConditionTable
End Class
Friend NotInheritable Class QueueTreePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As QueueTreePartitionSettings
End Class
Friend NotInheritable Class QueueTreeProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueTreeProjectScope
End Class
Friend NotInheritable Class QueueTreeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueTreeToolboxLayout
End Class
''' <summary>
''' QueueType is the last Queue stem in this file. Its PartitionSettings variant uses plain Friend
''' on its field, while the other QueueType classes use Protected Friend.
''' </summary>
Friend NotInheritable Class QueueType
    Protected Friend Shared ReadOnly nextVersion As QueueType
End Class
Friend NotInheritable Class QueueTypeConditionTable
    Protected Friend Shared ReadOnly nextVersion As QueueTypeConditionTable
End Class
Friend NotInheritable Class QueueTypePartitionSettings
    Friend Shared ReadOnly nextVersion As QueueTypePartitionSettings
End Class
Friend NotInheritable Class QueueTypeProjectScope
    Protected Friend Shared ReadOnly nextVersion As QueueTypeProjectScope
End Class
Friend NotInheritable Class QueueTypeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As QueueTypeToolboxLayout
End Class
''' <summary>
''' ReferenceAttribute has no Inherits System.Attribute, so writing it in angle brackets on a
''' declaration does not compile. It has ConditionTable, ProjectScope and ToolboxLayout variants,
''' and no PartitionSettings variant is declared here.
''' </summary>
Friend NotInheritable Class ReferenceAttribute
    Protected Friend Shared ReadOnly nextVersion As ReferenceAttribute
End Class
Friend NotInheritable Class ReferenceAttributeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ReferenceAttributeConditionTable
End Class
Friend NotInheritable Class ReferenceAttributeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ReferenceAttributeProjectScope
End Class
Friend NotInheritable Class ReferenceAttributeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ReferenceAttributeToolboxLayout
End Class
Friend NotInheritable Class ReferenceCollectionConditionTable
    Protected Friend Shared ReadOnly nextVersion As ReferenceCollectionConditionTable
End Class
Friend NotInheritable Class ReferenceCollectionPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ReferenceCollectionPartitionSettings
End Class
Friend NotInheritable Class ReferenceCollectionProjectScope
    Protected Friend Shared ReadOnly nextVersion As ReferenceCollectionProjectScope
End Class
Friend NotInheritable Class ReferenceCollectionToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ReferenceCollectionToolboxLayout
End Class
''' <summary>
''' The bare Reference stem appears in this file only as ReferenceConditionTable. No plain Reference
''' class and no other Reference-suffixed variant are declared here.
''' </summary>
Friend NotInheritable Class ReferenceConditionTable
    Protected Friend Shared ReadOnly nextVersion As ReferenceConditionTable
End Class
''' <summary>
''' ReferenceContext has a bare class and four variants. Its PartitionSettings variant uses plain
''' Friend, and the reach is the same as the Protected Friend fields around it.
''' </summary>
Friend NotInheritable Class ReferenceContext
    Protected Friend Shared ReadOnly nextVersion As ReferenceContext
End Class
Friend NotInheritable Class ReferenceContextConditionTable
    Protected Friend Shared ReadOnly nextVersion As ReferenceContextConditionTable
End Class
Friend NotInheritable Class ReferenceContextPartitionSettings
    Friend Shared ReadOnly nextVersion As ReferenceContextPartitionSettings
End Class
Friend NotInheritable Class ReferenceContextProjectScope
    Protected Friend Shared ReadOnly nextVersion As ReferenceContextProjectScope
End Class
Friend NotInheritable Class ReferenceContextToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ReferenceContextToolboxLayout
End Class
Friend NotInheritable Class ReferenceConverterConditionTable
    Protected Friend Shared ReadOnly nextVersion As ReferenceConverterConditionTable
End Class
Friend NotInheritable Class ReferenceConverterPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ReferenceConverterPartitionSettings
End Class
Friend NotInheritable Class ReferenceConverterProjectScope
    Protected Friend Shared ReadOnly nextVersion As ReferenceConverterProjectScope
End Class
Friend NotInheritable Class ReferenceConverterToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ReferenceConverterToolboxLayout
End Class
Friend NotInheritable Class ReferenceDesignerConditionTable
    Protected Friend Shared ReadOnly nextVersion As ReferenceDesignerConditionTable
End Class
Friend NotInheritable Class ReferenceDesignerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ReferenceDesignerPartitionSettings
End Class
Friend NotInheritable Class ReferenceDesignerProjectScope
    Protected Friend Shared ReadOnly nextVersion As ReferenceDesignerProjectScope
End Class
''' <summary>
''' ReferenceDesignerToolboxLayout is the last class before End Namespace. Like every class above
''' it, its one field can be set only from inside this class.
''' </summary>
Friend NotInheritable Class ReferenceDesignerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ReferenceDesignerToolboxLayout
End Class
End Namespace
