Namespace ElleFen

    ''' <summary>
    ''' Same pattern as the options types: Friend and NotInheritable, with one Shared ReadOnly
    ''' reference of its own type. A field typed as Outline can therefore hold only an Outline
    ''' instance or Nothing, never a derived type.
    ''' </summary>
    Friend NotInheritable Class Outline

        ''' <summary>
        ''' Set only through this type's shared constructor or field initializer; elsewhere it is
        ''' read-only. Protected adds no reach beyond Friend in a NotInheritable class.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As Outline

    End Class

    ''' <summary>
    ''' OutlineAttributeConditionTable and the other Attribute-named classes in this file do not
    ''' derive from System.Attribute. They cannot be applied as attributes with angle-bracket
    ''' syntax; each is only a plain sealed Friend class.
    ''' </summary>
    Friend NotInheritable Class OutlineAttributeConditionTable

        ''' <summary>
        ''' The field is typed as its own class and is also Shared. A.nextVersion.nextVersion
        ''' therefore reads the same single value twice rather than walking a chain, and the
        ''' compiler warns that the qualifying expression is not evaluated.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineAttributeConditionTable

    End Class

    ''' <summary>
    ''' No conversion exists between OutlineAttributePartitionSettings and the other Attribute-named
    ''' classes. They share neither a base class nor an interface, so a method cannot accept any of
    ''' them through one parameter type except Object.
    ''' </summary>
    Friend NotInheritable Class OutlineAttributePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineAttributePartitionSettings

    End Class

    Friend NotInheritable Class OutlineAttributeProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineAttributeProjectScope

    End Class

    Friend NotInheritable Class OutlineAttributeToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineAttributeToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineCollection declares no Add, Count or enumerator here. A For Each over an
    ''' OutlineCollection does not compile, because VB needs a GetEnumerator method or IEnumerable
    ''' on the type.
    ''' </summary>
    Friend NotInheritable Class OutlineCollection

        ''' <summary>
        ''' While this field holds Nothing, a For Each, member call or property read on
        ''' OutlineCollection.nextVersion throws NullReferenceException at run time. Guard each use
        ''' with IsNot Nothing.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineCollection

    End Class

    Friend NotInheritable Class OutlineCollectionConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineCollectionConditionTable

    End Class

    Friend NotInheritable Class OutlineCollectionPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineCollectionPartitionSettings

    End Class

    Friend NotInheritable Class OutlineCollectionProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineCollectionProjectScope

    End Class

    Friend NotInheritable Class OutlineCollectionToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineCollectionToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineConditionTable has the same suffix as many classes here, yet it is its own sealed
    ''' type. A value typed as this class is never an OutlineCollectionConditionTable or any other
    ''' ConditionTable class.
    ''' </summary>
    Friend NotInheritable Class OutlineConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineConditionTable

    End Class

    ''' <summary>
    ''' OutlineContext is Friend, so the assembly's Public members cannot return it or take it as a
    ''' parameter. A context value can only be passed along through Friend or Private members.
    ''' </summary>
    Friend NotInheritable Class OutlineContext

        ''' <summary>
        ''' This Shared reference is one value per application domain. Threads that read it at the
        ''' same time all get the same object, and any coordination needed for work on that object
        ''' must come from elsewhere.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineContext

    End Class

    Friend NotInheritable Class OutlineContextConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineContextConditionTable

    End Class

    Friend NotInheritable Class OutlineContextPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineContextPartitionSettings

    End Class

    Friend NotInheritable Class OutlineContextProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineContextProjectScope

    End Class

    Friend NotInheritable Class OutlineContextToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineContextToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineConverter does not derive from a TypeConverter or implement any conversion interface
    ''' in this declaration. Frameworks that look for such a base class or interface find nothing
    ''' here.
    ''' </summary>
    Friend NotInheritable Class OutlineConverter

        ''' <summary>
        ''' Passing OutlineConverter.nextVersion ByRef hands the callee a copy, because the field is
        ''' ReadOnly. Whatever the callee assigns is discarded when the call returns.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineConverter

    End Class

    Friend NotInheritable Class OutlineConverterConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineConverterConditionTable

    End Class

    Friend NotInheritable Class OutlineConverterPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineConverterPartitionSettings

    End Class

    Friend NotInheritable Class OutlineConverterProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineConverterProjectScope

    End Class

    Friend NotInheritable Class OutlineConverterToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineConverterToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineDesignerConditionTable and its Designer-named neighbours have no designer behaviour
    ''' in this declaration. Each only declares its own self-typed Shared reference.
    ''' </summary>
    Friend NotInheritable Class OutlineDesignerConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineDesignerConditionTable

    End Class

    Friend NotInheritable Class OutlineDesignerPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineDesignerPartitionSettings

    End Class

    Friend NotInheritable Class OutlineDesignerProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineDesignerProjectScope

    End Class

    Friend NotInheritable Class OutlineDesignerToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineDesignerToolboxLayout

    End Class

    ''' <summary>
    ''' This class declares no Equals or GetHashCode override, so identity comes from Object. As a
    ''' key in a Dictionary, an OutlineDictionaryConditionTable finds only the exact instance that
    ''' was stored.
    ''' </summary>
    Friend NotInheritable Class OutlineDictionaryConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineDictionaryConditionTable

    End Class

    Friend NotInheritable Class OutlineDictionaryPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineDictionaryPartitionSettings

    End Class

    Friend NotInheritable Class OutlineDictionaryProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineDictionaryProjectScope

    End Class

    Friend NotInheritable Class OutlineDictionaryToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineDictionaryToolboxLayout

    End Class

    ''' <summary>
    ''' Because OutlineEditorConditionTable is NotInheritable, TypeOf x Is
    ''' OutlineEditorConditionTable and x.GetType() Is GetType(OutlineEditorConditionTable) give the
    ''' same result for any x that is not Nothing.
    ''' </summary>
    Friend NotInheritable Class OutlineEditorConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineEditorConditionTable

    End Class

    Friend NotInheritable Class OutlineEditorPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineEditorPartitionSettings

    End Class

    Friend NotInheritable Class OutlineEditorProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineEditorProjectScope

    End Class

    Friend NotInheritable Class OutlineEditorToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineEditorToolboxLayout

    End Class

    ''' <summary>
    ''' Classes named with EventArgs here do not derive from System.EventArgs. An event declared
    ''' with the standard sender and e signature cannot pass them as e unless that parameter is
    ''' typed as Object or as the class itself.
    ''' </summary>
    Friend NotInheritable Class OutlineEventArgsConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineEventArgsConditionTable

    End Class

    Friend NotInheritable Class OutlineEventArgsPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineEventArgsPartitionSettings

    End Class

    Friend NotInheritable Class OutlineEventArgsProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineEventArgsProjectScope

    End Class

    Friend NotInheritable Class OutlineEventArgsToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineEventArgsToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineFactory declares no method that creates objects. The only thing it declares is a
    ''' Shared reference of its own type.
    ''' </summary>
    Friend NotInheritable Class OutlineFactory

        ''' <summary>
        ''' The first access to OutlineFactory.nextVersion runs the type's shared initialisation. An
        ''' exception thrown there becomes a TypeInitializationException, and the type stays
        ''' unusable for the rest of the application domain.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineFactory

    End Class

    Friend NotInheritable Class OutlineFactoryConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineFactoryConditionTable

    End Class

    Friend NotInheritable Class OutlineFactoryPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineFactoryPartitionSettings

    End Class

    Friend NotInheritable Class OutlineFactoryProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineFactoryProjectScope

    End Class

    ''' <summary>
    ''' Declaring a class that Inherits OutlineFactoryToolboxLayout fails to compile. Any variation
    ''' in behaviour must therefore be written inside this class, not in a subtype.
    ''' </summary>
    Friend NotInheritable Class OutlineFactoryToolboxLayout

        ''' <summary>
        ''' Plain Friend while most outline types use Protected Friend. The class cannot be
        ''' inherited, so both give the same reach and either can be changed without affecting
        ''' callers.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineFactoryToolboxLayout

    End Class

    ''' <summary>
    ''' Like other Helper-named classes here, OutlineHelper declares no Shared methods. It offers no
    ''' helper calls, only its single self-typed field.
    ''' </summary>
    Friend NotInheritable Class OutlineHelper

        ''' <summary>
        ''' VB names are not case-sensitive, so OutlineHelper.NextVersion and
        ''' OutlineHelper.nextVersion refer to this same field. Adding a second member whose name
        ''' differs only in case does not compile.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineHelper

    End Class

    Friend NotInheritable Class OutlineHelperConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineHelperConditionTable

    End Class

    Friend NotInheritable Class OutlineHelperPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineHelperPartitionSettings

    End Class

    Friend NotInheritable Class OutlineHelperProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineHelperProjectScope

    End Class

    Friend NotInheritable Class OutlineHelperToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineHelperToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineInfoConditionTable and its siblings are separate types with identical shape. Code
    ''' that handles them generically needs either Object or reflection, since they share no
    ''' contract.
    ''' </summary>
    Friend NotInheritable Class OutlineInfoConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineInfoConditionTable

    End Class

    Friend NotInheritable Class OutlineInfoPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineInfoPartitionSettings

    End Class

    Friend NotInheritable Class OutlineInfoProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineInfoProjectScope

    End Class

    Friend NotInheritable Class OutlineInfoToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineInfoToolboxLayout

    End Class

    ''' <summary>
    ''' Reflection finds this field only with BindingFlags.Static Or BindingFlags.NonPublic. The
    ''' class itself is Friend, so Type.GetType with its name resolves it only from code that
    ''' searches this assembly.
    ''' </summary>
    Friend NotInheritable Class OutlineInvokerConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineInvokerConditionTable

    End Class

    Friend NotInheritable Class OutlineInvokerPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineInvokerPartitionSettings

    End Class

    Friend NotInheritable Class OutlineInvokerProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineInvokerProjectScope

    End Class

    Friend NotInheritable Class OutlineInvokerToolboxLayout

        ''' <summary>
        ''' Plain Friend. Access is the same as the Protected Friend fields nearby, because
        ''' OutlineInvokerToolboxLayout is NotInheritable.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineInvokerToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineLayout is NotInheritable, so its members cannot be Overridable in any useful way.
    ''' Calls on its instances always reach the code written in this class.
    ''' </summary>
    Friend NotInheritable Class OutlineLayout

        ''' <summary>
        ''' ReadOnly protects the reference only. If OutlineLayout ever gains settable members, any
        ''' code holding OutlineLayout.nextVersion could change the shared object, and every reader
        ''' would see the change.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineLayout

    End Class

    Friend NotInheritable Class OutlineLayoutConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineLayoutConditionTable

    End Class

    Friend NotInheritable Class OutlineLayoutPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineLayoutPartitionSettings

    End Class

    Friend NotInheritable Class OutlineLayoutProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineLayoutProjectScope

    End Class

    Friend NotInheritable Class OutlineLayoutToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineLayoutToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineList declares no indexer, Count or Add. Code that indexes an OutlineList with x(0)
    ''' does not compile against this declaration.
    ''' </summary>
    Friend NotInheritable Class OutlineList

        ''' <summary>
        ''' OutlineList is a class, so assigning this field to a local copies the reference, not a
        ''' list. Both then name the same object.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineList

    End Class

    Friend NotInheritable Class OutlineListConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineListConditionTable

    End Class

    Friend NotInheritable Class OutlineListPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineListPartitionSettings

    End Class

    Friend NotInheritable Class OutlineListProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineListProjectScope

    End Class

    Friend NotInheritable Class OutlineListToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineListToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineLoader, like OptionsLoader, is a separate sealed type. The two have no conversion
    ''' between them, and a value of one can never be stored in a field typed as the other.
    ''' </summary>
    Friend NotInheritable Class OutlineLoader

        ''' <summary>
        ''' Inside OutlineLoader its own code may write plain nextVersion. Every other class must
        ''' qualify the field as OutlineLoader.nextVersion.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineLoader

    End Class

    Friend NotInheritable Class OutlineLoaderConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineLoaderConditionTable

    End Class

    Friend NotInheritable Class OutlineLoaderPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineLoaderPartitionSettings

    End Class

    Friend NotInheritable Class OutlineLoaderProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineLoaderProjectScope

    End Class

    Friend NotInheritable Class OutlineLoaderToolboxLayout

        ''' <summary>
        ''' Plain Friend. No subclass can exist, so this matches the reach of Protected Friend.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineLoaderToolboxLayout

    End Class

    ''' <summary>
    ''' The Friend class stays out of reach of other assemblies unless this one grants them access
    ''' with InternalsVisibleTo. Its Protected Friend field is visible exactly where the class is.
    ''' </summary>
    Friend NotInheritable Class OutlineManager

        Protected Friend Shared ReadOnly nextVersion As OutlineManager

    End Class

    Friend NotInheritable Class OutlineManagerConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineManagerConditionTable

    End Class

    Friend NotInheritable Class OutlineManagerPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineManagerPartitionSettings

    End Class

    Friend NotInheritable Class OutlineManagerProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineManagerProjectScope

    End Class

    Friend NotInheritable Class OutlineManagerToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineManagerToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineOptions and OptionsOutline-style names are distinct types. OutlineOptions has no
    ''' conversion to OptionsOptions, so neither can stand in for the other in a field or parameter.
    ''' </summary>
    Friend NotInheritable Class OutlineOptions

        Protected Friend Shared ReadOnly nextVersion As OutlineOptions

    End Class

    Friend NotInheritable Class OutlineOptionsConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineOptionsConditionTable

    End Class

    Friend NotInheritable Class OutlineOptionsPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineOptionsPartitionSettings

    End Class

    Friend NotInheritable Class OutlineOptionsProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineOptionsProjectScope

    End Class

    Friend NotInheritable Class OutlineOptionsToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineOptionsToolboxLayout

    End Class

    ''' <summary>
    ''' Serializers that save instance fields never include this Shared reference. After
    ''' deserialising an OutlinePartitionSettings instance, the field keeps whatever value the type
    ''' already held.
    ''' </summary>
    Friend NotInheritable Class OutlinePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlinePartitionSettings

    End Class

    Friend NotInheritable Class OutlineProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineProjectScope

    End Class

    ''' <summary>
    ''' OutlineProviderConditionTable implements no interface here. Code that looks up services or
    ''' providers by interface cannot find it that way.
    ''' </summary>
    Friend NotInheritable Class OutlineProviderConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineProviderConditionTable

    End Class

    Friend NotInheritable Class OutlineProviderPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineProviderPartitionSettings

    End Class

    Friend NotInheritable Class OutlineProviderProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineProviderProjectScope

    End Class

    Friend NotInheritable Class OutlineProviderToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineProviderToolboxLayout

    End Class

    Friend NotInheritable Class OutlineQueueConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineQueueConditionTable

    End Class

    Friend NotInheritable Class OutlineQueuePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineQueuePartitionSettings

    End Class

    Friend NotInheritable Class OutlineQueueProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineQueueProjectScope

    End Class

    Friend NotInheritable Class OutlineQueueToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineQueueToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineResolver has no resolving method in this declaration. Only its self-typed Shared
    ''' reference is declared.
    ''' </summary>
    Friend NotInheritable Class OutlineResolver

        Protected Friend Shared ReadOnly nextVersion As OutlineResolver

    End Class

    ''' <summary>
    ''' Both Shared fields of OutlineResolverConditionTable are set during one shared
    ''' initialisation. Inline initialisers would run in declaration order, nextVersion before
    ''' firstCaption, so only the later field could rely on the earlier one already being assigned.
    ''' </summary>
    Friend NotInheritable Class OutlineResolverConditionTable

        ''' <summary>
        ''' Plain Friend, paired with a Protected Friend firstCaption. In a NotInheritable class
        ''' both can be read from the same code in this assembly.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineResolverConditionTable

        ''' <summary>
        ''' An independent second reference of the same type. Nothing in this class links it to
        ''' nextVersion, so neither may be assumed to equal the other or to be set.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As OutlineResolverConditionTable

    End Class

    Friend NotInheritable Class OutlineResolverPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineResolverPartitionSettings

    End Class

    Friend NotInheritable Class OutlineResolverProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineResolverProjectScope

    End Class

    Friend NotInheritable Class OutlineResolverToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineResolverToolboxLayout

    End Class

    ''' <summary>
    ''' GetType(OutlineScopeConditionTable) differs from GetType(OptionsScopeConditionTable), though
    ''' the two names differ only in their prefix. Type-keyed lookups must register each class
    ''' separately.
    ''' </summary>
    Friend NotInheritable Class OutlineScopeConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineScopeConditionTable

    End Class

    Friend NotInheritable Class OutlineScopePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineScopePartitionSettings

    End Class

    Friend NotInheritable Class OutlineScopeProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineScopeProjectScope

    End Class

    Friend NotInheritable Class OutlineScopeToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineScopeToolboxLayout

    End Class

    ''' <summary>
    ''' The default ToString, with no override declared here, returns this type's full name,
    ''' ElleFen.OutlineSerializerConditionTable, possibly preceded by the project's root namespace.
    ''' Output that depends on that text changes if either namespace changes.
    ''' </summary>
    Friend NotInheritable Class OutlineSerializerConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineSerializerConditionTable

    End Class

    Friend NotInheritable Class OutlineSerializerPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineSerializerPartitionSettings

    End Class

    Friend NotInheritable Class OutlineSerializerProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineSerializerProjectScope

    End Class

    Friend NotInheritable Class OutlineSerializerToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineSerializerToolboxLayout

    End Class

    ''' <summary>
    ''' Equality for OutlineServiceConditionTable is by reference. Two different instances are never
    ''' equal through Equals unless an override is added to this class.
    ''' </summary>
    Friend NotInheritable Class OutlineServiceConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineServiceConditionTable

    End Class

    Friend NotInheritable Class OutlineServicePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineServicePartitionSettings

    End Class

    Friend NotInheritable Class OutlineServiceProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineServiceProjectScope

    End Class

    Friend NotInheritable Class OutlineServiceToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineServiceToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineSet declares no membership test or Add method. It cannot hold elements; it holds only
    ''' one Shared reference of its own type.
    ''' </summary>
    Friend NotInheritable Class OutlineSet

        ''' <summary>
        ''' Plain Friend. Its reach equals Protected Friend here, since OutlineSet cannot be
        ''' inherited.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineSet

    End Class

    Friend NotInheritable Class OutlineSetConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineSetConditionTable

    End Class

    Friend NotInheritable Class OutlineSetPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineSetPartitionSettings

    End Class

    Friend NotInheritable Class OutlineSetProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineSetProjectScope

    End Class

    Friend NotInheritable Class OutlineSetToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineSetToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineSettings is NotInheritable, so OutlineSettings.nextVersion and
    ''' OutlineSettings.firstCaption can only ever hold an OutlineSettings or Nothing, never a
    ''' derived variant.
    ''' </summary>
    Friend NotInheritable Class OutlineSettings

        ''' <summary>
        ''' Plain Friend alongside a Protected Friend firstCaption. Because the class is
        ''' NotInheritable, both are reachable from anywhere in this assembly.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineSettings

        ''' <summary>
        ''' Kept apart from nextVersion and bound by the same ReadOnly rule: only this type's shared
        ''' initialisation can assign it. Treat the two as distinct values.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As OutlineSettings

    End Class

    Friend NotInheritable Class OutlineSettingsConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineSettingsConditionTable

    End Class

    Friend NotInheritable Class OutlineSettingsProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineSettingsProjectScope

    End Class

    Friend NotInheritable Class OutlineSettingsToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineSettingsToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineSite shares no base type with OptionsSite-style classes. Code that needs both must
    ''' handle each type on its own.
    ''' </summary>
    Friend NotInheritable Class OutlineSite

        Protected Friend Shared ReadOnly nextVersion As OutlineSite

    End Class

    Friend NotInheritable Class OutlineSiteConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineSiteConditionTable

    End Class

    Friend NotInheritable Class OutlineSitePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineSitePartitionSettings

    End Class

    Friend NotInheritable Class OutlineSiteProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineSiteProjectScope

    End Class

    Friend NotInheritable Class OutlineSiteToolboxLayout

        ''' <summary>
        ''' Plain Friend. The access is the same as Protected Friend, because
        ''' OutlineSiteToolboxLayout has no subclasses.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineSiteToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineStack declares no Push or Pop. Its only state is the one Shared reference, which is
    ''' the same for all instances.
    ''' </summary>
    Friend NotInheritable Class OutlineStack

        ''' <summary>
        ''' SyncLock on OutlineStack.nextVersion throws ArgumentNullException while the field holds
        ''' Nothing. Locking on it is only possible once the shared initialisation has set it.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineStack

    End Class

    Friend NotInheritable Class OutlineStackConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineStackConditionTable

    End Class

    Friend NotInheritable Class OutlineStackProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineStackProjectScope

    End Class

    Friend NotInheritable Class OutlineStackToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineStackToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineStream does not derive from System.IO.Stream. APIs that take a Stream do not accept
    ''' it, and a Using block around it does not compile, because it declares no IDisposable.
    ''' </summary>
    Friend NotInheritable Class OutlineStream

        Protected Friend Shared ReadOnly nextVersion As OutlineStream

    End Class

    Friend NotInheritable Class OutlineStreamConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineStreamConditionTable

    End Class

    Friend NotInheritable Class OutlineStreamPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineStreamPartitionSettings

    End Class

    Friend NotInheritable Class OutlineStreamProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineStreamProjectScope

    End Class

    Friend NotInheritable Class OutlineStreamToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineStreamToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineTable declares no rows or lookup members. A table-like use of it would need new
    ''' members added to this class.
    ''' </summary>
    Friend NotInheritable Class OutlineTable

        Protected Friend Shared ReadOnly nextVersion As OutlineTable

    End Class

    Friend NotInheritable Class OutlineTableConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineTableConditionTable

    End Class

    Friend NotInheritable Class OutlineTablePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineTablePartitionSettings

    End Class

    Friend NotInheritable Class OutlineTableProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineTableProjectScope

    End Class

    Friend NotInheritable Class OutlineTableToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineTableToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineToken is a sealed reference type, so a field of this type defaults to Nothing rather
    ''' than to a zeroed value.
    ''' </summary>
    Friend NotInheritable Class OutlineToken

        ''' <summary>
        ''' Plain Friend. It can be read from the same code as the Protected Friend fields, since
        ''' OutlineToken is NotInheritable.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OutlineToken

    End Class

    Friend NotInheritable Class OutlineTokenConditionTable

        Protected Friend Shared ReadOnly nextVersion As OutlineTokenConditionTable

    End Class

    Friend NotInheritable Class OutlineTokenPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OutlineTokenPartitionSettings

    End Class

    Friend NotInheritable Class OutlineTokenProjectScope

        Protected Friend Shared ReadOnly nextVersion As OutlineTokenProjectScope

    End Class

    Friend NotInheritable Class OutlineTokenToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OutlineTokenToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineToolboxLayout shares its suffix with many classes in this namespace. It is unrelated
    ''' to each of them, and values cannot move between fields of these types.
    ''' </summary>
    Friend NotInheritable Class OutlineToolboxLayout

        ''' <summary>
        ''' Each read of this ReadOnly Shared field after type initialisation yields the same
        ''' reference. Caching it in a local loses no later update.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineToolboxLayout

    End Class

    ''' <summary>
    ''' OutlineTreeConditionTable declares no parent or child links. Its only reference is the
    ''' Shared field, which does not differ from one instance to another.
    ''' </summary>
    Friend NotInheritable Class OutlineTreeConditionTable

        ''' <summary>
        ''' Because the field is Shared, OutlineTreeConditionTable.nextVersion is one value for the
        ''' whole type. Reading it through an instance triggers the compiler's warning, and the
        ''' qualifying expression is not evaluated.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTreeConditionTable

    End Class

End Namespace
