' ReSharper disable once CheckNamespace

Namespace ElleFen
''' <summary>
''' The classes in this file follow the same pattern: NotInheritable and Friend, each with a shared
''' ReadOnly field typed as the class itself that holds Nothing unless an initializer or shared
''' constructor sets it.
''' </summary>
Friend NotInheritable Class Device
	Protected Friend Shared ReadOnly nextVersion As Device
End Class

Friend NotInheritable Class DeviceContext
	Protected Friend Shared ReadOnly nextVersion As DeviceContext
End Class

''' <summary>
''' DeviceConverter is the only class in this file with two shared fields; they are independent, so
''' reading firstCaption tells nothing about nextVersion.
''' </summary>
Friend NotInheritable Class DeviceConverter
	Protected Friend Shared ReadOnly nextVersion As DeviceConverter
	''' <summary>
	''' This field is plain Friend while nextVersion is Protected Friend; since DeviceConverter
	''' cannot be inherited, both reach exactly the code in this assembly.
	''' </summary>
	Friend Shared ReadOnly firstCaption As DeviceConverter
End Class

Friend NotInheritable Class DeviceAttribute
	Protected Friend Shared ReadOnly nextVersion As DeviceAttribute
End Class

''' <summary>
''' The Device classes reuse the suffixes seen in the database classes, but no Device class
''' references any database class or any other Device class, so their fields are unrelated.
''' </summary>
Friend NotInheritable Class DeviceAttributeConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeviceAttributeConditionTable
End Class

Friend NotInheritable Class DeviceAttributeProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeviceAttributeProjectScope
End Class

Friend NotInheritable Class DeviceAttributeToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeviceAttributeToolboxLayout
End Class

Friend NotInheritable Class DeviceCollection
	Protected Friend Shared ReadOnly nextVersion As DeviceCollection
End Class

Friend NotInheritable Class DeviceCollectionConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeviceCollectionConditionTable
End Class

Friend NotInheritable Class DeviceCollectionPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeviceCollectionPartitionSettings
End Class

Friend NotInheritable Class DeviceCollectionProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeviceCollectionProjectScope
End Class

Friend NotInheritable Class DeviceCollectionToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeviceCollectionToolboxLayout
End Class

''' <summary>
''' DeviceConditionTable is a different type from Device, and its shared nextVersion is a separate
''' slot from Device.nextVersion.
''' </summary>
Friend NotInheritable Class DeviceConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeviceConditionTable
End Class

Friend NotInheritable Class DeviceContextConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeviceContextConditionTable
End Class

Friend NotInheritable Class DeviceContextPartitionSettings
	Protected Friend Shared ReadOnly nextVersion As DeviceContextPartitionSettings
End Class

Friend NotInheritable Class DeviceContextProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeviceContextProjectScope
End Class

Friend NotInheritable Class DeviceContextToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeviceContextToolboxLayout
End Class

Friend NotInheritable Class DeviceConverterConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeviceConverterConditionTable
End Class

Friend NotInheritable Class DeviceConverterProjectScope
	Protected Friend Shared ReadOnly nextVersion As DeviceConverterProjectScope
End Class

Friend NotInheritable Class DeviceConverterToolboxLayout
	Protected Friend Shared ReadOnly nextVersion As DeviceConverterToolboxLayout
End Class

''' <summary>
''' Reading DeviceDesignerConditionTable.nextVersion before any assignment returns Nothing, so
''' dereferencing it without a check throws a NullReferenceException.
''' </summary>
Friend NotInheritable Class DeviceDesignerConditionTable
	Protected Friend Shared ReadOnly nextVersion As DeviceDesignerConditionTable
End Class
End Namespace
