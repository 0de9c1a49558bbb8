Namespace ElleFen
''' <summary>
''' NotInheritable rules out subclasses, so Protected Friend on a member here gives the same reach
''' as Friend: code in this assembly only. The Friend class keeps the type itself out of other
''' assemblies as well. Both rules apply to every class in this file.
''' </summary>
Friend NotInheritable Class Database
    ''' <summary>
    ''' Being Shared, this field holds one value per type per application domain, not one per
    ''' instance. Only a shared field initializer or the Shared constructor of this type can assign
    ''' it, because it is ReadOnly. Until one of those assigns it, it holds Nothing, so a reader
    ''' cannot assume a value.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As Database
    ''' <summary>
    ''' This is a second, independent shared slot of the same type. Assigning nextVersion never
    ''' assigns firstCaption, and the reverse is also true.
    ''' </summary>
    Friend Shared ReadOnly firstCaption As Database
End Class
''' <summary>
''' DatabaseAttribute declares its own nextVersion, which is a separate field from
''' Database.nextVersion despite the shared name. Code outside either class has to qualify it, as in
''' DatabaseAttribute.nextVersion, to be sure which slot it reads.
''' </summary>
Friend NotInheritable Class DatabaseAttribute
    ''' <summary>
    ''' The field's type is its declaring class, and that class is NotInheritable. So the field can
    ''' only ever hold Nothing or an instance of exactly DatabaseAttribute, never an instance of
    ''' some derived class.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As DatabaseAttribute
End Class
''' <summary>
''' A Friend type such as this cannot appear in the signature of a Public member of a Public type;
''' the compiler rejects that. Any method or property that passes DatabaseAttributeConditionTable
''' values around must itself have Friend reach or narrower.
''' </summary>
Friend NotInheritable Class DatabaseAttributeConditionTable
    ''' <summary>
    ''' A method or property setter that tries to replace this value does not compile. Making it
    ''' replaceable means dropping ReadOnly, and then any code in the assembly could overwrite it at
    ''' any time.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As DatabaseAttributeConditionTable
End Class
''' <summary>
''' DatabaseAttributePartitionSettings follows the same pattern as the classes around it: one
''' shared, self-typed, read-only field and nothing else declared in this block.
''' </summary>
Friend NotInheritable Class DatabaseAttributePartitionSettings
    ''' <summary>
    ''' Passing this field to a ByRef parameter outside the Shared constructor hands the callee a
    ''' temporary copy. An assignment made by the callee never reaches
    ''' DatabaseAttributePartitionSettings.nextVersion.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As DatabaseAttributePartitionSettings
End Class
''' <summary>
''' Because DatabaseAttributeProjectScope is NotInheritable, a test such as TypeOf x Is
''' DatabaseAttributeProjectScope gives the same answer as comparing x.GetType() with
''' GetType(DatabaseAttributeProjectScope).
''' </summary>
Friend NotInheritable Class DatabaseAttributeProjectScope
    ''' <summary>
    ''' Reading the field while it is Nothing raises no error. Calling a member through it does: the
    ''' NullReferenceException appears at the member access, so callers test IsNot Nothing first.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As DatabaseAttributeProjectScope
End Class
''' <summary>
''' Removing NotInheritable would let classes in this assembly derive from
''' DatabaseAttributeToolboxLayout, and nextVersion could then hold a derived instance. With the
''' modifier in place, that cannot happen.
''' </summary>
Friend NotInheritable Class DatabaseAttributeToolboxLayout
    ''' <summary>
    ''' Inside DatabaseAttributeToolboxLayout's own code this field can be named without
    ''' qualification. Elsewhere it takes the class name as prefix, since no instance is needed to
    ''' reach a Shared member.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As DatabaseAttributeToolboxLayout
End Class
''' <summary>
''' The access modifiers here are the reverse of those on Database. Because this class is
''' NotInheritable too, swapping Friend and Protected Friend changes nothing about which code can
''' read either field.
''' </summary>
Friend NotInheritable Class DatabaseCollection
    ''' <summary>
    ''' ReadOnly fixes only which object the field refers to. It does not stop changes to the state
    ''' of that object through the reference.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseCollection
    ''' <summary>
    ''' firstCaption and nextVersion are both typed DatabaseCollection, so either can hold the same
    ''' object as the other or a different one. Only an Is comparison tells which is the case, since
    ''' equal-looking state proves nothing about identity.
    ''' </summary>
    Protected Friend Shared ReadOnly firstCaption As DatabaseCollection
End Class
''' <summary>
''' DatabaseCollectionConditionTable can be used as a generic type argument, for example in a
''' List(Of DatabaseCollectionConditionTable), as long as the generic member using it is itself no
''' wider than Friend.
''' </summary>
Friend NotInheritable Class DatabaseCollectionConditionTable
    ''' <summary>
    ''' Reflection finds this field only with BindingFlags.NonPublic together with Static. Both
    ''' Friend and Protected Friend fields are non-public to reflection, although their access is
    ''' recorded differently in metadata.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As DatabaseCollectionConditionTable
End Class
''' <summary>
''' DatabaseCollectionPartitionSettings is another stand-alone self-typed holder. No member here
''' refers to DatabaseCollection, and DatabaseCollection refers to none of its members.
''' </summary>
Friend NotInheritable Class DatabaseCollectionPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseCollectionPartitionSettings
End Class
Friend NotInheritable Class DatabaseCollectionProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseCollectionProjectScope
End Class
''' <summary>
''' DatabaseCollectionToolboxLayout declares its field as Friend rather than Protected Friend like
''' most of its neighbours. Since the class is NotInheritable, both spellings let exactly the same
''' code reach the field.
''' </summary>
Friend NotInheritable Class DatabaseCollectionToolboxLayout
    ''' <summary>
    ''' Reflection reports this field with IsAssembly true. The Protected Friend fields around it
    ''' report IsFamilyOrAssembly instead, so code that filters fields by these flags treats the two
    ''' groups differently even though access is the same.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseCollectionToolboxLayout
End Class
''' <summary>
''' DatabaseConditionTable and Database are independent classes here. Database.nextVersion can hold
''' only a Database, and this field can hold only a DatabaseConditionTable.
''' </summary>
Friend NotInheritable Class DatabaseConditionTable
    ''' <summary>
    ''' Visual Basic names are case-insensitive. A second member spelled NextVersion in this class
    ''' would clash with this field instead of being a new name.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As DatabaseConditionTable
End Class
''' <summary>
''' DatabaseContextConditionTable cannot be the base class of any class, so no derived class can add
''' its own Shared members beside this one or hide them.
''' </summary>
Friend NotInheritable Class DatabaseContextConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseContextConditionTable
End Class
''' <summary>
''' DirectCast of an Object to DatabaseContextPartitionSettings succeeds only when the object is
''' exactly this class or Nothing. Any other object throws InvalidCastException, because no derived
''' class can exist.
''' </summary>
Friend NotInheritable Class DatabaseContextPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseContextPartitionSettings
End Class
''' <summary>
''' DatabaseContextProjectScope continues the pattern, with no instance members declared in this
''' block, so any instance created from it carries no per-instance state set by this code.
''' </summary>
Friend NotInheritable Class DatabaseContextProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseContextProjectScope
End Class
Friend NotInheritable Class DatabaseContextToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseContextToolboxLayout
End Class
''' <summary>
''' Because DatabaseConverterConditionTable is Friend, another assembly cannot name it. Even a
''' Public field elsewhere typed as this class would fail to compile, since it would expose a Friend
''' type.
''' </summary>
Friend NotInheritable Class DatabaseConverterConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseConverterConditionTable
End Class
Friend NotInheritable Class DatabaseConverterPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseConverterPartitionSettings
End Class
Friend NotInheritable Class DatabaseConverterProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseConverterProjectScope
End Class
''' <summary>
''' DatabaseConverterToolboxLayout's nextVersion is distinct from every other nextVersion in this
''' namespace. Renaming one changes no other, but every qualified reference to the renamed field
''' must be updated.
''' </summary>
Friend NotInheritable Class DatabaseConverterToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseConverterToolboxLayout
End Class
''' <summary>
''' DatabaseDesigner, like each class in this file, holds its single value at type level, so all
''' code in the assembly that reads DatabaseDesigner.nextVersion sees the same reference.
''' </summary>
Friend NotInheritable Class DatabaseDesigner
    Protected Friend Shared ReadOnly nextVersion As DatabaseDesigner
End Class
''' <summary>
''' Accessing this field through an instance expression rather than the class name compiles with a
''' warning in Visual Basic. Using DatabaseDesignerConditionTable.nextVersion states that the value
''' is shared.
''' </summary>
Friend NotInheritable Class DatabaseDesignerConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseDesignerConditionTable
End Class
Friend NotInheritable Class DatabaseDesignerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseDesignerPartitionSettings
End Class
Friend NotInheritable Class DatabaseDesignerProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseDesignerProjectScope
End Class
''' <summary>
''' DatabaseDesignerToolboxLayout's field keeps the same reference for the life of the application
''' domain once it is set, because ReadOnly blocks any later assignment by ordinary code.
''' </summary>
Friend NotInheritable Class DatabaseDesignerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseDesignerToolboxLayout
End Class
''' <summary>
''' DatabaseDictionary's field is Friend, not Protected Friend. The difference is visible only to
''' reflection, never to code that compiles against the class.
''' </summary>
Friend NotInheritable Class DatabaseDictionary
    ''' <summary>
    ''' A local variable or parameter named nextVersion inside a method of DatabaseDictionary hides
    ''' this field. Qualifying it as DatabaseDictionary.nextVersion still reaches the shared value.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseDictionary
End Class
Friend NotInheritable Class DatabaseDictionaryConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseDictionaryConditionTable
End Class
Friend NotInheritable Class DatabaseDictionaryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseDictionaryPartitionSettings
End Class
Friend NotInheritable Class DatabaseDictionaryProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseDictionaryProjectScope
End Class
''' <summary>
''' DatabaseDictionaryToolboxLayout has the same shape as the other ToolboxLayout classes, yet the
''' types are unrelated. A value read from one cannot be assigned to another's field without a
''' compile error.
''' </summary>
Friend NotInheritable Class DatabaseDictionaryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseDictionaryToolboxLayout
End Class
''' <summary>
''' DatabaseEditor's field can be compared with Is or IsNot to another reference of the same type.
''' That compares object identity, which is the only relation these declarations define between two
''' values.
''' </summary>
Friend NotInheritable Class DatabaseEditor
    Protected Friend Shared ReadOnly nextVersion As DatabaseEditor
End Class
Friend NotInheritable Class DatabaseEditorConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseEditorConditionTable
End Class
Friend NotInheritable Class DatabaseEditorPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseEditorPartitionSettings
End Class
Friend NotInheritable Class DatabaseEditorProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseEditorProjectScope
End Class
''' <summary>
''' DatabaseEditorToolboxLayout cannot be extended, so code that receives one knows its exact
''' runtime type without checking.
''' </summary>
Friend NotInheritable Class DatabaseEditorToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseEditorToolboxLayout
End Class
Friend NotInheritable Class DatabaseEventArgsConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseEventArgsConditionTable
End Class
Friend NotInheritable Class DatabaseEventArgsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseEventArgsPartitionSettings
End Class
Friend NotInheritable Class DatabaseEventArgsProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseEventArgsProjectScope
End Class
Friend NotInheritable Class DatabaseEventArgsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseEventArgsToolboxLayout
End Class
''' <summary>
''' DatabaseFactory is one of the few classes here with two shared fields. Each is a separate slot,
''' and a Shared constructor may set neither, one or both.
''' </summary>
Friend NotInheritable Class DatabaseFactory
    ''' <summary>
    ''' nextVersion is Friend and firstCaption below is Protected Friend. Reflection sees IsAssembly
    ''' for this one and IsFamilyOrAssembly for the other, while compiled code in the assembly
    ''' treats them alike.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseFactory
    ''' <summary>
    ''' Since firstCaption and nextVersion share the type DatabaseFactory, code can swap which one
    ''' it reads and still compile. A mix-up between the two therefore shows only at run time.
    ''' </summary>
    Protected Friend Shared ReadOnly firstCaption As DatabaseFactory
End Class
Friend NotInheritable Class DatabaseFactoryConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseFactoryConditionTable
End Class
Friend NotInheritable Class DatabaseFactoryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseFactoryPartitionSettings
End Class
Friend NotInheritable Class DatabaseFactoryProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseFactoryProjectScope
End Class
''' <summary>
''' DatabaseFactoryToolboxLayout declares its field Friend, matching DatabaseFactory's nextVersion
''' rather than the Protected Friend used by the other DatabaseFactory classes.
''' </summary>
Friend NotInheritable Class DatabaseFactoryToolboxLayout
    ''' <summary>
    ''' This field can be read from any code in the assembly. Because it is ReadOnly, only type
    ''' initialization of DatabaseFactoryToolboxLayout can set it, so readers never see it change
    ''' after that.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseFactoryToolboxLayout
End Class
Friend NotInheritable Class DatabaseHelperConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseHelperConditionTable
End Class
Friend NotInheritable Class DatabaseHelperPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseHelperPartitionSettings
End Class
Friend NotInheritable Class DatabaseHelperProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseHelperProjectScope
End Class
Friend NotInheritable Class DatabaseHelperToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseHelperToolboxLayout
End Class
''' <summary>
''' DatabaseInfo is a Friend class, so even its Protected Friend field cannot be reached from
''' another assembly through inheritance. No outside class can derive from a type it cannot see.
''' </summary>
Friend NotInheritable Class DatabaseInfo
    Protected Friend Shared ReadOnly nextVersion As DatabaseInfo
End Class
Friend NotInheritable Class DatabaseInfoConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseInfoConditionTable
End Class
Friend NotInheritable Class DatabaseInfoPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseInfoPartitionSettings
End Class
Friend NotInheritable Class DatabaseInfoProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseInfoProjectScope
End Class
Friend NotInheritable Class DatabaseInfoToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseInfoToolboxLayout
End Class
''' <summary>
''' DatabaseInvoker's shared field is reached the same way whether or not any DatabaseInvoker
''' instance has been created.
''' </summary>
Friend NotInheritable Class DatabaseInvoker
    Protected Friend Shared ReadOnly nextVersion As DatabaseInvoker
End Class
Friend NotInheritable Class DatabaseInvokerConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseInvokerConditionTable
End Class
Friend NotInheritable Class DatabaseInvokerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseInvokerPartitionSettings
End Class
Friend NotInheritable Class DatabaseInvokerProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseInvokerProjectScope
End Class
Friend NotInheritable Class DatabaseInvokerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseInvokerToolboxLayout
End Class
''' <summary>
''' DatabaseLayout and DatabaseLayoutToolboxLayout are unrelated by the code shown. Each has its own
''' nextVersion, typed to itself.
''' </summary>
Friend NotInheritable Class DatabaseLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseLayout
End Class
Friend NotInheritable Class DatabaseLayoutConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseLayoutConditionTable
End Class
Friend NotInheritable Class DatabaseLayoutPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseLayoutPartitionSettings
End Class
Friend NotInheritable Class DatabaseLayoutProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseLayoutProjectScope
End Class
Friend NotInheritable Class DatabaseLayoutToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseLayoutToolboxLayout
End Class
''' <summary>
''' DatabaseList uses Friend on its field. As with the other Friend-field classes in this file, this
''' changes reflection metadata but not which code compiles against it.
''' </summary>
Friend NotInheritable Class DatabaseList
    ''' <summary>
    ''' A Shared constructor of DatabaseList could assign this field through a chain of calls only
    ''' if the assignment itself stays in that constructor. Moving the assignment into a helper
    ''' method makes it fail to compile.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseList
End Class
Friend NotInheritable Class DatabaseListConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseListConditionTable
End Class
Friend NotInheritable Class DatabaseListPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseListPartitionSettings
End Class
Friend NotInheritable Class DatabaseListProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseListProjectScope
End Class
Friend NotInheritable Class DatabaseListToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseListToolboxLayout
End Class
''' <summary>
''' DatabaseLoader holds one type-level reference and declares nothing else here, so loading or
''' unloading instances never touches this field.
''' </summary>
Friend NotInheritable Class DatabaseLoader
    ''' <summary>
    ''' Threads that read this field after DatabaseLoader's type initialization has finished all see
    ''' the same reference, since ReadOnly rules out any later write by ordinary code.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseLoader
End Class
Friend NotInheritable Class DatabaseLoaderConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseLoaderConditionTable
End Class
Friend NotInheritable Class DatabaseLoaderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseLoaderPartitionSettings
End Class
Friend NotInheritable Class DatabaseLoaderProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseLoaderProjectScope
End Class
Friend NotInheritable Class DatabaseLoaderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseLoaderToolboxLayout
End Class
''' <summary>
''' DatabaseManager's field is Protected Friend, but NotInheritable leaves no derived class to use
''' the Protected part. Reach therefore stays within this assembly.
''' </summary>
Friend NotInheritable Class DatabaseManager
    Protected Friend Shared ReadOnly nextVersion As DatabaseManager
End Class
Friend NotInheritable Class DatabaseManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As DatabaseManagerConditionTable
End Class
Friend NotInheritable Class DatabaseManagerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseManagerPartitionSettings
End Class
Friend NotInheritable Class DatabaseManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseManagerProjectScope
End Class
Friend NotInheritable Class DatabaseManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseManagerToolboxLayout
End Class
''' <summary>
''' DatabaseOptionsConditionTable is the only DatabaseOptions class here whose field is Friend; the
''' PartitionSettings, ProjectScope and ToolboxLayout ones below use Protected Friend.
''' </summary>
Friend NotInheritable Class DatabaseOptionsConditionTable
    ''' <summary>
    ''' Code that must tell Friend and Protected Friend fields apart at run time has to inspect
    ''' FieldInfo attributes. The compiler treats this field and its Protected Friend neighbours the
    ''' same.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As DatabaseOptionsConditionTable
End Class
Friend NotInheritable Class DatabaseOptionsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As DatabaseOptionsPartitionSettings
End Class
Friend NotInheritable Class DatabaseOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As DatabaseOptionsProjectScope
End Class
Friend NotInheritable Class DatabaseOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As DatabaseOptionsToolboxLayout
End Class
''' <summary>
''' ContextStackToolboxLayout begins the Context-prefixed classes, which have the same shape as the
''' Database ones: a NotInheritable Friend class with one shared self-typed ReadOnly field.
''' </summary>
Friend NotInheritable Class ContextStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ContextStackToolboxLayout
End Class
''' <summary>
''' ContextStream's field holds a ContextStream, not a stream object from the base class library.
''' Its type is exactly the class declared on this line.
''' </summary>
Friend NotInheritable Class ContextStream
    Protected Friend Shared ReadOnly nextVersion As ContextStream
End Class
Friend NotInheritable Class ContextStreamConditionTable
    Protected Friend Shared ReadOnly nextVersion As ContextStreamConditionTable
End Class
Friend NotInheritable Class ContextStreamPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ContextStreamPartitionSettings
End Class
Friend NotInheritable Class ContextStreamProjectScope
    Protected Friend Shared ReadOnly nextVersion As ContextStreamProjectScope
End Class
Friend NotInheritable Class ContextStreamToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ContextStreamToolboxLayout
End Class
''' <summary>
''' ContextTable is unrelated to DatabaseConditionTable or any ConditionTable class here. Sharing
''' part of a name gives no conversion between these types.
''' </summary>
Friend NotInheritable Class ContextTable
    Protected Friend Shared ReadOnly nextVersion As ContextTable
End Class
Friend NotInheritable Class ContextTableConditionTable
    Protected Friend Shared ReadOnly nextVersion As ContextTableConditionTable
End Class
Friend NotInheritable Class ContextTablePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ContextTablePartitionSettings
End Class
Friend NotInheritable Class ContextTableProjectScope
    Protected Friend Shared ReadOnly nextVersion As ContextTableProjectScope
End Class
Friend NotInheritable Class ContextTableToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ContextTableToolboxLayout
End Class
''' <summary>
''' ContextToken and ControlToken are separate classes with separate fields.
''' ContextToken.nextVersion can never hold a ControlToken.
''' </summary>
Friend NotInheritable Class ContextToken
    Protected Friend Shared ReadOnly nextVersion As ContextToken
End Class
Friend NotInheritable Class ContextTokenConditionTable
    Protected Friend Shared ReadOnly nextVersion As ContextTokenConditionTable
End Class
Friend NotInheritable Class ContextTokenPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ContextTokenPartitionSettings
End Class
Friend NotInheritable Class ContextTokenProjectScope
    Protected Friend Shared ReadOnly nextVersion As ContextTokenProjectScope
End Class
Friend NotInheritable Class ContextTokenToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ContextTokenToolboxLayout
End Class
''' <summary>
''' ContextToolboxLayout is its own class, not a base for the ContextXxxToolboxLayout classes;
''' NotInheritable on it rules that out.
''' </summary>
Friend NotInheritable Class ContextToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ContextToolboxLayout
End Class
''' <summary>
''' ContextTree and its variants below each hold their single reference at type level, so walking
''' from one to another needs an explicit class-qualified read.
''' </summary>
Friend NotInheritable Class ContextTree
    Protected Friend Shared ReadOnly nextVersion As ContextTree
End Class
Friend NotInheritable Class ContextTreeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ContextTreeConditionTable
End Class
Friend NotInheritable Class ContextTreePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ContextTreePartitionSettings
End Class
Friend NotInheritable Class ContextTreeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ContextTreeProjectScope
End Class
Friend NotInheritable Class ContextTreeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ContextTreeToolboxLayout
End Class
''' <summary>
''' ContextType's variants are ConditionTable, ProjectScope and ToolboxLayout. Code that loops over
''' variant names must follow what is actually declared rather than assume a fixed set.
''' </summary>
Friend NotInheritable Class ContextType
    Protected Friend Shared ReadOnly nextVersion As ContextType
End Class
Friend NotInheritable Class ContextTypeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ContextTypeConditionTable
End Class
Friend NotInheritable Class ContextTypeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ContextTypeProjectScope
End Class
Friend NotInheritable Class ContextTypeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ContextTypeToolboxLayout
End Class
''' <summary>
''' ControlAttribute starts the Control-prefixed classes, which follow the same single-field pattern
''' as the Database and Context groups.
''' </summary>
Friend NotInheritable Class ControlAttribute
    Protected Friend Shared ReadOnly nextVersion As ControlAttribute
End Class
Friend NotInheritable Class ControlAttributeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlAttributeConditionTable
End Class
Friend NotInheritable Class ControlAttributePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlAttributePartitionSettings
End Class
Friend NotInheritable Class ControlAttributeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlAttributeProjectScope
End Class
Friend NotInheritable Class ControlAttributeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlAttributeToolboxLayout
End Class
''' <summary>
''' ControlCollection's field is Friend where most Control classes use Protected Friend. Which code
''' can read it is the same.
''' </summary>
Friend NotInheritable Class ControlCollection
    ''' <summary>
    ''' Code testing whether this slot is filled compares ControlCollection.nextVersion with Nothing
    ''' using Is. The = operator does not apply to class references unless the class defines it.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlCollection
End Class
Friend NotInheritable Class ControlCollectionConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlCollectionConditionTable
End Class
Friend NotInheritable Class ControlCollectionPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlCollectionPartitionSettings
End Class
''' <summary>
''' ControlCollectionProjectScope also uses Friend for its field, unlike the PartitionSettings and
''' ToolboxLayout classes beside it, but reach is the same.
''' </summary>
Friend NotInheritable Class ControlCollectionProjectScope
    ''' <summary>
    ''' A Public property elsewhere returning this field would not compile unless it sat in a Friend
    ''' type or was itself Friend, because ControlCollectionProjectScope is a Friend type.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlCollectionProjectScope
End Class
Friend NotInheritable Class ControlCollectionToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlCollectionToolboxLayout
End Class
Friend NotInheritable Class ControlConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlConditionTable
End Class
''' <summary>
''' ControlContext's variants are ConditionTable, ProjectScope and ToolboxLayout. Each holds its own
''' separate reference.
''' </summary>
Friend NotInheritable Class ControlContext
    Protected Friend Shared ReadOnly nextVersion As ControlContext
End Class
Friend NotInheritable Class ControlContextConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlContextConditionTable
End Class
Friend NotInheritable Class ControlContextProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlContextProjectScope
End Class
Friend NotInheritable Class ControlContextToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlContextToolboxLayout
End Class
Friend NotInheritable Class ControlConverterConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlConverterConditionTable
End Class
Friend NotInheritable Class ControlConverterPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlConverterPartitionSettings
End Class
Friend NotInheritable Class ControlConverterProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlConverterProjectScope
End Class
Friend NotInheritable Class ControlConverterToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlConverterToolboxLayout
End Class
''' <summary>
''' ControlDesigner and DatabaseDesigner are different types. Database code cannot store a
''' ControlDesigner in its field, and the reverse is also true.
''' </summary>
Friend NotInheritable Class ControlDesigner
    Protected Friend Shared ReadOnly nextVersion As ControlDesigner
End Class
Friend NotInheritable Class ControlDesignerConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlDesignerConditionTable
End Class
Friend NotInheritable Class ControlDesignerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlDesignerPartitionSettings
End Class
Friend NotInheritable Class ControlDesignerProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlDesignerProjectScope
End Class
Friend NotInheritable Class ControlDesignerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlDesignerToolboxLayout
End Class
Friend NotInheritable Class ControlDictionaryConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlDictionaryConditionTable
End Class
Friend NotInheritable Class ControlDictionaryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlDictionaryPartitionSettings
End Class
Friend NotInheritable Class ControlDictionaryProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlDictionaryProjectScope
End Class
Friend NotInheritable Class ControlDictionaryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlDictionaryToolboxLayout
End Class
''' <summary>
''' ControlEditorConditionTable uses a Friend field while the other ControlEditor classes use
''' Protected Friend, so reflection reports it differently from them.
''' </summary>
Friend NotInheritable Class ControlEditorConditionTable
    ''' <summary>
    ''' This is the only member declared on ControlEditorConditionTable here. Reading it is the only
    ''' operation the block offers apart from creating or passing instances.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlEditorConditionTable
End Class
Friend NotInheritable Class ControlEditorPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlEditorPartitionSettings
End Class
Friend NotInheritable Class ControlEditorProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlEditorProjectScope
End Class
Friend NotInheritable Class ControlEditorToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlEditorToolboxLayout
End Class
''' <summary>
''' ControlEventArgs is not derived from the base class library's EventArgs by anything shown here.
''' It is a Friend holder class like the others in this file.
''' </summary>
Friend NotInheritable Class ControlEventArgs
    ''' <summary>
    ''' Because ControlEventArgs cannot be subclassed, a handler that receives one through this
    ''' field gets exactly this type.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlEventArgs
End Class
Friend NotInheritable Class ControlEventArgsConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlEventArgsConditionTable
End Class
Friend NotInheritable Class ControlEventArgsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlEventArgsPartitionSettings
End Class
Friend NotInheritable Class ControlEventArgsProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlEventArgsProjectScope
End Class
Friend NotInheritable Class ControlEventArgsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlEventArgsToolboxLayout
End Class
Friend NotInheritable Class ControlFactoryConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlFactoryConditionTable
End Class
Friend NotInheritable Class ControlFactoryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlFactoryPartitionSettings
End Class
Friend NotInheritable Class ControlFactoryProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlFactoryProjectScope
End Class
Friend NotInheritable Class ControlFactoryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlFactoryToolboxLayout
End Class
''' <summary>
''' ControlHelper, like DatabaseFactory and DatabaseCollection, carries two shared fields of its own
''' type that can be set independently.
''' </summary>
Friend NotInheritable Class ControlHelper
    ''' <summary>
    ''' nextVersion is Friend here and firstCaption is Protected Friend. A rename refactor must
    ''' update each field's qualified references separately, since they are distinct names.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlHelper
    ''' <summary>
    ''' If the Shared constructor assigns both fields the same new instance, an Is test between them
    ''' is True. If it creates two instances, the test is False even when their state matches.
    ''' </summary>
    Protected Friend Shared ReadOnly firstCaption As ControlHelper
End Class
Friend NotInheritable Class ControlHelperConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlHelperConditionTable
End Class
Friend NotInheritable Class ControlHelperPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlHelperPartitionSettings
End Class
Friend NotInheritable Class ControlHelperProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlHelperProjectScope
End Class
''' <summary>
''' ControlHelperToolboxLayout uses a Friend field, matching ControlHelper's nextVersion rather than
''' the Protected Friend of the other ControlHelper variants.
''' </summary>
Friend NotInheritable Class ControlHelperToolboxLayout
    ''' <summary>
    ''' This field has no initializer on its declaration, so any value it gets comes from a Shared
    ''' constructor of ControlHelperToolboxLayout.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlHelperToolboxLayout
End Class
Friend NotInheritable Class ControlInfoConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlInfoConditionTable
End Class
Friend NotInheritable Class ControlInfoPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlInfoPartitionSettings
End Class
Friend NotInheritable Class ControlInfoProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlInfoProjectScope
End Class
Friend NotInheritable Class ControlInfoToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlInfoToolboxLayout
End Class
''' <summary>
''' ControlInvoker's field is shared across the whole application domain. Two callers in different
''' parts of the assembly reading it get the same reference.
''' </summary>
Friend NotInheritable Class ControlInvoker
    Protected Friend Shared ReadOnly nextVersion As ControlInvoker
End Class
Friend NotInheritable Class ControlInvokerConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlInvokerConditionTable
End Class
Friend NotInheritable Class ControlInvokerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlInvokerPartitionSettings
End Class
Friend NotInheritable Class ControlInvokerProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlInvokerProjectScope
End Class
Friend NotInheritable Class ControlInvokerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlInvokerToolboxLayout
End Class
''' <summary>
''' ControlLayout and ControlLayoutToolboxLayout are separate NotInheritable types with no
''' conversion between them.
''' </summary>
Friend NotInheritable Class ControlLayout
    Protected Friend Shared ReadOnly nextVersion As ControlLayout
End Class
Friend NotInheritable Class ControlLayoutConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlLayoutConditionTable
End Class
Friend NotInheritable Class ControlLayoutPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlLayoutPartitionSettings
End Class
Friend NotInheritable Class ControlLayoutProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlLayoutProjectScope
End Class
''' <summary>
''' ControlLayoutToolboxLayout is one of the classes here whose field is Friend instead of Protected
''' Friend.
''' </summary>
Friend NotInheritable Class ControlLayoutToolboxLayout
    ''' <summary>
    ''' Passing ControlLayoutToolboxLayout.nextVersion ByRef from ordinary code passes a copy, so
    ''' the callee cannot replace the shared value through the parameter.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlLayoutToolboxLayout
End Class
Friend NotInheritable Class ControlListConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlListConditionTable
End Class
Friend NotInheritable Class ControlListPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlListPartitionSettings
End Class
Friend NotInheritable Class ControlListProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlListProjectScope
End Class
Friend NotInheritable Class ControlListToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlListToolboxLayout
End Class
''' <summary>
''' ControlLoader declares no instance members in this block. Its only shared state is the one
''' reference below.
''' </summary>
Friend NotInheritable Class ControlLoader
    Protected Friend Shared ReadOnly nextVersion As ControlLoader
End Class
Friend NotInheritable Class ControlLoaderConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlLoaderConditionTable
End Class
Friend NotInheritable Class ControlLoaderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlLoaderPartitionSettings
End Class
Friend NotInheritable Class ControlLoaderProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlLoaderProjectScope
End Class
''' <summary>
''' ControlLoaderToolboxLayout's field is Friend; its ConditionTable, PartitionSettings and
''' ProjectScope siblings use Protected Friend.
''' </summary>
Friend NotInheritable Class ControlLoaderToolboxLayout
    ''' <summary>
    ''' Reading this field before ControlLoaderToolboxLayout's type initialization has set it yields
    ''' whatever the field held then, so code depending on a value must make sure initialization has
    ''' run.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlLoaderToolboxLayout
End Class
Friend NotInheritable Class ControlManager
    Protected Friend Shared ReadOnly nextVersion As ControlManager
End Class
Friend NotInheritable Class ControlManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlManagerConditionTable
End Class
Friend NotInheritable Class ControlManagerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlManagerPartitionSettings
End Class
Friend NotInheritable Class ControlManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlManagerProjectScope
End Class
Friend NotInheritable Class ControlManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlManagerToolboxLayout
End Class
''' <summary>
''' ControlOptions and DatabaseOptionsConditionTable share no code or type relation in what is
''' declared here.
''' </summary>
Friend NotInheritable Class ControlOptions
    Protected Friend Shared ReadOnly nextVersion As ControlOptions
End Class
Friend NotInheritable Class ControlOptionsConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlOptionsConditionTable
End Class
Friend NotInheritable Class ControlOptionsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlOptionsPartitionSettings
End Class
Friend NotInheritable Class ControlOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlOptionsProjectScope
End Class
Friend NotInheritable Class ControlOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlOptionsToolboxLayout
End Class
''' <summary>
''' ControlPartitionSettings is its own class, not a base for ControlXxxPartitionSettings;
''' NotInheritable prevents that.
''' </summary>
Friend NotInheritable Class ControlPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlPartitionSettings
End Class
''' <summary>
''' ControlProjectScope holds a single ControlProjectScope reference. Other ProjectScope classes
''' cannot be stored in it.
''' </summary>
Friend NotInheritable Class ControlProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlProjectScope
End Class
Friend NotInheritable Class ControlProviderConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlProviderConditionTable
End Class
Friend NotInheritable Class ControlProviderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlProviderPartitionSettings
End Class
Friend NotInheritable Class ControlProviderProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlProviderProjectScope
End Class
Friend NotInheritable Class ControlProviderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlProviderToolboxLayout
End Class
Friend NotInheritable Class ControlQueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlQueueConditionTable
End Class
Friend NotInheritable Class ControlQueuePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlQueuePartitionSettings
End Class
Friend NotInheritable Class ControlQueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlQueueProjectScope
End Class
Friend NotInheritable Class ControlQueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlQueueToolboxLayout
End Class
Friend NotInheritable Class ControlResolverConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlResolverConditionTable
End Class
Friend NotInheritable Class ControlResolverPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlResolverPartitionSettings
End Class
Friend NotInheritable Class ControlResolverProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlResolverProjectScope
End Class
Friend NotInheritable Class ControlResolverToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlResolverToolboxLayout
End Class
''' <summary>
''' ControlScope's variants are ConditionTable, ProjectScope and ToolboxLayout, each with its own
''' self-typed field.
''' </summary>
Friend NotInheritable Class ControlScope
    Protected Friend Shared ReadOnly nextVersion As ControlScope
End Class
Friend NotInheritable Class ControlScopeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlScopeConditionTable
End Class
Friend NotInheritable Class ControlScopeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlScopeProjectScope
End Class
Friend NotInheritable Class ControlScopeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlScopeToolboxLayout
End Class
Friend NotInheritable Class ControlSerializer
    Protected Friend Shared ReadOnly nextVersion As ControlSerializer
End Class
Friend NotInheritable Class ControlSerializerConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlSerializerConditionTable
End Class
Friend NotInheritable Class ControlSerializerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlSerializerPartitionSettings
End Class
Friend NotInheritable Class ControlSerializerProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlSerializerProjectScope
End Class
Friend NotInheritable Class ControlSerializerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlSerializerToolboxLayout
End Class
''' <summary>
''' ControlService's field is Friend, so reflection marks it IsAssembly, while most of its variants
''' below are Protected Friend.
''' </summary>
Friend NotInheritable Class ControlService
    ''' <summary>
    ''' Nothing here registers ControlService with a service container. The field is a plain shared
    ''' reference, read by qualified name.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlService
End Class
Friend NotInheritable Class ControlServiceConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlServiceConditionTable
End Class
''' <summary>
''' ControlServicePartitionSettings also uses a Friend field, unlike the ConditionTable,
''' ProjectScope and ToolboxLayout variants of ControlService.
''' </summary>
Friend NotInheritable Class ControlServicePartitionSettings
    ''' <summary>
    ''' Like every field in this file, this one is ReadOnly and Shared, so its reference is fixed
    ''' once ControlServicePartitionSettings has been initialized.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlServicePartitionSettings
End Class
Friend NotInheritable Class ControlServiceProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlServiceProjectScope
End Class
Friend NotInheritable Class ControlServiceToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlServiceToolboxLayout
End Class
''' <summary>
''' ControlSet uses a Friend field; ControlSetConditionTable, ControlSetProjectScope and
''' ControlSetToolboxLayout use Protected Friend.
''' </summary>
Friend NotInheritable Class ControlSet
    ''' <summary>
    ''' ControlSet.nextVersion holds a single reference, not a collection, even though the class
    ''' name suggests a set of items.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlSet
End Class
Friend NotInheritable Class ControlSetConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlSetConditionTable
End Class
Friend NotInheritable Class ControlSetProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlSetProjectScope
End Class
Friend NotInheritable Class ControlSetToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlSetToolboxLayout
End Class
Friend NotInheritable Class ControlSettings
    Protected Friend Shared ReadOnly nextVersion As ControlSettings
End Class
Friend NotInheritable Class ControlSettingsConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlSettingsConditionTable
End Class
Friend NotInheritable Class ControlSettingsProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlSettingsProjectScope
End Class
Friend NotInheritable Class ControlSettingsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlSettingsToolboxLayout
End Class
''' <summary>
''' ControlSite's field holds a ControlSite from this file, which has no relation in this code to
''' any site interface in the base class library.
''' </summary>
Friend NotInheritable Class ControlSite
    Protected Friend Shared ReadOnly nextVersion As ControlSite
End Class
Friend NotInheritable Class ControlSiteConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlSiteConditionTable
End Class
''' <summary>
''' ControlSitePartitionSettings is the one ControlSite variant whose field is Friend.
''' </summary>
Friend NotInheritable Class ControlSitePartitionSettings
    ''' <summary>
    ''' The access modifier on this field can be changed between Friend and Protected Friend without
    ''' breaking any code in the assembly that compiles against it.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlSitePartitionSettings
End Class
Friend NotInheritable Class ControlSiteProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlSiteProjectScope
End Class
Friend NotInheritable Class ControlSiteToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlSiteToolboxLayout
End Class
Friend NotInheritable Class ControlStack
    Protected Friend Shared ReadOnly nextVersion As ControlStack
End Class
Friend NotInheritable Class ControlStackConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlStackConditionTable
End Class
Friend NotInheritable Class ControlStackPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlStackPartitionSettings
End Class
Friend NotInheritable Class ControlStackProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlStackProjectScope
End Class
Friend NotInheritable Class ControlStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlStackToolboxLayout
End Class
''' <summary>
''' ControlStream and ContextStream are separate classes, so their nextVersion fields are
''' independent, with different types.
''' </summary>
Friend NotInheritable Class ControlStream
    Protected Friend Shared ReadOnly nextVersion As ControlStream
End Class
Friend NotInheritable Class ControlStreamConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlStreamConditionTable
End Class
Friend NotInheritable Class ControlStreamPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlStreamPartitionSettings
End Class
Friend NotInheritable Class ControlStreamProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlStreamProjectScope
End Class
Friend NotInheritable Class ControlStreamToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlStreamToolboxLayout
End Class
Friend NotInheritable Class ControlTableConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlTableConditionTable
End Class
Friend NotInheritable Class ControlTablePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlTablePartitionSettings
End Class
Friend NotInheritable Class ControlTableProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlTableProjectScope
End Class
Friend NotInheritable Class ControlTableToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlTableToolboxLayout
End Class
''' <summary>
''' ControlToken's field is Friend where its four variants use Protected Friend.
''' </summary>
Friend NotInheritable Class ControlToken
    ''' <summary>
    ''' Because ControlToken is NotInheritable, GetType on any non-Nothing value read from this
    ''' field always returns GetType(ControlToken).
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlToken
End Class
Friend NotInheritable Class ControlTokenConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlTokenConditionTable
End Class
Friend NotInheritable Class ControlTokenPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlTokenPartitionSettings
End Class
Friend NotInheritable Class ControlTokenProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlTokenProjectScope
End Class
Friend NotInheritable Class ControlTokenToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlTokenToolboxLayout
End Class
''' <summary>
''' ControlToolboxLayout is a separate class from ContextToolboxLayout and from each
''' ControlXxxToolboxLayout, with its own shared slot.
''' </summary>
Friend NotInheritable Class ControlToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlToolboxLayout
End Class
Friend NotInheritable Class ControlTreeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlTreeConditionTable
End Class
Friend NotInheritable Class ControlTreePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As ControlTreePartitionSettings
End Class
Friend NotInheritable Class ControlTreeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlTreeProjectScope
End Class
Friend NotInheritable Class ControlTreeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As ControlTreeToolboxLayout
End Class
''' <summary>
''' ControlType's field is Friend, while ControlTypeConditionTable, ControlTypeProjectScope and
''' ControlTypeToolboxLayout use Protected Friend.
''' </summary>
Friend NotInheritable Class ControlType
    ''' <summary>
    ''' ControlType here is the Friend class from this file. Inside this namespace, an unqualified
    ''' ControlType binds to it before any same-named type from an imported namespace.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As ControlType
End Class
Friend NotInheritable Class ControlTypeConditionTable
    Protected Friend Shared ReadOnly nextVersion As ControlTypeConditionTable
End Class
Friend NotInheritable Class ControlTypeProjectScope
    Protected Friend Shared ReadOnly nextVersion As ControlTypeProjectScope
End Class
''' <summary>
''' ControlTypeToolboxLayout closes the file with the same pattern: a sealed Friend class whose only
''' declared member is a shared ReadOnly reference to its own type.
''' </summary>
Friend NotInheritable Class ControlTypeToolboxLayout
    ''' <summary>
    ''' Assigning this field from anywhere except ControlTypeToolboxLayout's own Shared
    ''' initialization fails to compile, so every reader in the assembly sees one unchanging
    ''' reference after that point.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As ControlTypeToolboxLayout
End Class
End Namespace
