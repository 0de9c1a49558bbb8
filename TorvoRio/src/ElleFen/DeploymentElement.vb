' ReSharper disable once CheckNamespace

Namespace ElleFen
''' <summary>
''' Same pattern as the database holders: a sealed class with one shared read-only field of its own
''' type. Protected Friend here again means Friend in practice.
''' </summary>
Friend NotInheritable Class DeploymentResolver
	''' <summary>
	''' This field can be set only by an initializer or a Shared Sub New of DeploymentResolver. No
	''' other holder, and no later code, can replace it once type initialization is done. Without
	''' such an assignment it stays Nothing.
	''' </summary>
	Protected Friend Shared ReadOnly nextVersion As DeploymentResolver
End Class

''' <summary>
''' DeploymentQueue declares no instance fields, properties or methods, so an instance of it carries
''' no data of its own; the shared slot below is the only member this declaration gives it.
''' </summary>
Friend NotInheritable Class DeploymentQueue
	Protected Friend Shared ReadOnly nextVersion As DeploymentQueue
End Class

''' <summary>
''' The slot stores a reference, so two reads of DeploymentSerializer.nextVersion give the same
''' object. No = operator is declared for the type, so comparisons use Is or IsNot.
''' </summary>
Friend NotInheritable Class DeploymentSerializer
	Protected Friend Shared ReadOnly nextVersion As DeploymentSerializer
End Class

''' <summary>
''' Every holder in this file names its field nextVersion. The class name before the dot picks the
''' slot, and inside a class body an unqualified nextVersion binds to that class's own field.
''' </summary>
Friend NotInheritable Class DeploymentStream
	Protected Friend Shared ReadOnly nextVersion As DeploymentStream
End Class

''' <summary>
''' When the slot holds Nothing, any member access through DeploymentToken.nextVersion raises a
''' NullReferenceException. Callers should test IsNot Nothing or use the ?. operator wherever the
''' slot may be empty.
''' </summary>
Friend NotInheritable Class DeploymentToken
	Protected Friend Shared ReadOnly nextVersion As DeploymentToken
End Class

''' <summary>
''' DeploymentType is unrelated to System.Type. GetType(DeploymentType) returns the System.Type
''' describing this holder, while DeploymentType.nextVersion returns a DeploymentType reference, and
''' neither converts to the other.
''' </summary>
Friend NotInheritable Class DeploymentType
	Protected Friend Shared ReadOnly nextVersion As DeploymentType
End Class

''' <summary>
''' Reflection sees this field as static, non-public and init-only. GetField("nextVersion",
''' BindingFlags.Static Or BindingFlags.NonPublic) finds it, and FieldInfo.IsInitOnly is True
''' because it is ReadOnly.
''' </summary>
Friend NotInheritable Class DeploymentSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentSettings
End Class

''' <summary>
''' Code that is generic over a type parameter T cannot read T.nextVersion, because shared members
''' are reached only through a named type. Callers must write DeploymentScope.nextVersion directly.
''' </summary>
Friend NotInheritable Class DeploymentScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentScope
End Class

''' <summary>
''' Type initialization, which may assign this slot, runs at most once for the loaded type. The
''' runtime makes other threads wait until it finishes, so every reader of
''' DeploymentTree.nextVersion sees one value.
''' </summary>
Friend NotInheritable Class DeploymentTree
	Protected Friend Shared ReadOnly nextVersion As DeploymentTree
End Class

''' <summary>
''' The value is fixed once type initialization ends, so reads of DeploymentProvider.nextVersion
''' need no lock. A copy kept in a local stays equal to the field for the rest of the run.
''' </summary>
Friend NotInheritable Class DeploymentProvider
	Protected Friend Shared ReadOnly nextVersion As DeploymentProvider
End Class

''' <summary>
''' NotInheritable stops any class from deriving from DeploymentToolboxLayout. A reference of this
''' type therefore points either to an object whose exact runtime type is DeploymentToolboxLayout or
''' to Nothing.
''' </summary>
Friend NotInheritable Class DeploymentToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentToolboxLayout
End Class

''' <summary>
''' No Sub New is written in this block, so VB supplies a public parameterless one. Code in the
''' assembly can create DeploymentProjectScope instances even though they hold no instance state.
''' </summary>
Friend NotInheritable Class DeploymentProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentProjectScope
End Class

''' <summary>
''' DeploymentConditionTable is its own type, not a variant of Deployment. A field typed as one
''' cannot hold the other.
''' </summary>
Friend NotInheritable Class DeploymentConditionTable
	''' <summary>
	''' A first read of DeploymentConditionTable.nextVersion from another holder's code runs this
	''' class's type initialization before the value is returned, if it has not run yet.
	''' </summary>
	Protected Friend Shared ReadOnly nextVersion As DeploymentConditionTable
End Class

''' <summary>
''' Sealed, and only self-typed fields are declared. Deployment.nextVersion can hold a Deployment
''' reference or Nothing, and no other holder type.
''' </summary>
Friend NotInheritable Class Deployment
	''' <summary>
	''' Plain Friend; on a NotInheritable class this matches Protected Friend, so any code in the
	''' assembly can read Deployment.nextVersion.
	''' </summary>
	Friend Shared ReadOnly nextVersion As Deployment
End Class

''' <summary>
''' DeploymentAttribute and the Attribute-prefixed holders below are separate sealed types. A shared
''' name prefix gives them no conversions between one another.
''' </summary>
Friend NotInheritable Class DeploymentAttribute
	Protected Friend Shared ReadOnly nextVersion As DeploymentAttribute
End Class

Friend NotInheritable Class DeploymentAttributeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentAttributeConditionTable
End Class

Friend NotInheritable Class DeploymentAttributePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentAttributePartitionSettings
End Class

Friend NotInheritable Class DeploymentAttributeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentAttributeProjectScope
End Class

Friend NotInheritable Class DeploymentAttributeToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentAttributeToolboxLayout
End Class

''' <summary>
''' Assigning DeploymentCollection.nextVersion to a variable typed as a sibling such as
''' DeploymentCollectionConditionTable is rejected, because no conversion exists between the two
''' classes.
''' </summary>
Friend NotInheritable Class DeploymentCollection
	Protected Friend Shared ReadOnly nextVersion As DeploymentCollection
End Class

Friend NotInheritable Class DeploymentCollectionConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentCollectionConditionTable
End Class

Friend NotInheritable Class DeploymentCollectionPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentCollectionPartitionSettings
End Class

Friend NotInheritable Class DeploymentCollectionProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentCollectionProjectScope
End Class

Friend NotInheritable Class DeploymentCollectionToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentCollectionToolboxLayout
End Class

''' <summary>
''' DeploymentContextConditionTable.nextVersion and DeploymentContextPartitionSettings.nextVersion
''' are fields in separate types. Assigning one during its type initialization leaves the other
''' untouched.
''' </summary>
Friend NotInheritable Class DeploymentContextConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentContextConditionTable
End Class

Friend NotInheritable Class DeploymentContextPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentContextPartitionSettings
End Class

Friend NotInheritable Class DeploymentContextProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentContextProjectScope
End Class

Friend NotInheritable Class DeploymentContextToolboxLayout
	''' <summary>
	''' Friend access here differs in wording only; the reach is the same as the Protected Friend
	''' fields of the sibling ToolboxLayout holders.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentContextToolboxLayout
End Class

''' <summary>
''' Friend on the class limits DeploymentConverter and its field to the declaring assembly. Normal
''' code in another assembly sees neither the type nor nextVersion.
''' </summary>
Friend NotInheritable Class DeploymentConverter
	Protected Friend Shared ReadOnly nextVersion As DeploymentConverter
End Class

Friend NotInheritable Class DeploymentConverterConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentConverterConditionTable
End Class

Friend NotInheritable Class DeploymentConverterPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentConverterPartitionSettings
End Class

Friend NotInheritable Class DeploymentConverterProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentConverterProjectScope
End Class

Friend NotInheritable Class DeploymentConverterToolboxLayout
	''' <summary>
	''' This field is written with Friend. Reflection reports it with FieldInfo.IsAssembly True,
	''' while Protected Friend fields report IsFamilyOrAssembly True, even though source code in the
	''' assembly reads both the same way.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentConverterToolboxLayout
End Class

''' <summary>
''' DeploymentDesigner and its four suffixed companions below each own a separate nextVersion. A
''' value placed in one is not visible through the others.
''' </summary>
Friend NotInheritable Class DeploymentDesigner
	Protected Friend Shared ReadOnly nextVersion As DeploymentDesigner
End Class

Friend NotInheritable Class DeploymentDesignerConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentDesignerConditionTable
End Class

Friend NotInheritable Class DeploymentDesignerPartitionSettings
	''' <summary>
	''' A reflection filter that matches only FamORAssem fields skips this Friend field but matches
	''' the Protected Friend fields of the other Designer holders. Code listing these slots by
	''' reflection should accept both access kinds.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentDesignerPartitionSettings
End Class

Friend NotInheritable Class DeploymentDesignerProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentDesignerProjectScope
End Class

Friend NotInheritable Class DeploymentDesignerToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentDesignerToolboxLayout
End Class

''' <summary>
''' The usual form is DeploymentDictionary.nextVersion. Reading it through an instance variable, as
''' in someValue.nextVersion, is allowed by VB with a warning and refers to the same shared slot.
''' </summary>
Friend NotInheritable Class DeploymentDictionary
	Friend Shared ReadOnly nextVersion As DeploymentDictionary
End Class

Friend NotInheritable Class DeploymentDictionaryConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentDictionaryConditionTable
End Class

Friend NotInheritable Class DeploymentDictionaryPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentDictionaryPartitionSettings
End Class

Friend NotInheritable Class DeploymentDictionaryProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentDictionaryProjectScope
End Class

Friend NotInheritable Class DeploymentDictionaryToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentDictionaryToolboxLayout
End Class

Friend NotInheritable Class DeploymentEditor
	''' <summary>
	''' Making this field Public would still not expose it outside the assembly, because the
	''' enclosing class is Friend and caps the reach of its members.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentEditor
End Class

Friend NotInheritable Class DeploymentEditorConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentEditorConditionTable
End Class

Friend NotInheritable Class DeploymentEditorPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentEditorPartitionSettings
End Class

Friend NotInheritable Class DeploymentEditorProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentEditorProjectScope
End Class

Friend NotInheritable Class DeploymentEditorToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentEditorToolboxLayout
End Class

''' <summary>
''' Second holder in this file pattern with two shared fields, like DatabaseScope. The type holds no
''' instance state, only shared fields, so these slots are the whole content.
''' </summary>
Friend NotInheritable Class DeploymentEventArgs
	''' <summary>
	''' Friend and Protected Friend on the two fields give identical access, because no class can
	''' derive from DeploymentEventArgs.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentEventArgs
	''' <summary>
	''' A separate slot from nextVersion with the same type. Each is assigned at most once during
	''' type initialization and read independently afterwards.
	''' </summary>
	Protected Friend Shared ReadOnly firstCaption As DeploymentEventArgs
End Class

''' <summary>
''' The EventArgs-suffixed holders from here on hold one nextVersion slot each, unlike
''' DeploymentEventArgs, which adds firstCaption. A reference to firstCaption on these types will
''' not compile.
''' </summary>
Friend NotInheritable Class DeploymentEventArgsConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentEventArgsConditionTable
End Class

Friend NotInheritable Class DeploymentEventArgsPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentEventArgsPartitionSettings
End Class

Friend NotInheritable Class DeploymentEventArgsProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentEventArgsProjectScope
End Class

Friend NotInheritable Class DeploymentEventArgsToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentEventArgsToolboxLayout
End Class

''' <summary>
''' A shared field is a garbage-collection root. An object stored in this slot stays reachable as
''' long as the type is loaded and is not collected during the run.
''' </summary>
Friend NotInheritable Class DeploymentFactoryConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentFactoryConditionTable
End Class

Friend NotInheritable Class DeploymentFactoryPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentFactoryPartitionSettings
End Class

Friend NotInheritable Class DeploymentFactoryProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentFactoryProjectScope
End Class

Friend NotInheritable Class DeploymentFactoryToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentFactoryToolboxLayout
End Class

''' <summary>
''' DeploymentHelper is a class, not a Module, so its shared field is not promoted into the
''' namespace. Outside the class it needs the DeploymentHelper qualifier unless the class itself is
''' imported.
''' </summary>
Friend NotInheritable Class DeploymentHelper
	Protected Friend Shared ReadOnly nextVersion As DeploymentHelper
End Class

Friend NotInheritable Class DeploymentHelperConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentHelperConditionTable
End Class

Friend NotInheritable Class DeploymentHelperPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentHelperPartitionSettings
End Class

Friend NotInheritable Class DeploymentHelperProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentHelperProjectScope
End Class

Friend NotInheritable Class DeploymentHelperToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentHelperToolboxLayout
End Class

''' <summary>
''' DeploymentInfo declares no Equals override here, so two instances compare through Object.Equals
''' by reference identity. Since instances carry no state, that identity is the only thing that
''' tells them apart.
''' </summary>
Friend NotInheritable Class DeploymentInfo
	Protected Friend Shared ReadOnly nextVersion As DeploymentInfo
End Class

Friend NotInheritable Class DeploymentInfoConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentInfoConditionTable
End Class

Friend NotInheritable Class DeploymentInfoPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentInfoPartitionSettings
End Class

Friend NotInheritable Class DeploymentInfoProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentInfoProjectScope
End Class

Friend NotInheritable Class DeploymentInfoToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentInfoToolboxLayout
End Class

''' <summary>
''' Renaming this field means updating each DeploymentInvoker.nextVersion reference. Every holder
''' uses the same field name, so a plain text replace would also change the other holders' fields.
''' </summary>
Friend NotInheritable Class DeploymentInvoker
	Protected Friend Shared ReadOnly nextVersion As DeploymentInvoker
End Class

Friend NotInheritable Class DeploymentInvokerConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentInvokerConditionTable
End Class

Friend NotInheritable Class DeploymentInvokerPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentInvokerPartitionSettings
End Class

Friend NotInheritable Class DeploymentInvokerProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentInvokerProjectScope
End Class

Friend NotInheritable Class DeploymentInvokerToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentInvokerToolboxLayout
End Class

''' <summary>
''' DeploymentLayout and DeploymentLayoutToolboxLayout are different types despite the repeated
''' word. A value of either cannot be assigned to a variable of the other.
''' </summary>
Friend NotInheritable Class DeploymentLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentLayout
End Class

Friend NotInheritable Class DeploymentLayoutConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentLayoutConditionTable
End Class

Friend NotInheritable Class DeploymentLayoutPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentLayoutPartitionSettings
End Class

Friend NotInheritable Class DeploymentLayoutProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentLayoutProjectScope
End Class

Friend NotInheritable Class DeploymentLayoutToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentLayoutToolboxLayout
End Class

''' <summary>
''' The field's type matches its class exactly, so Dim x As DeploymentListConditionTable =
''' DeploymentListConditionTable.nextVersion needs no cast. x is Nothing whenever the slot is.
''' </summary>
Friend NotInheritable Class DeploymentListConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentListConditionTable
End Class

Friend NotInheritable Class DeploymentListPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentListPartitionSettings
End Class

Friend NotInheritable Class DeploymentListProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentListProjectScope
End Class

Friend NotInheritable Class DeploymentListToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentListToolboxLayout
End Class

''' <summary>
''' Type initialization of DeploymentLoader, and so any assignment of its slot, is separate from
''' that of the Loader-suffixed holders below. Touching one does not initialize the others.
''' </summary>
Friend NotInheritable Class DeploymentLoader
	Protected Friend Shared ReadOnly nextVersion As DeploymentLoader
End Class

Friend NotInheritable Class DeploymentLoaderConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentLoaderConditionTable
End Class

Friend NotInheritable Class DeploymentLoaderProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentLoaderProjectScope
End Class

Friend NotInheritable Class DeploymentLoaderToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentLoaderToolboxLayout
End Class

''' <summary>
''' If the type initialization that fills this slot throws, every later access to
''' DeploymentManager.nextVersion raises TypeInitializationException for the rest of the run. The
''' initializer is not retried.
''' </summary>
Friend NotInheritable Class DeploymentManager
	Protected Friend Shared ReadOnly nextVersion As DeploymentManager
End Class

Friend NotInheritable Class DeploymentManagerConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentManagerConditionTable
End Class

Friend NotInheritable Class DeploymentManagerPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentManagerPartitionSettings
End Class

Friend NotInheritable Class DeploymentManagerProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentManagerProjectScope
End Class

Friend NotInheritable Class DeploymentManagerToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentManagerToolboxLayout
End Class

''' <summary>
''' DeploymentOptions is a class, so Nothing is a possible state of this slot. A Structure-typed
''' field would always hold a default value instead, so readers here cannot assume a value is
''' present.
''' </summary>
Friend NotInheritable Class DeploymentOptions
	Protected Friend Shared ReadOnly nextVersion As DeploymentOptions
End Class

Friend NotInheritable Class DeploymentOptionsConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentOptionsConditionTable
End Class

Friend NotInheritable Class DeploymentOptionsPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentOptionsPartitionSettings
End Class

Friend NotInheritable Class DeploymentOptionsProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentOptionsProjectScope
End Class

Friend NotInheritable Class DeploymentOptionsToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentOptionsToolboxLayout
End Class

Friend NotInheritable Class DeploymentProviderConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentProviderConditionTable
End Class

Friend NotInheritable Class DeploymentProviderPartitionSettings
	''' <summary>
	''' Friend access, equivalent to its Protected Friend neighbours on a sealed class.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentProviderPartitionSettings
End Class

Friend NotInheritable Class DeploymentProviderProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentProviderProjectScope
End Class

Friend NotInheritable Class DeploymentProviderToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentProviderToolboxLayout
End Class

Friend NotInheritable Class DeploymentQueueConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentQueueConditionTable
End Class

Friend NotInheritable Class DeploymentQueuePartitionSettings
	''' <summary>
	''' Narrowing this field to Private would leave it readable only inside
	''' DeploymentQueuePartitionSettings, and this class declares no other members that read it.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentQueuePartitionSettings
End Class

Friend NotInheritable Class DeploymentQueueProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentQueueProjectScope
End Class

Friend NotInheritable Class DeploymentQueueToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentQueueToolboxLayout
End Class

''' <summary>
''' The Resolver family has five holder types in this file: DeploymentResolver and the four suffixed
''' ones starting here. Each owns one independent slot.
''' </summary>
Friend NotInheritable Class DeploymentResolverConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentResolverConditionTable
End Class

Friend NotInheritable Class DeploymentResolverPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentResolverPartitionSettings
End Class

Friend NotInheritable Class DeploymentResolverProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentResolverProjectScope
End Class

Friend NotInheritable Class DeploymentResolverToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentResolverToolboxLayout
End Class

''' <summary>
''' Namespace ElleFen is relative to the project's root namespace. Lookups by string, such as
''' Type.GetType, must use the root namespace if one is set, then
''' ElleFen.DeploymentScopeConditionTable.
''' </summary>
Friend NotInheritable Class DeploymentScopeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentScopeConditionTable
End Class

Friend NotInheritable Class DeploymentScopePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentScopePartitionSettings
End Class

Friend NotInheritable Class DeploymentScopeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentScopeProjectScope
End Class

Friend NotInheritable Class DeploymentScopeToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentScopeToolboxLayout
End Class

''' <summary>
''' Passing DeploymentSerializerConditionTable.nextVersion to a ByRef parameter outside this class's
''' shared initialization hands the method a temporary copy. Any assignment the method makes does
''' not reach the field.
''' </summary>
Friend NotInheritable Class DeploymentSerializerConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentSerializerConditionTable
End Class

Friend NotInheritable Class DeploymentSerializerPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentSerializerPartitionSettings
End Class

Friend NotInheritable Class DeploymentSerializerProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentSerializerProjectScope
End Class

Friend NotInheritable Class DeploymentSerializerToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentSerializerToolboxLayout
End Class

''' <summary>
''' Inside a Shared Sub New of this class, a read of nextVersion before its assignment line gives
''' Nothing. The field holds Nothing until an assignment actually runs.
''' </summary>
Friend NotInheritable Class DeploymentServiceConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentServiceConditionTable
End Class

Friend NotInheritable Class DeploymentServicePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentServicePartitionSettings
End Class

Friend NotInheritable Class DeploymentServiceProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentServiceProjectScope
End Class

Friend NotInheritable Class DeploymentServiceToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentServiceToolboxLayout
End Class

''' <summary>
''' Set here is only a name prefix. DeploymentSetConditionTable declares no Add, Contains or item
''' members, and its slot holds at most one reference.
''' </summary>
Friend NotInheritable Class DeploymentSetConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentSetConditionTable
End Class

Friend NotInheritable Class DeploymentSetPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentSetPartitionSettings
End Class

Friend NotInheritable Class DeploymentSetProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentSetProjectScope
End Class

Friend NotInheritable Class DeploymentSetToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentSetToolboxLayout
End Class

Friend NotInheritable Class DeploymentSettingsConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentSettingsConditionTable
End Class

Friend NotInheritable Class DeploymentSettingsPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentSettingsPartitionSettings
End Class

Friend NotInheritable Class DeploymentSettingsProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentSettingsProjectScope
End Class

Friend NotInheritable Class DeploymentSettingsToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentSettingsToolboxLayout
End Class

''' <summary>
''' The slot's type is the class itself, so reading nextVersion from a value of this type, with the
''' warning that brings, returns the same shared field. It does not step through a chain of distinct
''' objects.
''' </summary>
Friend NotInheritable Class DeploymentSiteConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentSiteConditionTable
End Class

Friend NotInheritable Class DeploymentSitePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentSitePartitionSettings
End Class

Friend NotInheritable Class DeploymentSiteProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentSiteProjectScope
End Class

Friend NotInheritable Class DeploymentSiteToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentSiteToolboxLayout
End Class

''' <summary>
''' DeploymentStackConditionTable declares no Push or Pop members. Once type initialization ends,
''' the stored reference is not replaced for the rest of the run.
''' </summary>
Friend NotInheritable Class DeploymentStackConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentStackConditionTable
End Class

Friend NotInheritable Class DeploymentStackPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentStackPartitionSettings
End Class

Friend NotInheritable Class DeploymentStackProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentStackProjectScope
End Class

Friend NotInheritable Class DeploymentStackToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentStackToolboxLayout
End Class

''' <summary>
''' This declaration names no base type and owns no disposable resources. Its instances and its
''' slot, as declared here, need no Dispose call or Using block.
''' </summary>
Friend NotInheritable Class DeploymentStreamConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentStreamConditionTable
End Class

Friend NotInheritable Class DeploymentStreamProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentStreamProjectScope
End Class

Friend NotInheritable Class DeploymentStreamToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentStreamToolboxLayout
End Class

Friend NotInheritable Class DeploymentTableConditionTable
	''' <summary>
	''' Friend access, equivalent to Protected Friend here, so callers in the assembly read it the
	''' same way as the other ConditionTable holders.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DeploymentTableConditionTable
End Class

''' <summary>
''' Adding an initializer such as = New DeploymentTablePartitionSettings() to this line would fill
''' the slot during type initialization, before any read. Without one, readers get Nothing unless a
''' Shared Sub New assigns it.
''' </summary>
Friend NotInheritable Class DeploymentTablePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentTablePartitionSettings
End Class

Friend NotInheritable Class DeploymentTableProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentTableProjectScope
End Class

Friend NotInheritable Class DeploymentTableToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentTableToolboxLayout
End Class

''' <summary>
''' A parameter typed as DeploymentTokenConditionTable accepts
''' DeploymentTokenConditionTable.nextVersion directly. Passing
''' DeploymentTokenPartitionSettings.nextVersion there is rejected, since the two classes have no
''' conversion.
''' </summary>
Friend NotInheritable Class DeploymentTokenConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentTokenConditionTable
End Class

Friend NotInheritable Class DeploymentTokenPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentTokenPartitionSettings
End Class

Friend NotInheritable Class DeploymentTokenProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentTokenProjectScope
End Class

Friend NotInheritable Class DeploymentTokenToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentTokenToolboxLayout
End Class

''' <summary>
''' Tree-suffixed holders keep no parent or child links. Each slot points only to a value of its own
''' class, so these types express no structure between DeploymentTree and its suffixed holders.
''' </summary>
Friend NotInheritable Class DeploymentTreeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentTreeConditionTable
End Class

Friend NotInheritable Class DeploymentTreePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentTreePartitionSettings
End Class

Friend NotInheritable Class DeploymentTreeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentTreeProjectScope
End Class

Friend NotInheritable Class DeploymentTreeToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeploymentTreeToolboxLayout
End Class

''' <summary>
''' A new holder in this style needs only a NotInheritable class and one Shared ReadOnly field typed
''' as that same class. Giving it the name nextVersion keeps reflection lookups by that name
''' uniform.
''' </summary>
Friend NotInheritable Class DeploymentTypeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeploymentTypeConditionTable
End Class

Friend NotInheritable Class DeploymentTypePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeploymentTypePartitionSettings
End Class

Friend NotInheritable Class DeploymentTypeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeploymentTypeProjectScope
End Class

Friend NotInheritable Class DeploymentTypeToolboxLayout
	''' <summary>
	''' This is the last holder before End Namespace closes ElleFen. A holder declared after that
	''' line would fall in the project's root namespace, not in ElleFen.
	''' </summary>
	Protected Friend Shared ReadOnly nextVersion As DeploymentTypeToolboxLayout
End Class
End Namespace
