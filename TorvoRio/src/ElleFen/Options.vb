Namespace ElleFen

    ''' <summary>
    ''' Friend NotInheritable: visible only inside this assembly and never usable as a base class.
    ''' Every type in this file follows that pattern, so a field typed as one of these classes can
    ''' hold only an instance of exactly that class, or Nothing.
    ''' </summary>
    Friend NotInheritable Class OptionsFactoryProjectScope

        ''' <summary>
        ''' Shared ReadOnly gives one value for the whole type, which can be set only by this type's
        ''' shared constructor or a field initializer. A write anywhere else does not compile.
        ''' Because the class cannot be inherited, Protected adds no reach beyond Friend.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsFactoryProjectScope

    End Class

    ''' <summary>
    ''' OptionsFactoryToolboxLayout shares its prefix with OptionsFactoryProjectScope but nothing
    ''' else. Neither class inherits from the other, and no conversion exists between them.
    ''' Assigning one to a variable typed as the other fails at compile time, even through
    ''' DirectCast or CType.
    ''' </summary>
    Friend NotInheritable Class OptionsFactoryToolboxLayout

        ''' <summary>
        ''' Read this field as OptionsFactoryToolboxLayout.nextVersion. Reading it through an
        ''' instance compiles only with a warning, and VB then does not evaluate the qualifying
        ''' expression. Any side effect or Nothing check written into that expression is therefore
        ''' skipped.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsFactoryToolboxLayout

    End Class

    ''' <summary>
    ''' OptionsHelper is NotInheritable, so TypeOf x Is OptionsHelper is True exactly when
    ''' x.GetType() Is GetType(OptionsHelper). For this class a type test and an exact type
    ''' comparison always agree.
    ''' </summary>
    Friend NotInheritable Class OptionsHelper

        ''' <summary>
        ''' The first read of this Shared field makes the runtime run the type's shared
        ''' initialisation once, before the value is returned. If that initialisation throws, the
        ''' failure surfaces as a TypeInitializationException, and every later access to the type
        ''' fails the same way.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsHelper

    End Class

    ''' <summary>
    ''' The class is Friend, so no Public member anywhere in the assembly can take or return
    ''' OptionsHelperConditionTable in its signature. The compiler rejects any signature that
    ''' exposes a type less visible than the member itself.
    ''' </summary>
    Friend NotInheritable Class OptionsHelperConditionTable

        ''' <summary>
        ''' ReadOnly fixes which object the field refers to, not that object's state. If members are
        ''' ever added to OptionsHelperConditionTable, code holding this reference could still
        ''' change them unless they are made read-only as well.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsHelperConditionTable

    End Class

    Friend NotInheritable Class OptionsHelperPartitionSettings

        ''' <summary>
        ''' Passing this field ByRef outside the shared initialisation does not let the callee
        ''' replace it. VB passes a temporary copy of a ReadOnly field, so the callee's assignment
        ''' lands on the copy and the field keeps its value.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsHelperPartitionSettings

    End Class

    ''' <summary>
    ''' VB identifiers are not case-sensitive. Adding a member named NextVersion, or a method named
    ''' nextVersion, to OptionsHelperProjectScope would clash with this field rather than overload
    ''' it, because a field cannot share its name with any other member of the class.
    ''' </summary>
    Friend NotInheritable Class OptionsHelperProjectScope

        ''' <summary>
        ''' Until the shared initialisation assigns a value, this field holds Nothing. While it
        ''' does, member access such as OptionsHelperProjectScope.nextVersion.ToString() throws
        ''' NullReferenceException, so test it with Is Nothing first.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsHelperProjectScope

    End Class

    Friend NotInheritable Class OptionsHelperToolboxLayout

        ''' <summary>
        ''' Compare references of this type with Is or IsNot. The class declares no = operator, so
        ''' using = between two OptionsHelperToolboxLayout values does not compile. Is reports
        ''' whether both values name the same object.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsHelperToolboxLayout

    End Class

    ''' <summary>
    ''' The ConditionTable suffix appears on many classes in this namespace but carries no shared
    ''' behaviour. OptionsInfoConditionTable declares no interface or base class that links it to
    ''' the others, so code cannot treat them through one common type.
    ''' </summary>
    Friend NotInheritable Class OptionsInfoConditionTable

        ''' <summary>
        ''' Reflection reports this Protected Friend field with FieldInfo.IsFamilyOrAssembly set.
        ''' The plain Friend fields elsewhere in this file report IsAssembly instead, so code that
        ''' filters fields on those properties sees the two kinds as different.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsInfoConditionTable

    End Class

    Friend NotInheritable Class OptionsInfoPartitionSettings

        ''' <summary>
        ''' Reflection finds this field only when BindingFlags.Static is combined with
        ''' BindingFlags.NonPublic, because neither Friend nor Protected Friend counts as public.
        ''' Type.GetField with the default flags returns Nothing for it.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsInfoPartitionSettings

    End Class

    Friend NotInheritable Class OptionsInfoProjectScope

        ''' <summary>
        ''' A Shared field holds one value per application domain, common to every instance and
        ''' every thread. Reading or writing a single reference is atomic, so no thread ever sees a
        ''' half-written reference here.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsInfoProjectScope

    End Class

    Friend NotInheritable Class OptionsInfoToolboxLayout

        ''' <summary>
        ''' Code inside OptionsInfoToolboxLayout can refer to nextVersion without the type name.
        ''' Code outside the class must use the qualified form OptionsInfoToolboxLayout.nextVersion.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsInfoToolboxLayout

    End Class

    Friend NotInheritable Class OptionsInvoker

        ''' <summary>
        ''' OptionsInvoker is a class, so copying this field into a local copies only the reference.
        ''' The local and the field then name the same object until one of them is reassigned.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsInvoker

    End Class

    Friend NotInheritable Class OptionsInvokerConditionTable

        ''' <summary>
        ''' Declared plain Friend, while most neighbours use Protected Friend. In a NotInheritable
        ''' class both reach the same code, so switching between them changes no caller.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsInvokerConditionTable

    End Class

    Friend NotInheritable Class OptionsInvokerPartitionSettings

        ''' <summary>
        ''' This class declares no ToString override, so calling ToString on an instance returns the
        ''' type's full name. That name includes ElleFen and may carry the project's root namespace
        ''' in front, since VB places declared namespaces under it.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsInvokerPartitionSettings

    End Class

    Friend NotInheritable Class OptionsInvokerProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsInvokerProjectScope

    End Class

    Friend NotInheritable Class OptionsInvokerToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsInvokerToolboxLayout

    End Class

    Friend NotInheritable Class OptionsLayout

        ''' <summary>
        ''' The field's type is its own declaring class, but it is Shared. Every OptionsLayout
        ''' therefore sees the same nextVersion, and following x.nextVersion.nextVersion never
        ''' advances to a different object: each step reads the one shared value again.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsLayout

    End Class

    Friend NotInheritable Class OptionsLayoutConditionTable

        ''' <summary>
        ''' Shared members are not part of an instance's state. Serializers that write instance
        ''' fields, such as XmlSerializer or DataContractSerializer, neither save nor restore this
        ''' reference.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsLayoutConditionTable

    End Class

    Friend NotInheritable Class OptionsLayoutPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsLayoutPartitionSettings

    End Class

    Friend NotInheritable Class OptionsLayoutProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsLayoutProjectScope

    End Class

    Friend NotInheritable Class OptionsLayoutToolboxLayout

        ''' <summary>
        ''' SyncLock on this field while it holds Nothing throws ArgumentNullException. Code that
        ''' locks on it must first be sure the shared initialisation has assigned a value.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsLayoutToolboxLayout

    End Class

    Friend NotInheritable Class OptionsListConditionTable

        ''' <summary>
        ''' This class declares no Equals or GetHashCode override, so both come from Object and work
        ''' by reference. Used as a Dictionary key, an OptionsListConditionTable matches only the
        ''' very same instance.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsListConditionTable

    End Class

    Friend NotInheritable Class OptionsListPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsListPartitionSettings

    End Class

    Friend NotInheritable Class OptionsListProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsListProjectScope

    End Class

    Friend NotInheritable Class OptionsListToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsListToolboxLayout

    End Class

    ''' <summary>
    ''' Like its neighbours, OptionsLoader declares nothing beyond a single self-typed Shared
    ''' reference. No loading behaviour lives in this declaration, whatever its name suggests.
    ''' </summary>
    Friend NotInheritable Class OptionsLoader

        ''' <summary>
        ''' Plain Friend, unlike most of this file. Its reach equals that of the Protected Friend
        ''' fields, since this class has no subclasses.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsLoader

    End Class

    Friend NotInheritable Class OptionsLoaderConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsLoaderConditionTable

    End Class

    Friend NotInheritable Class OptionsLoaderPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsLoaderPartitionSettings

    End Class

    Friend NotInheritable Class OptionsLoaderProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsLoaderProjectScope

    End Class

    Friend NotInheritable Class OptionsLoaderToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsLoaderToolboxLayout

    End Class

    ''' <summary>
    ''' Renaming this class also changes the type of its own nextVersion field. Every qualified
    ''' reference written as OptionsManager.nextVersion must change with it, because VB resolves the
    ''' field through the type name.
    ''' </summary>
    Friend NotInheritable Class OptionsManager

        Protected Friend Shared ReadOnly nextVersion As OptionsManager

    End Class

    Friend NotInheritable Class OptionsManagerConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsManagerConditionTable

    End Class

    Friend NotInheritable Class OptionsManagerPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsManagerPartitionSettings

    End Class

    Friend NotInheritable Class OptionsManagerProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsManagerProjectScope

    End Class

    Friend NotInheritable Class OptionsManagerToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsManagerToolboxLayout

    End Class

    ''' <summary>
    ''' Inline initialisers of Shared fields run in declaration order. If both fields of
    ''' OptionsOptions get initialisers, nextVersion's runs first, so an initialiser for nextVersion
    ''' that read firstCaption would still see Nothing, while one for firstCaption would see
    ''' nextVersion already assigned.
    ''' </summary>
    Friend NotInheritable Class OptionsOptions

        ''' <summary>
        ''' Plain Friend here but Protected Friend on firstCaption below. Both fields are reachable
        ''' from the same code in this assembly because the class is NotInheritable.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsOptions

        ''' <summary>
        ''' This field is separate from nextVersion, and nothing in this class ties the two
        ''' together. Code that reads one must not assume the other holds the same instance, or that
        ''' either is set.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As OptionsOptions

    End Class

    Friend NotInheritable Class OptionsOptionsConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsOptionsConditionTable

    End Class

    Friend NotInheritable Class OptionsOptionsPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsOptionsPartitionSettings

    End Class

    Friend NotInheritable Class OptionsOptionsProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsOptionsProjectScope

    End Class

    Friend NotInheritable Class OptionsOptionsToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsOptionsToolboxLayout

    End Class

    Friend NotInheritable Class OptionsPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsPartitionSettings

    End Class

    Friend NotInheritable Class OptionsProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsProjectScope

    End Class

    Friend NotInheritable Class OptionsProvider

        Protected Friend Shared ReadOnly nextVersion As OptionsProvider

    End Class

    Friend NotInheritable Class OptionsProviderConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsProviderConditionTable

    End Class

    Friend NotInheritable Class OptionsProviderPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsProviderPartitionSettings

    End Class

    Friend NotInheritable Class OptionsProviderProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsProviderProjectScope

    End Class

    Friend NotInheritable Class OptionsProviderToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsProviderToolboxLayout

    End Class

    Friend NotInheritable Class OptionsQueue

        Protected Friend Shared ReadOnly nextVersion As OptionsQueue

    End Class

    ''' <summary>
    ''' Both Shared fields of OptionsQueueConditionTable are filled by one shared initialisation
    ''' pass, which runs once before the first use of either. Reading firstCaption therefore also
    ''' runs whatever assigns nextVersion, and the reverse.
    ''' </summary>
    Friend NotInheritable Class OptionsQueueConditionTable

        ''' <summary>
        ''' Plain Friend, paired with a Protected Friend firstCaption. Both can be read from
        ''' anywhere in this assembly, since no subclass can exist.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsQueueConditionTable

        ''' <summary>
        ''' Separate from nextVersion and held to the same ReadOnly rule: only this type's shared
        ''' initialisation can set it. The two references may differ, so do not swap one for the
        ''' other.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As OptionsQueueConditionTable

    End Class

    Friend NotInheritable Class OptionsQueuePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsQueuePartitionSettings

    End Class

    Friend NotInheritable Class OptionsQueueProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsQueueProjectScope

    End Class

    Friend NotInheritable Class OptionsQueueToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsQueueToolboxLayout

    End Class

    Friend NotInheritable Class OptionsResolver

        Protected Friend Shared ReadOnly nextVersion As OptionsResolver

    End Class

    Friend NotInheritable Class OptionsResolverConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsResolverConditionTable

    End Class

    Friend NotInheritable Class OptionsResolverProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsResolverProjectScope

    End Class

    Friend NotInheritable Class OptionsResolverToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsResolverToolboxLayout

    End Class

    ''' <summary>
    ''' OptionsScope is Friend, so code in other assemblies cannot name it unless this assembly
    ''' grants them access with InternalsVisibleTo. Within the assembly, only the class name and the
    ''' field's qualified name are needed.
    ''' </summary>
    Friend NotInheritable Class OptionsScope

        ''' <summary>
        ''' Plain Friend instead of Protected Friend. In a NotInheritable class the access is the
        ''' same, so no caller depends on the difference.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsScope

    End Class

    Friend NotInheritable Class OptionsScopeConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsScopeConditionTable

    End Class

    Friend NotInheritable Class OptionsScopePartitionSettings

        ''' <summary>
        ''' Plain Friend. The class cannot be inherited, so this gives the same reach as the
        ''' Protected Friend fields around it.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsScopePartitionSettings

    End Class

    Friend NotInheritable Class OptionsScopeProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsScopeProjectScope

    End Class

    Friend NotInheritable Class OptionsScopeToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsScopeToolboxLayout

    End Class

    ''' <summary>
    ''' NotInheritable means no class may write Inherits OptionsSerializer. A subtype that changes
    ''' how this type behaves can never be built, and any new behaviour must go into this class
    ''' itself.
    ''' </summary>
    Friend NotInheritable Class OptionsSerializer

        ''' <summary>
        ''' Plain Friend. Access matches the neighbouring Protected Friend fields because
        ''' OptionsSerializer is NotInheritable.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsSerializer

    End Class

    Friend NotInheritable Class OptionsSerializerConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsSerializerConditionTable

    End Class

    Friend NotInheritable Class OptionsSerializerProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsSerializerProjectScope

    End Class

    Friend NotInheritable Class OptionsSerializerToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsSerializerToolboxLayout

    End Class

    ''' <summary>
    ''' A field of type OptionsService can hold only an OptionsService or Nothing. Assigning it a
    ''' value typed as Object needs a cast, and a cast of any other runtime type fails with
    ''' InvalidCastException.
    ''' </summary>
    Friend NotInheritable Class OptionsService

        Protected Friend Shared ReadOnly nextVersion As OptionsService

    End Class

    Friend NotInheritable Class OptionsServiceConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsServiceConditionTable

    End Class

    Friend NotInheritable Class OptionsServiceProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsServiceProjectScope

    End Class

    Friend NotInheritable Class OptionsServiceToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsServiceToolboxLayout

    End Class

    Friend NotInheritable Class OptionsSetConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsSetConditionTable

    End Class

    Friend NotInheritable Class OptionsSetPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsSetPartitionSettings

    End Class

    Friend NotInheritable Class OptionsSetProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsSetProjectScope

    End Class

    Friend NotInheritable Class OptionsSetToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsSetToolboxLayout

    End Class

    ''' <summary>
    ''' TryCast(value, OptionsSettings) returns Nothing for any object that is not exactly an
    ''' OptionsSettings. Because no subclass can exist, that single check covers every value this
    ''' field could ever hold.
    ''' </summary>
    Friend NotInheritable Class OptionsSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsSettings

    End Class

    Friend NotInheritable Class OptionsSettingsConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsSettingsConditionTable

    End Class

    Friend NotInheritable Class OptionsSettingsPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsSettingsPartitionSettings

    End Class

    Friend NotInheritable Class OptionsSettingsProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsSettingsProjectScope

    End Class

    Friend NotInheritable Class OptionsSettingsToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsSettingsToolboxLayout

    End Class

    Friend NotInheritable Class OptionsSiteConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsSiteConditionTable

    End Class

    Friend NotInheritable Class OptionsSitePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsSitePartitionSettings

    End Class

    Friend NotInheritable Class OptionsSiteProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsSiteProjectScope

    End Class

    Friend NotInheritable Class OptionsSiteToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsSiteToolboxLayout

    End Class

    ''' <summary>
    ''' OptionsStack declares no members here that would add or remove items. Only the self-typed
    ''' Shared reference is declared, and it holds at most one object.
    ''' </summary>
    Friend NotInheritable Class OptionsStack

        ''' <summary>
        ''' Plain Friend. Its reach is the same as Protected Friend here, since OptionsStack has no
        ''' subclasses.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As OptionsStack

    End Class

    Friend NotInheritable Class OptionsStackConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsStackConditionTable

    End Class

    Friend NotInheritable Class OptionsStackPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsStackPartitionSettings

    End Class

    Friend NotInheritable Class OptionsStackProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsStackProjectScope

    End Class

    Friend NotInheritable Class OptionsStackToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsStackToolboxLayout

    End Class

    Friend NotInheritable Class OptionsStream

        Protected Friend Shared ReadOnly nextVersion As OptionsStream

    End Class

    Friend NotInheritable Class OptionsStreamConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsStreamConditionTable

    End Class

    Friend NotInheritable Class OptionsStreamPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsStreamPartitionSettings

    End Class

    Friend NotInheritable Class OptionsStreamProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsStreamProjectScope

    End Class

    Friend NotInheritable Class OptionsStreamToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsStreamToolboxLayout

    End Class

    ''' <summary>
    ''' GetType(OptionsTable) and GetType(OptionsTableConditionTable) are distinct Type objects.
    ''' Code that chooses behaviour by type must list each of these similarly named classes
    ''' separately.
    ''' </summary>
    Friend NotInheritable Class OptionsTable

        Protected Friend Shared ReadOnly nextVersion As OptionsTable

    End Class

    Friend NotInheritable Class OptionsTableConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsTableConditionTable

    End Class

    Friend NotInheritable Class OptionsTablePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsTablePartitionSettings

    End Class

    Friend NotInheritable Class OptionsTableProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsTableProjectScope

    End Class

    Friend NotInheritable Class OptionsTableToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsTableToolboxLayout

    End Class

    Friend NotInheritable Class OptionsTokenConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsTokenConditionTable

    End Class

    Friend NotInheritable Class OptionsTokenPartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsTokenPartitionSettings

    End Class

    Friend NotInheritable Class OptionsTokenProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsTokenProjectScope

    End Class

    Friend NotInheritable Class OptionsTokenToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsTokenToolboxLayout

    End Class

    ''' <summary>
    ''' The class and its field both have the same name pattern as their neighbours, but each class
    ''' is a separate type. A field declared here cannot be reached through another class's name.
    ''' </summary>
    Friend NotInheritable Class OptionsToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsToolboxLayout

    End Class

    Friend NotInheritable Class OptionsTreeConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsTreeConditionTable

    End Class

    Friend NotInheritable Class OptionsTreePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsTreePartitionSettings

    End Class

    Friend NotInheritable Class OptionsTreeProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsTreeProjectScope

    End Class

    Friend NotInheritable Class OptionsTreeToolboxLayout

        Protected Friend Shared ReadOnly nextVersion As OptionsTreeToolboxLayout

    End Class

    ''' <summary>
    ''' Inside OptionsType, the unqualified name nextVersion always means this class's own field,
    ''' even though many other classes in the namespace declare a field with the same name.
    ''' </summary>
    Friend NotInheritable Class OptionsType

        Protected Friend Shared ReadOnly nextVersion As OptionsType

    End Class

    Friend NotInheritable Class OptionsTypeConditionTable

        Protected Friend Shared ReadOnly nextVersion As OptionsTypeConditionTable

    End Class

    Friend NotInheritable Class OptionsTypePartitionSettings

        Protected Friend Shared ReadOnly nextVersion As OptionsTypePartitionSettings

    End Class

    Friend NotInheritable Class OptionsTypeProjectScope

        Protected Friend Shared ReadOnly nextVersion As OptionsTypeProjectScope

    End Class

    Friend NotInheritable Class OptionsTypeToolboxLayout

        ''' <summary>
        ''' Each read of this Shared ReadOnly field after type initialisation returns the same
        ''' reference. Callers can cache it in a local without missing any later change.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OptionsTypeToolboxLayout

    End Class

End Namespace
