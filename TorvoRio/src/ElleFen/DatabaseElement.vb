' ReSharper disable once CheckNamespace

Namespace ElleFen
''' <summary>
''' Each class in this file is declared NotInheritable and Friend, so no type can derive from it and
''' only code in the same assembly can name it; its one member is a shared field typed as the class
''' itself.
''' </summary>
Friend NotInheritable Class DatabaseResolver
	''' <summary>
	''' As a Shared field it is one slot for the whole type, not one per instance; as ReadOnly it
	''' can be set only by an initializer or a shared constructor of this class, and with neither
	''' written in this declaration it holds Nothing.
	''' </summary>
	Protected Friend Shared ReadOnly nextVersion As DatabaseResolver
End Class

''' <summary>
''' Unlike most classes in this file, DatabaseQueue marks its field plain Friend rather than
''' Protected Friend.
''' </summary>
Friend NotInheritable Class DatabaseQueue
	''' <summary>
	''' Since the class is NotInheritable, Protected adds no reach, so Friend and Protected Friend
	''' give the same access here and the two spellings in this file behave alike.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DatabaseQueue
End Class

''' <summary>
''' No constructor is declared, so Visual Basic supplies a public parameterless one; because the
''' class is Friend, New DatabaseSerializer still works only inside the assembly.
''' </summary>
Friend NotInheritable Class DatabaseSerializer
	''' <summary>
	''' Any code that reads this field and calls a member on it gets a NullReferenceException while
	''' the field is Nothing, so callers should test it with Is Nothing first.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DatabaseSerializer
End Class

Friend NotInheritable Class DatabaseSet
	''' <summary>
	''' The field is typed as DatabaseSet, so it can hold a reference to one DatabaseSet instance
	''' shared by all code that reads DatabaseSet.nextVersion.
	''' </summary>
	Protected Friend Shared ReadOnly nextVersion As DatabaseSet
End Class

Friend NotInheritable Class DatabaseToken
	''' <summary>
	''' Because the field is ReadOnly, Visual Basic rejects any assignment to it outside an
	''' initializer or a shared constructor of DatabaseToken.
	''' </summary>
	Protected Friend Shared ReadOnly nextVersion As DatabaseToken
End Class

''' <summary>
''' DatabaseScope is the only class in this file with two shared fields, both typed as
''' DatabaseScope.
''' </summary>
Friend NotInheritable Class DatabaseScope
	''' <summary>
	''' nextVersion and firstCaption are separate slots: setting one leaves the other as it was, and
	''' they may point to the same instance, to different ones, or to none.
	''' </summary>
	Friend Shared ReadOnly nextVersion As DatabaseScope
	''' <summary>
	''' Protected Friend here against plain Friend on nextVersion changes nothing in practice,
	''' because no class can inherit from DatabaseScope.
	''' </summary>
	Protected Friend Shared ReadOnly firstCaption As DatabaseScope
End Class

Friend NotInheritable Class DatabaseService
	''' <summary>
	''' If a shared initializer is given, the runtime runs it once before the field is first read,
	''' so every thread then sees the same DatabaseService reference.
	''' </summary>
	Protected Friend Shared ReadOnly nextVersion As DatabaseService
End Class

Friend NotInheritable Class DatabaseTree
	Protected Friend Shared ReadOnly nextVersion As DatabaseTree
End Class

Friend NotInheritable Class DatabaseProvider
	Protected Friend Shared ReadOnly nextVersion As DatabaseProvider
End Class

Friend NotInheritable Class DatabaseToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseToolboxLayout
End Class

Friend NotInheritable Class DatabasePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabasePartitionSettings
End Class

Friend NotInheritable Class DatabaseProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseProjectScope
End Class

''' <summary>
''' From here to the end, each class name joins a base word with ConditionTable, PartitionSettings,
''' ProjectScope or ToolboxLayout, yet none of these classes refers to another, so each field is an
''' independent slot unrelated to the class whose name it shares.
''' </summary>
Friend NotInheritable Class DatabaseProviderConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseProviderConditionTable
End Class

Friend NotInheritable Class DatabaseProviderPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseProviderPartitionSettings
End Class

Friend NotInheritable Class DatabaseProviderProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseProviderProjectScope
End Class

Friend NotInheritable Class DatabaseProviderToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseProviderToolboxLayout
End Class

Friend NotInheritable Class DatabaseQueueConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseQueueConditionTable
End Class

Friend NotInheritable Class DatabaseQueuePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseQueuePartitionSettings
End Class

Friend NotInheritable Class DatabaseQueueProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseQueueProjectScope
End Class

Friend NotInheritable Class DatabaseQueueToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseQueueToolboxLayout
End Class

''' <summary>
''' The Resolver group repeats the same four suffixes as the Provider and Queue groups, and each
''' member again holds only its own self-typed shared field.
''' </summary>
Friend NotInheritable Class DatabaseResolverConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseResolverConditionTable
End Class

Friend NotInheritable Class DatabaseResolverPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseResolverPartitionSettings
End Class

Friend NotInheritable Class DatabaseResolverProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseResolverProjectScope
End Class

Friend NotInheritable Class DatabaseResolverToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseResolverToolboxLayout
End Class

Friend NotInheritable Class DatabaseScopeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseScopeConditionTable
End Class

Friend NotInheritable Class DatabaseScopeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseScopeProjectScope
End Class

Friend NotInheritable Class DatabaseScopeToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseScopeToolboxLayout
End Class

Friend NotInheritable Class DatabaseSerializerConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseSerializerConditionTable
End Class

Friend NotInheritable Class DatabaseSerializerPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseSerializerPartitionSettings
End Class

Friend NotInheritable Class DatabaseSerializerProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseSerializerProjectScope
End Class

Friend NotInheritable Class DatabaseSerializerToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseSerializerToolboxLayout
End Class

Friend NotInheritable Class DatabaseServiceConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseServiceConditionTable
End Class

Friend NotInheritable Class DatabaseServicePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseServicePartitionSettings
End Class

Friend NotInheritable Class DatabaseServiceProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseServiceProjectScope
End Class

Friend NotInheritable Class DatabaseServiceToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseServiceToolboxLayout
End Class

Friend NotInheritable Class DatabaseSetConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseSetConditionTable
End Class

Friend NotInheritable Class DatabaseSetPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseSetPartitionSettings
End Class

Friend NotInheritable Class DatabaseSetProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseSetProjectScope
End Class

''' <summary>
''' This class breaks the Set group pattern by declaring its field with Friend alone, which, as with
''' DatabaseQueue, grants the same access as Protected Friend.
''' </summary>
Friend NotInheritable Class DatabaseSetToolboxLayout
	Friend Shared ReadOnly nextVersion As DatabaseSetToolboxLayout
End Class

Friend NotInheritable Class DatabaseSettingsConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseSettingsConditionTable
End Class

Friend NotInheritable Class DatabaseSettingsPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseSettingsPartitionSettings
End Class

Friend NotInheritable Class DatabaseSettingsProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseSettingsProjectScope
End Class

Friend NotInheritable Class DatabaseSettingsToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseSettingsToolboxLayout
End Class

Friend NotInheritable Class DatabaseSiteConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseSiteConditionTable
End Class

Friend NotInheritable Class DatabaseSitePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseSitePartitionSettings
End Class

Friend NotInheritable Class DatabaseSiteProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseSiteProjectScope
End Class

Friend NotInheritable Class DatabaseSiteToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseSiteToolboxLayout
End Class

Friend NotInheritable Class DatabaseStackConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseStackConditionTable
End Class

Friend NotInheritable Class DatabaseStackPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseStackPartitionSettings
End Class

Friend NotInheritable Class DatabaseStackProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseStackProjectScope
End Class

Friend NotInheritable Class DatabaseStackToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseStackToolboxLayout
End Class

Friend NotInheritable Class DatabaseStreamConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseStreamConditionTable
End Class

Friend NotInheritable Class DatabaseStreamPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseStreamPartitionSettings
End Class

Friend NotInheritable Class DatabaseStreamProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseStreamProjectScope
End Class

Friend NotInheritable Class DatabaseStreamToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseStreamToolboxLayout
End Class

''' <summary>
''' A name ending in ConditionTable implies no table behaviour: DatabaseTableConditionTable has no
''' storage beyond its one shared reference.
''' </summary>
Friend NotInheritable Class DatabaseTableConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseTableConditionTable
End Class

Friend NotInheritable Class DatabaseTablePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseTablePartitionSettings
End Class

Friend NotInheritable Class DatabaseTableProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseTableProjectScope
End Class

Friend NotInheritable Class DatabaseTableToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseTableToolboxLayout
End Class

Friend NotInheritable Class DatabaseTokenConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseTokenConditionTable
End Class

Friend NotInheritable Class DatabaseTokenPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseTokenPartitionSettings
End Class

Friend NotInheritable Class DatabaseTokenProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseTokenProjectScope
End Class

Friend NotInheritable Class DatabaseTokenToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseTokenToolboxLayout
End Class

''' <summary>
''' The Tree group follows the same layout; adding a member to one class here does not add it to the
''' others, since they share no base class beyond Object.
''' </summary>
Friend NotInheritable Class DatabaseTreeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseTreeConditionTable
End Class

Friend NotInheritable Class DatabaseTreePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseTreePartitionSettings
End Class

Friend NotInheritable Class DatabaseTreeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseTreeProjectScope
End Class

Friend NotInheritable Class DatabaseTreeToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseTreeToolboxLayout
End Class

Friend NotInheritable Class DatabaseTypeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DatabaseTypeConditionTable
End Class

Friend NotInheritable Class DatabaseTypePartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DatabaseTypePartitionSettings
End Class

Friend NotInheritable Class DatabaseTypeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DatabaseTypeProjectScope
End Class

''' <summary>
''' DatabaseTypeToolboxLayout closes the file with the same single self-typed shared field, holding
''' Nothing until a shared initializer assigns it.
''' </summary>
Friend NotInheritable Class DatabaseTypeToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DatabaseTypeToolboxLayout
End Class
End Namespace
