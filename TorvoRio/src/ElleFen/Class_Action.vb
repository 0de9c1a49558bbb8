' Declares sealed Friend classes, each with a Shared ReadOnly field typed as its own class. None
' has an initializer or a Shared constructor, so every such field, including both fields of
' ActionConverter, stays Nothing. The classes hold no other state and no methods, so no call order
' applies.
Option Strict On
Option Explicit On

Namespace ElleFen
Friend NotInheritable Class Action
''' <summary>
''' Declared Friend rather than Protected Friend, but access is the same because the class is
''' NotInheritable.
''' </summary>
Friend Shared ReadOnly nextVersion As Action
End Class

Friend NotInheritable Class ActionAttribute

''' <summary>
''' Protected Friend gives nothing beyond Friend here, since a NotInheritable class can have no
''' derived class to use the Protected part.
''' </summary>
Protected Friend Shared ReadOnly nextVersion As ActionAttribute

End Class

Friend NotInheritable Class ActionAttributeConditionTable

Protected Friend Shared ReadOnly nextVersion As ActionAttributeConditionTable
End Class


Friend NotInheritable Class ActionAttributeProjectScope

Protected Friend Shared ReadOnly nextVersion As ActionAttributeProjectScope
End Class

Friend NotInheritable Class ActionAttributeToolboxLayout

Protected Friend Shared ReadOnly nextVersion As ActionAttributeToolboxLayout
End Class


Friend NotInheritable Class ActionCollectionConditionTable

Protected Friend Shared ReadOnly nextVersion As ActionCollectionConditionTable
End Class


Friend NotInheritable Class ActionCollectionPartitionSettings

Protected Friend Shared ReadOnly nextVersion As ActionCollectionPartitionSettings
End Class

Friend NotInheritable Class ActionCollectionProjectScope

Protected Friend Shared ReadOnly nextVersion As ActionCollectionProjectScope
End Class

Friend NotInheritable Class ActionCollectionToolboxLayout

Protected Friend Shared ReadOnly nextVersion As ActionCollectionToolboxLayout
End Class


Friend NotInheritable Class ActionConditionTable

Protected Friend Shared ReadOnly nextVersion As ActionConditionTable
End Class


Friend NotInheritable Class ActionContext

Protected Friend Shared ReadOnly nextVersion As ActionContext
End Class

Friend NotInheritable Class ActionContextConditionTable

Protected Friend Shared ReadOnly nextVersion As ActionContextConditionTable
End Class


Friend NotInheritable Class ActionContextPartitionSettings

Protected Friend Shared ReadOnly nextVersion As ActionContextPartitionSettings
End Class

Friend NotInheritable Class ActionContextProjectScope

Protected Friend Shared ReadOnly nextVersion As ActionContextProjectScope
End Class

Friend NotInheritable Class ActionContextToolboxLayout

Protected Friend Shared ReadOnly nextVersion As ActionContextToolboxLayout
End Class


Friend NotInheritable Class ActionConverter

Protected Friend Shared ReadOnly nextVersion As ActionConverter
''' <summary>
''' Second self-typed field of ActionConverter; it is also ReadOnly with no initializer, so it reads
''' as Nothing, like nextVersion above.
''' </summary>
Friend Shared ReadOnly firstCaption As ActionConverter
End Class

End Namespace
