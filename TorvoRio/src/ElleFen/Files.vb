Namespace ElleFen

    ''' <summary>
    ''' Each holder type in this file has one Shared ReadOnly field whose type is the class itself.
    ''' A ReadOnly shared field can only be assigned by its own initializer or by a Shared Sub New
    ''' of the same class. This declaration has neither, so until such code runs the field reads as
    ''' Nothing, and callers must allow for that.
    ''' </summary>
    Friend NotInheritable Class OutlineTreePartitionSettings
        ''' <summary>
        ''' The class is NotInheritable, so no derived class can exist and Protected adds no reach.
        ''' Protected Friend here gives the same access as Friend: any code in this assembly.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTreePartitionSettings
    End Class

    ''' <summary>
    ''' OutlineTreeProjectScope declares no constructor, so VB supplies a Public parameterless Sub
    ''' New. Any code that can see this Friend class may write New OutlineTreeProjectScope(), but an
    ''' instance built that way still cannot be stored in the shared field from outside the class.
    ''' </summary>
    Friend NotInheritable Class OutlineTreeProjectScope
        ''' <summary>
        ''' Inside this class, a bare nextVersion binds to this shared field. Members of the
        ''' enclosing type are found before the module field that PackageScope promotes into the
        ''' namespace. Code in namespace ElleFen that sits outside every holder and writes
        ''' nextVersion alone gets the module's GroupSet value instead.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTreeProjectScope
    End Class

    ''' <summary>
    ''' The class has no instance fields, properties or methods, so an instance carries no state and
    ''' differs from another only by reference. Equals is inherited from Object and compares
    ''' references, so New OutlineTreeToolboxLayout() Is New OutlineTreeToolboxLayout() evaluates to
    ''' False.
    ''' </summary>
    Friend NotInheritable Class OutlineTreeToolboxLayout
        ''' <summary>
        ''' The class declares no = operator, so a check on this field is written with Is Nothing or
        ''' IsNot Nothing. Comparing it with = Nothing does not compile for this class type.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTreeToolboxLayout
    End Class

    ''' <summary>
    ''' The field's type is the class that declares it. No holder in this namespace has a field
    ''' typed as a different holder, so editing or removing one holder leaves every other holder's
    ''' field untouched.
    ''' </summary>
    Friend NotInheritable Class OutlineTypeConditionTable
        ''' <summary>
        ''' Calling a member through the field while it is Nothing compiles but fails at run time
        ''' with NullReferenceException. For example,
        ''' OutlineTypeConditionTable.nextVersion.GetHashCode() throws until the slot is set.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTypeConditionTable
    End Class

    ''' <summary>
    ''' Once a shared field refers to an object, that object stays reachable through the field, so
    ''' the garbage collector cannot reclaim it while the field holds it.
    ''' </summary>
    Friend NotInheritable Class OutlineTypePartitionSettings
        ''' <summary>
        ''' Reading this field from several threads needs no lock. The runtime finishes a type's
        ''' initialization before code uses the type, and no VB code can reassign a ReadOnly shared
        ''' field afterwards, so every reader gets the same reference.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTypePartitionSettings
    End Class

    ''' <summary>
    ''' OutlineTypeProjectScope has no Inherits clause, so it derives from Object and an instance
    ''' offers only Object's members, such as ToString, Equals, GetHashCode and GetType. ToString
    ''' returns the full type name, ElleFen.OutlineTypeProjectScope, prefixed by the project's root
    ''' namespace if one is set.
    ''' </summary>
    Friend NotInheritable Class OutlineTypeProjectScope
        ''' <summary>
        ''' Reaching this shared field through an instance variable compiles with a warning, and VB
        ''' does not evaluate the qualifying expression. With x declared As OutlineTypeProjectScope
        ''' and left as Nothing, x.nextVersion still reads the shared field without throwing.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTypeProjectScope
    End Class

    ''' <summary>
    ''' The holders are unrelated sealed types, so DirectCast or TryCast from one holder type to
    ''' another does not compile. For example, DirectCast(OutlineTypeToolboxLayout.nextVersion,
    ''' OutlineTypeProjectScope) is rejected because neither class can derive from the other.
    ''' </summary>
    Friend NotInheritable Class OutlineTypeToolboxLayout
        ''' <summary>
        ''' Passing this ReadOnly field to a ByRef parameter compiles, but VB hands the method a
        ''' temporary copy of the reference. Any assignment inside that method therefore never
        ''' reaches the field.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As OutlineTypeToolboxLayout
    End Class

    ''' <summary>
    ''' Declaring a field of the class's own type causes no recursion. The field holds only a
    ''' reference, the runtime builds nothing for it, and no Package object exists until some code
    ''' calls New Package().
    ''' </summary>
    Friend NotInheritable Class Package
        ''' <summary>
        ''' TypeOf applied to an expression typed as another holder, such as TypeOf
        ''' PackageSet.nextVersion Is Package, is rejected at compile time, since a sealed unrelated
        ''' class can never be Package. TypeOf on an Object-typed value still compiles and returns
        ''' False when that value is Nothing.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As Package
    End Class

    ''' <summary>
    ''' PackageAttribute has no Inherits clause, so its base is Object rather than System.Attribute.
    ''' It therefore cannot be applied with angle-bracket attribute syntax on other declarations.
    ''' </summary>
    Friend NotInheritable Class PackageAttribute
        ''' <summary>
        ''' Plain Friend gives the same access for a sealed class as the Protected Friend used on
        ''' most neighbours. Switching between the two forms does not change which code can read the
        ''' field.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As PackageAttribute
    End Class

    ''' <summary>
    ''' Many holders reuse the field name nextVersion, so code outside a holder names the class each
    ''' time, as in PackageAttributeConditionTable.nextVersion. An Imports alias on the class name
    ''' is the only way to shorten it, and a bare nextVersion never reaches this field from outside.
    ''' </summary>
    Friend NotInheritable Class PackageAttributeConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageAttributeConditionTable
    End Class

    Friend NotInheritable Class PackageAttributePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageAttributePartitionSettings
    End Class

    Friend NotInheritable Class PackageAttributeProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageAttributeProjectScope
    End Class

    Friend NotInheritable Class PackageAttributeToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageAttributeToolboxLayout
    End Class

    Friend NotInheritable Class PackageCollectionConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageCollectionConditionTable
    End Class

    Friend NotInheritable Class PackageCollectionPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageCollectionPartitionSettings
    End Class

    Friend NotInheritable Class PackageCollectionProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageCollectionProjectScope
    End Class

    Friend NotInheritable Class PackageCollectionToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageCollectionToolboxLayout
    End Class

    Friend NotInheritable Class PackageConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageConditionTable
    End Class

    ''' <summary>
    ''' Two reads of PackageContext.nextVersion give the same reference, so Is between them is True.
    ''' That holds when the slot is Nothing too, so an identity test cannot show that an instance
    ''' exists.
    ''' </summary>
    Friend NotInheritable Class PackageContext
        Protected Friend Shared ReadOnly nextVersion As PackageContext
    End Class

    Friend NotInheritable Class PackageContextConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageContextConditionTable
    End Class

    Friend NotInheritable Class PackageContextPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageContextPartitionSettings
    End Class

    Friend NotInheritable Class PackageContextProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageContextProjectScope
    End Class

    Friend NotInheritable Class PackageContextToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageContextToolboxLayout
    End Class

    Friend NotInheritable Class PackageConverterConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageConverterConditionTable
    End Class

    Friend NotInheritable Class PackageConverterPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageConverterPartitionSettings
    End Class

    Friend NotInheritable Class PackageConverterProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageConverterProjectScope
    End Class

    Friend NotInheritable Class PackageConverterToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageConverterToolboxLayout
    End Class

    Friend NotInheritable Class PackageDesigner
        Protected Friend Shared ReadOnly nextVersion As PackageDesigner
    End Class

    Friend NotInheritable Class PackageDesignerConditionTable
        ''' <summary>
        ''' Friend here and Protected Friend on most neighbours compile to different access flags in
        ''' metadata: assembly versus family-or-assembly. The difference shows only to reflection;
        ''' VB code in this assembly reaches both fields the same way.
        ''' </summary>
        Friend Shared ReadOnly nextVersion As PackageDesignerConditionTable
    End Class

    Friend NotInheritable Class PackageDesignerPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageDesignerPartitionSettings
    End Class

    Friend NotInheritable Class PackageDesignerProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageDesignerProjectScope
    End Class

    Friend NotInheritable Class PackageDesignerToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageDesignerToolboxLayout
    End Class

    ''' <summary>
    ''' CType(PackageDictionary.nextVersion, Object) widens without any check. Converting back with
    ''' DirectCast(o, PackageDictionary) succeeds for Nothing and for a real PackageDictionary, but
    ''' throws InvalidCastException for an object of any other type.
    ''' </summary>
    Friend NotInheritable Class PackageDictionary
        Protected Friend Shared ReadOnly nextVersion As PackageDictionary
    End Class

    Friend NotInheritable Class PackageDictionaryConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageDictionaryConditionTable
    End Class

    Friend NotInheritable Class PackageDictionaryPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageDictionaryPartitionSettings
    End Class

    Friend NotInheritable Class PackageDictionaryProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageDictionaryProjectScope
    End Class

    Friend NotInheritable Class PackageDictionaryToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageDictionaryToolboxLayout
    End Class

    Friend NotInheritable Class PackageEditorConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageEditorConditionTable
    End Class

    Friend NotInheritable Class PackageEditorPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageEditorPartitionSettings
    End Class

    Friend NotInheritable Class PackageEditorProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageEditorProjectScope
    End Class

    Friend NotInheritable Class PackageEditorToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageEditorToolboxLayout
    End Class

    ''' <summary>
    ''' PackageEventArgs derives from Object, not System.EventArgs, so an instance cannot be passed
    ''' where an EventArgs parameter is declared, such as the second parameter of the standard
    ''' EventHandler delegate.
    ''' </summary>
    Friend NotInheritable Class PackageEventArgs
        Friend Shared ReadOnly nextVersion As PackageEventArgs
    End Class

    Friend NotInheritable Class PackageEventArgsConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageEventArgsConditionTable
    End Class

    Friend NotInheritable Class PackageEventArgsPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageEventArgsPartitionSettings
    End Class

    Friend NotInheritable Class PackageEventArgsProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageEventArgsProjectScope
    End Class

    Friend NotInheritable Class PackageEventArgsToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageEventArgsToolboxLayout
    End Class

    Friend NotInheritable Class PackageFactoryConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageFactoryConditionTable
    End Class

    Friend NotInheritable Class PackageFactoryPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageFactoryPartitionSettings
    End Class

    Friend NotInheritable Class PackageFactoryProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageFactoryProjectScope
    End Class

    Friend NotInheritable Class PackageFactoryToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageFactoryToolboxLayout
    End Class

    ''' <summary>
    ''' PackageHelper is a class, not a Module, so its shared field must be written
    ''' PackageHelper.nextVersion. Members of the PackageScope module, by contrast, are reached
    ''' without naming the module.
    ''' </summary>
    Friend NotInheritable Class PackageHelper
        Protected Friend Shared ReadOnly nextVersion As PackageHelper
    End Class

    Friend NotInheritable Class PackageHelperConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageHelperConditionTable
    End Class

    Friend NotInheritable Class PackageHelperPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageHelperPartitionSettings
    End Class

    Friend NotInheritable Class PackageHelperProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageHelperProjectScope
    End Class

    Friend NotInheritable Class PackageHelperToolboxLayout
        Friend Shared ReadOnly nextVersion As PackageHelperToolboxLayout
    End Class

    ''' <summary>
    ''' If(PackageInfo.nextVersion, other) returns the field when it is set and other when it is
    ''' Nothing. This gives a compact read of a slot that may still be unset, without a separate Is
    ''' Nothing test.
    ''' </summary>
    Friend NotInheritable Class PackageInfo
        Protected Friend Shared ReadOnly nextVersion As PackageInfo
    End Class

    Friend NotInheritable Class PackageInfoConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageInfoConditionTable
    End Class

    Friend NotInheritable Class PackageInfoPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageInfoPartitionSettings
    End Class

    Friend NotInheritable Class PackageInfoProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageInfoProjectScope
    End Class

    Friend NotInheritable Class PackageInfoToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageInfoToolboxLayout
    End Class

    Friend NotInheritable Class PackageInvokerConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageInvokerConditionTable
    End Class

    Friend NotInheritable Class PackageInvokerPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageInvokerPartitionSettings
    End Class

    Friend NotInheritable Class PackageInvokerProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageInvokerProjectScope
    End Class

    Friend NotInheritable Class PackageInvokerToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageInvokerToolboxLayout
    End Class

    Friend NotInheritable Class PackageLayout
        Protected Friend Shared ReadOnly nextVersion As PackageLayout
    End Class

    Friend NotInheritable Class PackageLayoutConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageLayoutConditionTable
    End Class

    Friend NotInheritable Class PackageLayoutPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageLayoutPartitionSettings
    End Class

    Friend NotInheritable Class PackageLayoutProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageLayoutProjectScope
    End Class

    Friend NotInheritable Class PackageLayoutToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageLayoutToolboxLayout
    End Class

    ''' <summary>
    ''' PackageList can be used as a type argument. List(Of
    ''' PackageList).Add(PackageList.nextVersion) succeeds even while the field is Nothing and
    ''' stores a Nothing entry, because List(Of T) accepts Nothing for reference types.
    ''' </summary>
    Friend NotInheritable Class PackageList
        Protected Friend Shared ReadOnly nextVersion As PackageList
    End Class

    Friend NotInheritable Class PackageListConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageListConditionTable
    End Class

    Friend NotInheritable Class PackageListPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageListPartitionSettings
    End Class

    Friend NotInheritable Class PackageListProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageListProjectScope
    End Class

    Friend NotInheritable Class PackageListToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageListToolboxLayout
    End Class

    Friend NotInheritable Class PackageLoader
        Protected Friend Shared ReadOnly nextVersion As PackageLoader
    End Class

    Friend NotInheritable Class PackageLoaderConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageLoaderConditionTable
    End Class

    Friend NotInheritable Class PackageLoaderPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageLoaderPartitionSettings
    End Class

    Friend NotInheritable Class PackageLoaderProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageLoaderProjectScope
    End Class

    Friend NotInheritable Class PackageLoaderToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageLoaderToolboxLayout
    End Class

    Friend NotInheritable Class PackageManager
        Friend Shared ReadOnly nextVersion As PackageManager
    End Class

    Friend NotInheritable Class PackageManagerConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageManagerConditionTable
    End Class

    Friend NotInheritable Class PackageManagerPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageManagerPartitionSettings
    End Class

    Friend NotInheritable Class PackageManagerProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageManagerProjectScope
    End Class

    Friend NotInheritable Class PackageManagerToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageManagerToolboxLayout
    End Class

    Friend NotInheritable Class PackageOptionsConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageOptionsConditionTable
    End Class

    Friend NotInheritable Class PackageOptionsPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageOptionsPartitionSettings
    End Class

    Friend NotInheritable Class PackageOptionsProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageOptionsProjectScope
    End Class

    Friend NotInheritable Class PackageOptionsToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageOptionsToolboxLayout
    End Class

    Friend NotInheritable Class PackagePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackagePartitionSettings
    End Class

    Friend NotInheritable Class PackageProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageProjectScope
    End Class

    ''' <summary>
    ''' Neither shared field of PackageProvider has an initializer, so both start as Nothing.
    ''' PackageProvider.nextVersion Is PackageProvider.firstCaption then evaluates to True even
    ''' though no instance exists, so an identity test cannot tell one shared instance from two
    ''' unset slots.
    ''' </summary>
    Friend NotInheritable Class PackageProvider
        Friend Shared ReadOnly nextVersion As PackageProvider
        ''' <summary>
        ''' A second shared slot of the same type, with the same ReadOnly rule. It is assigned
        ''' separately from nextVersion, so the two may refer to different instances or one may be
        ''' Nothing while the other is set. Its Protected Friend access equals the Friend on
        ''' nextVersion, because the class is sealed.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As PackageProvider
    End Class

    Friend NotInheritable Class PackageProviderConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageProviderConditionTable
    End Class

    Friend NotInheritable Class PackageProviderPartitionSettings
        Friend Shared ReadOnly nextVersion As PackageProviderPartitionSettings
    End Class

    Friend NotInheritable Class PackageProviderProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageProviderProjectScope
    End Class

    Friend NotInheritable Class PackageProviderToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageProviderToolboxLayout
    End Class

    ''' <summary>
    ''' If an initializer or Shared Sub New for PackageQueue throws, the runtime wraps the failure
    ''' in TypeInitializationException. Every later access to PackageQueue, including reads of
    ''' either field, then throws that exception for the rest of the process.
    ''' </summary>
    Friend NotInheritable Class PackageQueue
        Protected Friend Shared ReadOnly nextVersion As PackageQueue
        ''' <summary>
        ''' A second ReadOnly slot beside nextVersion, set only through this class's own initializer
        ''' or Shared Sub New. Code that needs a PackageQueue must say which of the two slots it
        ''' reads, since nothing ties them to one instance.
        ''' </summary>
        Friend Shared ReadOnly firstCaption As PackageQueue
    End Class

    Friend NotInheritable Class PackageQueueConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageQueueConditionTable
    End Class

    Friend NotInheritable Class PackageQueuePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageQueuePartitionSettings
    End Class

    Friend NotInheritable Class PackageQueueProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageQueueProjectScope
    End Class

    Friend NotInheritable Class PackageQueueToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageQueueToolboxLayout
    End Class

    Friend NotInheritable Class PackageResolver
        Protected Friend Shared ReadOnly nextVersion As PackageResolver
    End Class

    Friend NotInheritable Class PackageResolverConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageResolverConditionTable
    End Class

    Friend NotInheritable Class PackageResolverPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageResolverPartitionSettings
    End Class

    Friend NotInheritable Class PackageResolverProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageResolverProjectScope
    End Class

    Friend NotInheritable Class PackageResolverToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageResolverToolboxLayout
    End Class

    ''' <summary>
    ''' The module is Friend, so its Public members reach only this assembly. Inside it they can be
    ''' used without qualification, because the module name is implied.
    ''' </summary>
    Friend Module PackageScope

        ''' <summary>
        ''' Module members are shared, so this one selection is seen by every form and every thread
        ''' in the program. It has no initializer and so starts at 0, which is GroupSet.nextVersion.
        ''' Writes from different threads are not coordinated here.
        ''' </summary>
        Public nextVersion As GroupSet

        ''' <summary>
        ''' Each value is given explicitly, so the stored numbers stay 0 to 3 even if the members
        ''' are reordered or one is inserted. Anything that saves, compares or switches on the raw
        ''' Integer depends on those numbers staying fixed.
        ''' </summary>
        Public Enum GroupSet As Integer
            ''' <summary>
            ''' This member has the same name as the module field above. VB does not bring enum
            ''' members into scope unqualified, so a bare nextVersion in this module means the field
            ''' and the member must be written GroupSet.nextVersion.
            ''' </summary>
            nextVersion = 0
            ''' <summary>
            ''' Several holder classes also declare a field named firstCaption. Inside those classes
            ''' a bare firstCaption means their own field, so this member is written
            ''' GroupSet.firstCaption there. [Enum].Parse(GetType(GroupSet), "firstCaption") returns
            ''' this member, value 1.
            ''' </summary>
            firstCaption = 1
            ''' <summary>
            ''' These values are not bit flags, and the enum has no Flags attribute.
            ''' GroupSet.firstCaption Or GroupSet.queryList yields 1 Or 2 = 3, which equals
            ''' messageID, and ToString on that result prints "messageID".
            ''' [Enum].IsDefined(GetType(GroupSet), 2) returns True, while the value 4 gives False.
            ''' </summary>
            queryList = 2
            ''' <summary>
            ''' The highest defined value is 3. The enum type does not stop out-of-range numbers: a
            ''' conversion such as CType(7, GroupSet) is accepted and stored without any check, so a
            ''' Select Case on this value needs a Case Else.
            ''' </summary>
            messageID = 3
        End Enum

    End Module

    ''' <summary>
    ''' PackageScopeConditionTable starts with the module's name but is a separate class. It neither
    ''' reads nor exposes PackageScope.nextVersion, and its own field is typed
    ''' PackageScopeConditionTable, not GroupSet.
    ''' </summary>
    Friend NotInheritable Class PackageScopeConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageScopeConditionTable
    End Class

    Friend NotInheritable Class PackageScopePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageScopePartitionSettings
    End Class

    Friend NotInheritable Class PackageScopeProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageScopeProjectScope
    End Class

    Friend NotInheritable Class PackageScopeToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageScopeToolboxLayout
    End Class

    ''' <summary>
    ''' PackageSerializer is Friend, so a Public member of a Public type cannot use it in its
    ''' signature. Such a declaration fails to compile because it would expose a Friend type outside
    ''' the assembly.
    ''' </summary>
    Friend NotInheritable Class PackageSerializer
        Friend Shared ReadOnly nextVersion As PackageSerializer
    End Class

    Friend NotInheritable Class PackageSerializerConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageSerializerConditionTable
    End Class

    Friend NotInheritable Class PackageSerializerPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageSerializerPartitionSettings
    End Class

    Friend NotInheritable Class PackageSerializerProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageSerializerProjectScope
    End Class

    Friend NotInheritable Class PackageSerializerToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageSerializerToolboxLayout
    End Class

    Friend NotInheritable Class PackageServiceConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageServiceConditionTable
    End Class

    Friend NotInheritable Class PackageServicePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageServicePartitionSettings
    End Class

    Friend NotInheritable Class PackageServiceProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageServiceProjectScope
    End Class

    Friend NotInheritable Class PackageServiceToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageServiceToolboxLayout
    End Class

    ''' <summary>
    ''' A HashSet(Of PackageSet) treats two separately built instances as distinct and the same
    ''' reference as one. Both hashing and equality come from Object and depend only on identity.
    ''' </summary>
    Friend NotInheritable Class PackageSet
        Protected Friend Shared ReadOnly nextVersion As PackageSet
    End Class

    Friend NotInheritable Class PackageSetConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageSetConditionTable
    End Class

    Friend NotInheritable Class PackageSetPartitionSettings
        Friend Shared ReadOnly nextVersion As PackageSetPartitionSettings
    End Class

    Friend NotInheritable Class PackageSetProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageSetProjectScope
    End Class

    Friend NotInheritable Class PackageSetToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageSetToolboxLayout
    End Class

    ''' <summary>
    ''' Using PackageSettings.nextVersion as a key in a Dictionary(Of PackageSettings, V) while the
    ''' field is Nothing throws ArgumentNullException. Once the field is set, the key hashes by
    ''' reference, since GetHashCode is Object's.
    ''' </summary>
    Friend NotInheritable Class PackageSettings
        Friend Shared ReadOnly nextVersion As PackageSettings
    End Class

    Friend NotInheritable Class PackageSettingsConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageSettingsConditionTable
    End Class

    Friend NotInheritable Class PackageSettingsPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageSettingsPartitionSettings
    End Class

    Friend NotInheritable Class PackageSettingsProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageSettingsProjectScope
    End Class

    Friend NotInheritable Class PackageSettingsToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageSettingsToolboxLayout
    End Class

    Friend NotInheritable Class PackageSite
        Protected Friend Shared ReadOnly nextVersion As PackageSite
    End Class

    Friend NotInheritable Class PackageSiteConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageSiteConditionTable
    End Class

    Friend NotInheritable Class PackageSitePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageSitePartitionSettings
    End Class

    Friend NotInheritable Class PackageSiteProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageSiteProjectScope
    End Class

    Friend NotInheritable Class PackageSiteToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageSiteToolboxLayout
    End Class

    Friend NotInheritable Class PackageStack
        Protected Friend Shared ReadOnly nextVersion As PackageStack
    End Class

    Friend NotInheritable Class PackageStackConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageStackConditionTable
    End Class

    Friend NotInheritable Class PackageStackPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageStackPartitionSettings
    End Class

    Friend NotInheritable Class PackageStackProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageStackProjectScope
    End Class

    Friend NotInheritable Class PackageStackToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageStackToolboxLayout
    End Class

    Friend NotInheritable Class PackageStream
        Protected Friend Shared ReadOnly nextVersion As PackageStream
    End Class

    Friend NotInheritable Class PackageStreamConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageStreamConditionTable
    End Class

    Friend NotInheritable Class PackageStreamPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageStreamPartitionSettings
    End Class

    Friend NotInheritable Class PackageStreamProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageStreamProjectScope
    End Class

    Friend NotInheritable Class PackageStreamToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageStreamToolboxLayout
    End Class

    Friend NotInheritable Class PackageTable
        Protected Friend Shared ReadOnly nextVersion As PackageTable
    End Class

    Friend NotInheritable Class PackageTableConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageTableConditionTable
    End Class

    Friend NotInheritable Class PackageTablePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageTablePartitionSettings
    End Class

    Friend NotInheritable Class PackageTableProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageTableProjectScope
    End Class

    Friend NotInheritable Class PackageTableToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageTableToolboxLayout
    End Class

    Friend NotInheritable Class PackageTokenConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageTokenConditionTable
    End Class

    Friend NotInheritable Class PackageTokenPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageTokenPartitionSettings
    End Class

    Friend NotInheritable Class PackageTokenProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageTokenProjectScope
    End Class

    Friend NotInheritable Class PackageTokenToolboxLayout
        Friend Shared ReadOnly nextVersion As PackageTokenToolboxLayout
    End Class

    Friend NotInheritable Class PackageToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageToolboxLayout
    End Class

    Friend NotInheritable Class PackageTreeConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageTreeConditionTable
    End Class

    Friend NotInheritable Class PackageTreePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageTreePartitionSettings
    End Class

    Friend NotInheritable Class PackageTreeProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageTreeProjectScope
    End Class

    Friend NotInheritable Class PackageTreeToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageTreeToolboxLayout
    End Class

    ''' <summary>
    ''' GetType(PackageType) needs no instance and returns the Type object for this class whether or
    ''' not the field is set. PackageType.nextVersion.GetType() needs an instance, so it throws
    ''' while the slot is Nothing.
    ''' </summary>
    Friend NotInheritable Class PackageType
        Friend Shared ReadOnly nextVersion As PackageType
    End Class

    Friend NotInheritable Class PackageTypeConditionTable
        Protected Friend Shared ReadOnly nextVersion As PackageTypeConditionTable
    End Class

    Friend NotInheritable Class PackageTypePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PackageTypePartitionSettings
    End Class

    Friend NotInheritable Class PackageTypeProjectScope
        Protected Friend Shared ReadOnly nextVersion As PackageTypeProjectScope
    End Class

    Friend NotInheritable Class PackageTypeToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PackageTypeToolboxLayout
    End Class

    ''' <summary>
    ''' Reflection with GetType(PageAttribute).GetField("nextVersion") and no BindingFlags returns
    ''' Nothing. The default search covers public members only, and a Protected Friend field counts
    ''' as non-public, so the call needs BindingFlags.Static Or BindingFlags.NonPublic.
    ''' </summary>
    Friend NotInheritable Class PageAttribute
        Protected Friend Shared ReadOnly nextVersion As PageAttribute
    End Class

    Friend NotInheritable Class PageAttributeConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageAttributeConditionTable
    End Class

    Friend NotInheritable Class PageAttributePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageAttributePartitionSettings
    End Class

    Friend NotInheritable Class PageAttributeProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageAttributeProjectScope
    End Class

    Friend NotInheritable Class PageAttributeToolboxLayout
        ''' <summary>
        ''' GetType(PageAttributeToolboxLayout).GetFields(BindingFlags.Static Or
        ''' BindingFlags.NonPublic) returns both nextVersion and firstCaption. The order of that
        ''' array is not guaranteed, so code that reads it looks fields up by Name.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As PageAttributeToolboxLayout
        ''' <summary>
        ''' This field is set apart from nextVersion under the same ReadOnly rule, so either slot
        ''' may be Nothing on its own. Access is the same for both despite the different modifiers.
        ''' </summary>
        Friend Shared ReadOnly firstCaption As PageAttributeToolboxLayout
    End Class

    Friend NotInheritable Class PageCollection
        Protected Friend Shared ReadOnly nextVersion As PageCollection
    End Class

    Friend NotInheritable Class PageCollectionConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageCollectionConditionTable
    End Class

    Friend NotInheritable Class PageCollectionPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageCollectionPartitionSettings
    End Class

    Friend NotInheritable Class PageCollectionProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageCollectionProjectScope
    End Class

    Friend NotInheritable Class PageCollectionToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageCollectionToolboxLayout
    End Class

    Friend NotInheritable Class PageConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageConditionTable
    End Class

    ''' <summary>
    ''' Checking that both PageContext slots are set takes two tests: PageContext.nextVersion IsNot
    ''' Nothing AndAlso PageContext.firstCaption IsNot Nothing. AndAlso skips the second read when
    ''' the first test is False, and either failure leaves the pair unusable.
    ''' </summary>
    Friend NotInheritable Class PageContext
        Friend Shared ReadOnly nextVersion As PageContext
        ''' <summary>
        ''' A separate ReadOnly slot beside nextVersion. Code that reads both must allow for each
        ''' being Nothing, or for the two differing.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As PageContext
    End Class

    Friend NotInheritable Class PageContextConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageContextConditionTable
    End Class

    Friend NotInheritable Class PageContextPartitionSettings
        Friend Shared ReadOnly nextVersion As PageContextPartitionSettings
    End Class

    Friend NotInheritable Class PageContextProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageContextProjectScope
    End Class

    Friend NotInheritable Class PageContextToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageContextToolboxLayout
    End Class

    Friend NotInheritable Class PageConverter
        Friend Shared ReadOnly nextVersion As PageConverter
        ''' <summary>
        ''' A second ReadOnly slot of the same type. Once its initializer or Shared Sub New has run,
        ''' it cannot be reassigned anywhere, including from inside the class.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As PageConverter
    End Class

    Friend NotInheritable Class PageConverterConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageConverterConditionTable
    End Class

    Friend NotInheritable Class PageConverterPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageConverterPartitionSettings
    End Class

    Friend NotInheritable Class PageConverterProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageConverterProjectScope
    End Class

    Friend NotInheritable Class PageConverterToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageConverterToolboxLayout
    End Class

    Friend NotInheritable Class PageDesignerConditionTable
        Friend Shared ReadOnly nextVersion As PageDesignerConditionTable
    End Class

    Friend NotInheritable Class PageDesignerPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageDesignerPartitionSettings
    End Class

    Friend NotInheritable Class PageDesignerProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageDesignerProjectScope
    End Class

    Friend NotInheritable Class PageDesignerToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageDesignerToolboxLayout
    End Class

    Friend NotInheritable Class PageDictionary
        Protected Friend Shared ReadOnly nextVersion As PageDictionary
    End Class

    Friend NotInheritable Class PageDictionaryConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageDictionaryConditionTable
    End Class

    Friend NotInheritable Class PageDictionaryPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageDictionaryPartitionSettings
    End Class

    Friend NotInheritable Class PageDictionaryProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageDictionaryProjectScope
    End Class

    Friend NotInheritable Class PageDictionaryToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageDictionaryToolboxLayout
    End Class

    Friend NotInheritable Class PageEditor
        Protected Friend Shared ReadOnly nextVersion As PageEditor
    End Class

    Friend NotInheritable Class PageEditorConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageEditorConditionTable
    End Class

    Friend NotInheritable Class PageEditorPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageEditorPartitionSettings
    End Class

    Friend NotInheritable Class PageEditorProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageEditorProjectScope
    End Class

    Friend NotInheritable Class PageEditorToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageEditorToolboxLayout
    End Class

    ''' <summary>
    ''' PageEventArgs has no instance members, so passing an instance as an argument conveys only
    ''' its identity. A receiver can learn nothing from it except whether it Is a known reference
    ''' such as PageEventArgs.nextVersion.
    ''' </summary>
    Friend NotInheritable Class PageEventArgs
        Protected Friend Shared ReadOnly nextVersion As PageEventArgs
    End Class

    Friend NotInheritable Class PageEventArgsConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageEventArgsConditionTable
    End Class

    Friend NotInheritable Class PageEventArgsPartitionSettings
        Friend Shared ReadOnly nextVersion As PageEventArgsPartitionSettings
    End Class

    Friend NotInheritable Class PageEventArgsProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageEventArgsProjectScope
    End Class

    Friend NotInheritable Class PageEventArgsToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageEventArgsToolboxLayout
    End Class

    Friend NotInheritable Class PageFactory
        Protected Friend Shared ReadOnly nextVersion As PageFactory
    End Class

    Friend NotInheritable Class PageFactoryConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageFactoryConditionTable
    End Class

    Friend NotInheritable Class PageFactoryPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageFactoryPartitionSettings
    End Class

    Friend NotInheritable Class PageFactoryProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageFactoryProjectScope
    End Class

    Friend NotInheritable Class PageFactoryToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageFactoryToolboxLayout
        ''' <summary>
        ''' A separate ReadOnly slot from nextVersion. For this sealed class, Friend and Protected
        ''' Friend give the same access, so the mixed modifiers do not limit either field.
        ''' </summary>
        Friend Shared ReadOnly firstCaption As PageFactoryToolboxLayout
    End Class

    Friend NotInheritable Class PageHelper
        Protected Friend Shared ReadOnly nextVersion As PageHelper
    End Class

    Friend NotInheritable Class PageHelperConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageHelperConditionTable
    End Class

    Friend NotInheritable Class PageHelperPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageHelperPartitionSettings
    End Class

    Friend NotInheritable Class PageHelperProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageHelperProjectScope
    End Class

    Friend NotInheritable Class PageHelperToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageHelperToolboxLayout
    End Class

    Friend NotInheritable Class PageInfo
        Protected Friend Shared ReadOnly nextVersion As PageInfo
    End Class

    Friend NotInheritable Class PageInfoConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageInfoConditionTable
    End Class

    Friend NotInheritable Class PageInfoPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageInfoPartitionSettings
    End Class

    Friend NotInheritable Class PageInfoProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageInfoProjectScope
    End Class

    Friend NotInheritable Class PageInfoToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageInfoToolboxLayout
    End Class

    ''' <summary>
    ''' PageInvoker satisfies a New constraint because its implicit Sub New is Public and takes no
    ''' parameters. A generic method declared with (Of T As New) can therefore create a PageInvoker
    ''' through T.
    ''' </summary>
    Friend NotInheritable Class PageInvoker
        Friend Shared ReadOnly nextVersion As PageInvoker
    End Class

    Friend NotInheritable Class PageInvokerConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageInvokerConditionTable
    End Class

    Friend NotInheritable Class PageInvokerPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageInvokerPartitionSettings
    End Class

    Friend NotInheritable Class PageInvokerProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageInvokerProjectScope
    End Class

    Friend NotInheritable Class PageInvokerToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageInvokerToolboxLayout
    End Class

    ''' <summary>
    ''' The field is a reference type, so its own Nothing marks the unset state without wrapping it
    ''' in Nullable(Of T). The ?. operator, as in PageLayout.nextVersion?.ToString(), yields Nothing
    ''' instead of throwing while the slot is empty.
    ''' </summary>
    Friend NotInheritable Class PageLayout
        Friend Shared ReadOnly nextVersion As PageLayout
    End Class

    Friend NotInheritable Class PageLayoutConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageLayoutConditionTable
    End Class

    Friend NotInheritable Class PageLayoutPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageLayoutPartitionSettings
    End Class

    Friend NotInheritable Class PageLayoutProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageLayoutProjectScope
    End Class

    Friend NotInheritable Class PageLayoutToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageLayoutToolboxLayout
    End Class

    Friend NotInheritable Class PageList
        Protected Friend Shared ReadOnly nextVersion As PageList
    End Class

    Friend NotInheritable Class PageListConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageListConditionTable
    End Class

    Friend NotInheritable Class PageListPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageListPartitionSettings
    End Class

    Friend NotInheritable Class PageListProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageListProjectScope
    End Class

    Friend NotInheritable Class PageListToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageListToolboxLayout
    End Class

    ''' <summary>
    ''' If one Shared Sub New assigned the same New PageLoader() to both slots,
    ''' PageLoader.nextVersion Is PageLoader.firstCaption would be True. Two separate New calls
    ''' would give two distinct instances, and the test would be False.
    ''' </summary>
    Friend NotInheritable Class PageLoader
        Friend Shared ReadOnly nextVersion As PageLoader
        ''' <summary>
        ''' A second shared slot beside nextVersion. Both are fixed after type initialization, so
        ''' swapping which instance each holds means changing their initializers or Shared Sub New.
        ''' </summary>
        Protected Friend Shared ReadOnly firstCaption As PageLoader
    End Class

    Friend NotInheritable Class PageLoaderConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageLoaderConditionTable
    End Class

    Friend NotInheritable Class PageLoaderPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageLoaderPartitionSettings
    End Class

    Friend NotInheritable Class PageLoaderProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageLoaderProjectScope
    End Class

    Friend NotInheritable Class PageLoaderToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageLoaderToolboxLayout
    End Class

    Friend NotInheritable Class PageManagerConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageManagerConditionTable
    End Class

    Friend NotInheritable Class PageManagerPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageManagerPartitionSettings
    End Class

    ''' <summary>
    ''' An object initializer such as New PageManagerProjectScope With {...} cannot set either
    ''' field. Object initializers reach instance members only, and both fields here are Shared and
    ''' ReadOnly.
    ''' </summary>
    Friend NotInheritable Class PageManagerProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageManagerProjectScope
        ''' <summary>
        ''' A separate ReadOnly slot of the holder's own type. It is independent of nextVersion and
        ''' may be Nothing while the other is set.
        ''' </summary>
        Friend Shared ReadOnly firstCaption As PageManagerProjectScope
    End Class

    Friend NotInheritable Class PageManagerToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageManagerToolboxLayout
    End Class

    Friend NotInheritable Class PageOptions
        Friend Shared ReadOnly nextVersion As PageOptions
    End Class

    Friend NotInheritable Class PageOptionsConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageOptionsConditionTable
    End Class

    Friend NotInheritable Class PageOptionsPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageOptionsPartitionSettings
    End Class

    Friend NotInheritable Class PageOptionsProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageOptionsProjectScope
    End Class

    Friend NotInheritable Class PageOptionsToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageOptionsToolboxLayout
    End Class

    Friend NotInheritable Class PagePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PagePartitionSettings
    End Class

    Friend NotInheritable Class PageProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageProjectScope
    End Class

    ''' <summary>
    ''' Like every holder here, the shared field is typed as the class itself. Any instance it will
    ''' hold has to be built by code inside this class, since only that code may assign a ReadOnly
    ''' shared field.
    ''' </summary>
    Friend NotInheritable Class PageProvider
        ''' <summary>
        ''' PageProvider implements no IComparable, so Array.Sort over PageProvider instances
        ''' without a comparer throws InvalidOperationException once it compares two non-Nothing
        ''' elements.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As PageProvider
    End Class

    Friend NotInheritable Class PageProviderConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageProviderConditionTable
    End Class

    Friend NotInheritable Class PageProviderPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageProviderPartitionSettings
    End Class

    Friend NotInheritable Class PageProviderProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageProviderProjectScope
    End Class

    Friend NotInheritable Class PageProviderToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageProviderToolboxLayout
    End Class

    ''' <summary>
    ''' PageQueue is unrelated to PackageQueue. PageQueue holds a single self-typed slot, while
    ''' PackageQueue holds two, and neither type converts to the other.
    ''' </summary>
    Friend NotInheritable Class PageQueue
        Protected Friend Shared ReadOnly nextVersion As PageQueue
    End Class

    Friend NotInheritable Class PageQueueConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageQueueConditionTable
    End Class

    Friend NotInheritable Class PageQueuePartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageQueuePartitionSettings
    End Class

    Friend NotInheritable Class PageQueueProjectScope
        Protected Friend Shared ReadOnly nextVersion As PageQueueProjectScope
    End Class

    Friend NotInheritable Class PageQueueToolboxLayout
        Protected Friend Shared ReadOnly nextVersion As PageQueueToolboxLayout
    End Class

    ''' <summary>
    ''' A generic method declared (Of T As Class) accepts PageResolver.nextVersion or any other
    ''' holder's field, since each holder is a reference type. A Structure constraint would reject
    ''' all of them.
    ''' </summary>
    Friend NotInheritable Class PageResolver
        Protected Friend Shared ReadOnly nextVersion As PageResolver
    End Class

    Friend NotInheritable Class PageResolverConditionTable
        Protected Friend Shared ReadOnly nextVersion As PageResolverConditionTable
    End Class

    Friend NotInheritable Class PageResolverPartitionSettings
        Protected Friend Shared ReadOnly nextVersion As PageResolverPartitionSettings
    End Class

    Friend NotInheritable Class PageResolverProjectScope
        ''' <summary>
        ''' In this namespace, each holder is a sealed Friend class whose one or two Shared ReadOnly
        ''' fields are typed as the holder itself. Code that reads any holder can rely on that shape
        ''' and on nothing more.
        ''' </summary>
        Protected Friend Shared ReadOnly nextVersion As PageResolverProjectScope
    End Class

End Namespace
