' Declares a flat set of NotInheritable, Friend classes, each holding one Shared ReadOnly field
' named nextVersion whose type is the class itself. No class has methods, constructors,
' initializers or a base type other than Object, so no data or control passes between them and no
' call order applies. Every field lacks both an initializer and a Shared constructor, so each
' reads as Nothing. Some fields are plain Friend and the rest Protected Friend, which in a class
' that cannot be inherited reach exactly the same code.
Namespace ElleFen
''' <summary>
''' Both files declare types into ElleFen and none of these classes is marked Partial. Reusing a
''' name from either file is therefore a duplicate declaration and fails to compile.
''' </summary>
Friend NotInheritable Class SolutionDesignerPartitionSettings
    ''' <summary>
    ''' ReadOnly lets only an initializer on this line, or a Shared Sub New inside this class,
    ''' assign the field. An assignment from any other class fails to compile, even from one in
    ''' ElleFen. With neither present, the field stays Nothing.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As SolutionDesignerPartitionSettings
End Class
''' <summary>
''' No Sub New is declared, so the compiler supplies a Public parameterless constructor, and New
''' SolutionDesignerProjectScope() works from code in the assembly. The Friend modifier on the class
''' still limits that reach to the assembly.
''' </summary>
Friend NotInheritable Class SolutionDesignerProjectScope
    ''' <summary>
    ''' Protected Friend means Protected or Friend. NotInheritable rules out derived classes, so the
    ''' Protected half adds no reach, and this field is visible to the same code as the plain Friend
    ''' field on SolutionDesignerPartitionSettings.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As SolutionDesignerProjectScope
End Class
Friend NotInheritable Class SolutionDesignerToolboxLayout
    ''' <summary>
    ''' Only Nothing or an instance of this exact class can be stored here. The field's type is the
    ''' class itself, and NotInheritable rules out any subclass instance.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As SolutionDesignerToolboxLayout
End Class
''' <summary>
''' Despite its name, the class stores no entries and implements no collection interface. Indexing
''' an instance or looping over it with For Each fails to compile, because it has no default
''' property and no GetEnumerator.
''' </summary>
Friend NotInheritable Class SolutionDictionary
    ''' <summary>
    ''' The field is Shared, so there is one slot per class, not one per instance; every
    ''' SolutionDictionary made with New sees the same nextVersion.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As SolutionDictionary
End Class
Friend NotInheritable Class SolutionDictionaryConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionDictionaryConditionTable
End Class
Friend NotInheritable Class SolutionDictionaryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionDictionaryPartitionSettings
End Class
Friend NotInheritable Class SolutionDictionaryProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionDictionaryProjectScope
End Class
Friend NotInheritable Class SolutionDictionaryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionDictionaryToolboxLayout
End Class
Friend NotInheritable Class SolutionEditorConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionEditorConditionTable
End Class
Friend NotInheritable Class SolutionEditorPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionEditorPartitionSettings
End Class
Friend NotInheritable Class SolutionEditorProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionEditorProjectScope
End Class
Friend NotInheritable Class SolutionEditorToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionEditorToolboxLayout
End Class
''' <summary>
''' The base is Object, not System.EventArgs, so an instance cannot be passed as the e argument of a
''' standard EventHandler. The same holds for the other EventArgs-named classes here.
''' </summary>
Friend NotInheritable Class SolutionEventArgsConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionEventArgsConditionTable
End Class
Friend NotInheritable Class SolutionEventArgsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionEventArgsPartitionSettings
End Class
Friend NotInheritable Class SolutionEventArgsProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionEventArgsProjectScope
End Class
Friend NotInheritable Class SolutionEventArgsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionEventArgsToolboxLayout
End Class
Friend NotInheritable Class SolutionFactoryConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionFactoryConditionTable
End Class
Friend NotInheritable Class SolutionFactoryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionFactoryPartitionSettings
End Class
Friend NotInheritable Class SolutionFactoryProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionFactoryProjectScope
End Class
Friend NotInheritable Class SolutionFactoryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionFactoryToolboxLayout
End Class
Friend NotInheritable Class SolutionHelperConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionHelperConditionTable
End Class
Friend NotInheritable Class SolutionHelperPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionHelperPartitionSettings
End Class
Friend NotInheritable Class SolutionHelperProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionHelperProjectScope
End Class
Friend NotInheritable Class SolutionHelperToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionHelperToolboxLayout
End Class
''' <summary>
''' The base type is Object and nothing overrides ToString, so an instance's ToString returns the
''' full type name, ElleFen.SolutionInfo.
''' </summary>
Friend NotInheritable Class SolutionInfo
    ''' <summary>
    ''' The field is Nothing, so SolutionInfo.nextVersion.ToString() throws NullReferenceException
    ''' instead of returning the type name. ToString works only on an instance made with New.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As SolutionInfo
End Class
Friend NotInheritable Class SolutionInfoConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionInfoConditionTable
End Class
Friend NotInheritable Class SolutionInfoPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionInfoPartitionSettings
End Class
Friend NotInheritable Class SolutionInfoProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionInfoProjectScope
End Class
Friend NotInheritable Class SolutionInfoToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionInfoToolboxLayout
End Class
Friend NotInheritable Class SolutionInvokerConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionInvokerConditionTable
End Class
Friend NotInheritable Class SolutionInvokerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionInvokerPartitionSettings
End Class
Friend NotInheritable Class SolutionInvokerProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionInvokerProjectScope
End Class
Friend NotInheritable Class SolutionInvokerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionInvokerToolboxLayout
End Class
Friend NotInheritable Class SolutionLayoutConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionLayoutConditionTable
End Class
Friend NotInheritable Class SolutionLayoutPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionLayoutPartitionSettings
End Class
Friend NotInheritable Class SolutionLayoutProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionLayoutProjectScope
End Class
Friend NotInheritable Class SolutionLayoutToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionLayoutToolboxLayout
End Class
''' <summary>
''' Equals and GetHashCode come from Object, so two New SolutionList instances are unequal and
''' usually hash differently, even though neither carries any state. Is tests reference identity
''' only.
''' </summary>
Friend NotInheritable Class SolutionList
    Protected Friend Shared ReadOnly nextVersion As SolutionList
End Class
Friend NotInheritable Class SolutionListConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionListConditionTable
End Class
Friend NotInheritable Class SolutionListPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionListPartitionSettings
End Class
Friend NotInheritable Class SolutionListProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionListProjectScope
End Class
Friend NotInheritable Class SolutionListToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionListToolboxLayout
End Class
''' <summary>
''' The class declares no methods, so it performs no loading; the only member reachable through the
''' class name is nextVersion.
''' </summary>
Friend NotInheritable Class SolutionLoader
    ''' <summary>
    ''' This field is plain Friend where most neighbours use Protected Friend. In a NotInheritable
    ''' class the two give identical reach, so the difference affects no caller.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As SolutionLoader
End Class
Friend NotInheritable Class SolutionLoaderConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionLoaderConditionTable
End Class
Friend NotInheritable Class SolutionLoaderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionLoaderPartitionSettings
End Class
Friend NotInheritable Class SolutionLoaderProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionLoaderProjectScope
End Class
Friend NotInheritable Class SolutionLoaderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionLoaderToolboxLayout
End Class
Friend NotInheritable Class SolutionManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionManagerConditionTable
End Class
Friend NotInheritable Class SolutionManagerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionManagerPartitionSettings
End Class
Friend NotInheritable Class SolutionManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionManagerProjectScope
End Class
Friend NotInheritable Class SolutionManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionManagerToolboxLayout
End Class
Friend NotInheritable Class SolutionOptions
    Protected Friend Shared ReadOnly nextVersion As SolutionOptions
End Class
Friend NotInheritable Class SolutionOptionsConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionOptionsConditionTable
End Class
Friend NotInheritable Class SolutionOptionsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionOptionsPartitionSettings
End Class
Friend NotInheritable Class SolutionOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionOptionsProjectScope
End Class
Friend NotInheritable Class SolutionOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionOptionsToolboxLayout
End Class
Friend NotInheritable Class SolutionPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionPartitionSettings
End Class
Friend NotInheritable Class SolutionProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionProjectScope
End Class
Friend NotInheritable Class SolutionProvider
    Protected Friend Shared ReadOnly nextVersion As SolutionProvider
End Class
Friend NotInheritable Class SolutionProviderConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionProviderConditionTable
End Class
Friend NotInheritable Class SolutionProviderProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionProviderProjectScope
End Class
Friend NotInheritable Class SolutionProviderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionProviderToolboxLayout
End Class
Friend NotInheritable Class SolutionQueue
    Friend Shared ReadOnly nextVersion As SolutionQueue
End Class
Friend NotInheritable Class SolutionQueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionQueueConditionTable
End Class
Friend NotInheritable Class SolutionQueuePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionQueuePartitionSettings
End Class
Friend NotInheritable Class SolutionQueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionQueueProjectScope
End Class
Friend NotInheritable Class SolutionQueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionQueueToolboxLayout
End Class
Friend NotInheritable Class SolutionResolver
    Friend Shared ReadOnly nextVersion As SolutionResolver
End Class
Friend NotInheritable Class SolutionResolverConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionResolverConditionTable
End Class
Friend NotInheritable Class SolutionResolverPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionResolverPartitionSettings
End Class
Friend NotInheritable Class SolutionResolverProjectScope
    Friend Shared ReadOnly nextVersion As SolutionResolverProjectScope
End Class
Friend NotInheritable Class SolutionResolverToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionResolverToolboxLayout
End Class
Friend NotInheritable Class SolutionScopeConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionScopeConditionTable
End Class
Friend NotInheritable Class SolutionScopePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionScopePartitionSettings
End Class
Friend NotInheritable Class SolutionScopeProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionScopeProjectScope
End Class
Friend NotInheritable Class SolutionScopeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionScopeToolboxLayout
End Class
''' <summary>
''' Shared fields belong to the type, not to an instance, and nextVersion is this class's only
''' field. A serializer that walks instance members therefore finds nothing to write for it.
''' </summary>
Friend NotInheritable Class SolutionSerializer
    Protected Friend Shared ReadOnly nextVersion As SolutionSerializer
End Class
Friend NotInheritable Class SolutionSerializerConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionSerializerConditionTable
End Class
Friend NotInheritable Class SolutionSerializerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionSerializerPartitionSettings
End Class
Friend NotInheritable Class SolutionSerializerProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionSerializerProjectScope
End Class
Friend NotInheritable Class SolutionSerializerToolboxLayout
    Friend Shared ReadOnly nextVersion As SolutionSerializerToolboxLayout
End Class
Friend NotInheritable Class SolutionServiceConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionServiceConditionTable
End Class
Friend NotInheritable Class SolutionServicePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionServicePartitionSettings
End Class
Friend NotInheritable Class SolutionServiceProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionServiceProjectScope
End Class
Friend NotInheritable Class SolutionServiceToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionServiceToolboxLayout
End Class
''' <summary>
''' The class enforces no uniqueness rule. In a HashSet(Of SolutionSet), Object's reference-based
''' Equals and GetHashCode mean two New SolutionSet() instances both stay in the set, and only a
''' second Add of the same reference is rejected.
''' </summary>
Friend NotInheritable Class SolutionSet
    Protected Friend Shared ReadOnly nextVersion As SolutionSet
End Class
Friend NotInheritable Class SolutionSetConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionSetConditionTable
End Class
Friend NotInheritable Class SolutionSetPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionSetPartitionSettings
End Class
Friend NotInheritable Class SolutionSetProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionSetProjectScope
End Class
Friend NotInheritable Class SolutionSetToolboxLayout
    Friend Shared ReadOnly nextVersion As SolutionSetToolboxLayout
End Class
Friend NotInheritable Class SolutionSettingsConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionSettingsConditionTable
End Class
Friend NotInheritable Class SolutionSettingsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionSettingsPartitionSettings
End Class
Friend NotInheritable Class SolutionSettingsProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionSettingsProjectScope
End Class
Friend NotInheritable Class SolutionSettingsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionSettingsToolboxLayout
End Class
''' <summary>
''' The class implements no interface, so passing an instance where an ISite or any other interface
''' is expected fails to compile.
''' </summary>
Friend NotInheritable Class SolutionSite
    Protected Friend Shared ReadOnly nextVersion As SolutionSite
End Class
Friend NotInheritable Class SolutionSiteConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionSiteConditionTable
End Class
Friend NotInheritable Class SolutionSitePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionSitePartitionSettings
End Class
Friend NotInheritable Class SolutionSiteProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionSiteProjectScope
End Class
Friend NotInheritable Class SolutionSiteToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionSiteToolboxLayout
End Class
Friend NotInheritable Class SolutionStackConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionStackConditionTable
End Class
Friend NotInheritable Class SolutionStackPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionStackPartitionSettings
End Class
Friend NotInheritable Class SolutionStackProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionStackProjectScope
End Class
Friend NotInheritable Class SolutionStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionStackToolboxLayout
End Class
Friend NotInheritable Class SolutionStreamConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionStreamConditionTable
End Class
Friend NotInheritable Class SolutionStreamPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionStreamPartitionSettings
End Class
Friend NotInheritable Class SolutionStreamProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionStreamProjectScope
End Class
Friend NotInheritable Class SolutionStreamToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionStreamToolboxLayout
End Class
Friend NotInheritable Class SolutionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionTable
End Class
Friend NotInheritable Class SolutionTableConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionTableConditionTable
End Class
Friend NotInheritable Class SolutionTablePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionTablePartitionSettings
End Class
Friend NotInheritable Class SolutionTableProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionTableProjectScope
End Class
Friend NotInheritable Class SolutionTableToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionTableToolboxLayout
End Class
Friend NotInheritable Class SolutionToken
    Protected Friend Shared ReadOnly nextVersion As SolutionToken
End Class
Friend NotInheritable Class SolutionTokenConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionTokenConditionTable
End Class
Friend NotInheritable Class SolutionTokenPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionTokenPartitionSettings
End Class
Friend NotInheritable Class SolutionTokenProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionTokenProjectScope
End Class
Friend NotInheritable Class SolutionTokenToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionTokenToolboxLayout
End Class
Friend NotInheritable Class SolutionToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionToolboxLayout
End Class
''' <summary>
''' The self-typed field is Shared, so it is a single slot for the whole class rather than a link
''' per node. Instances cannot point to a parent or child through it.
''' </summary>
Friend NotInheritable Class SolutionTree
    Protected Friend Shared ReadOnly nextVersion As SolutionTree
End Class
Friend NotInheritable Class SolutionTreeConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionTreeConditionTable
End Class
Friend NotInheritable Class SolutionTreeProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionTreeProjectScope
End Class
Friend NotInheritable Class SolutionTreeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As SolutionTreeToolboxLayout
End Class
''' <summary>
''' This class is unrelated to System.Type. GetType on an instance returns a System.Type describing
''' ElleFen.SolutionType, not an instance of this class.
''' </summary>
Friend NotInheritable Class SolutionType
    ''' <summary>
    ''' nextVersion is Nothing, so SolutionType.nextVersion.GetType() throws NullReferenceException.
    ''' The GetType(SolutionType) operator yields the System.Type without needing any instance.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As SolutionType
End Class
Friend NotInheritable Class SolutionTypeConditionTable
    Protected Friend Shared ReadOnly nextVersion As SolutionTypeConditionTable
End Class
Friend NotInheritable Class SolutionTypePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As SolutionTypePartitionSettings
End Class
Friend NotInheritable Class SolutionTypeProjectScope
    Protected Friend Shared ReadOnly nextVersion As SolutionTypeProjectScope
End Class
Friend NotInheritable Class SolutionTypeToolboxLayout
    ''' <summary>
    ''' Reading the field through an instance, as in New SolutionTypeToolboxLayout().nextVersion,
    ''' still reads the single Shared slot. Visual Basic warns that the qualifying instance
    ''' expression is not evaluated.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As SolutionTypeToolboxLayout
End Class
End Namespace
