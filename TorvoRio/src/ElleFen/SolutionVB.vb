' Declares another flat set of NotInheritable, Friend classes, named with the Store prefix, each
' with a Shared ReadOnly field typed as the class itself. Two classes, StoreEditorToolboxLayout
' and StoreProviderToolboxLayout, carry a second such field, firstCaption; every other class
' carries only nextVersion. No class declares methods, constructors, initializers or a base type
' other than Object, so there is no call order and nothing flows between them. No field has an
' initializer or a Shared constructor to set it, so each reads as Nothing.
Namespace ElleFen
Friend NotInheritable Class Store
    Protected Friend Shared ReadOnly nextVersion As Store
End Class
''' <summary>
''' Neither this class nor Store derives from System.Attribute. Writing &lt;Store&gt; or
''' &lt;StoreAttribute&gt; on a declaration therefore fails to compile.
''' </summary>
Friend NotInheritable Class StoreAttribute
    Protected Friend Shared ReadOnly nextVersion As StoreAttribute
End Class
Friend NotInheritable Class StoreAttributeConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreAttributeConditionTable
End Class
Friend NotInheritable Class StoreAttributePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreAttributePartitionSettings
End Class
Friend NotInheritable Class StoreAttributeProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreAttributeProjectScope
End Class
Friend NotInheritable Class StoreAttributeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreAttributeToolboxLayout
End Class
Friend NotInheritable Class StoreCollectionConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreCollectionConditionTable
End Class
Friend NotInheritable Class StoreCollectionPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreCollectionPartitionSettings
End Class
Friend NotInheritable Class StoreCollectionProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreCollectionProjectScope
End Class
Friend NotInheritable Class StoreCollectionToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreCollectionToolboxLayout
End Class
Friend NotInheritable Class StoreConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreConditionTable
End Class
''' <summary>
''' The class carries no state besides the Shared field, so two StoreContext instances can be told
''' apart only by reference identity.
''' </summary>
Friend NotInheritable Class StoreContext
    Protected Friend Shared ReadOnly nextVersion As StoreContext
End Class
Friend NotInheritable Class StoreContextConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreContextConditionTable
End Class
Friend NotInheritable Class StoreContextPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreContextPartitionSettings
End Class
Friend NotInheritable Class StoreContextProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreContextProjectScope
End Class
Friend NotInheritable Class StoreContextToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreContextToolboxLayout
End Class
''' <summary>
''' The base is Object, not TypeConverter, and the class declares no Widening or Narrowing
''' operators. CType involving it uses only the built-in reference conversions to and from Object.
''' </summary>
Friend NotInheritable Class StoreConverter
    Protected Friend Shared ReadOnly nextVersion As StoreConverter
End Class
Friend NotInheritable Class StoreConverterConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreConverterConditionTable
End Class
Friend NotInheritable Class StoreConverterPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreConverterPartitionSettings
End Class
Friend NotInheritable Class StoreConverterProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreConverterProjectScope
End Class
Friend NotInheritable Class StoreConverterToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreConverterToolboxLayout
End Class
Friend NotInheritable Class StoreDesignerConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreDesignerConditionTable
End Class
Friend NotInheritable Class StoreDesignerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreDesignerPartitionSettings
End Class
Friend NotInheritable Class StoreDesignerProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreDesignerProjectScope
End Class
Friend NotInheritable Class StoreDesignerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreDesignerToolboxLayout
End Class
''' <summary>
''' The class offers no Add, Item or TryGetValue. An instance holds no data at all, because its only
''' field is Shared.
''' </summary>
Friend NotInheritable Class StoreDictionary
    Protected Friend Shared ReadOnly nextVersion As StoreDictionary
End Class
Friend NotInheritable Class StoreDictionaryConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreDictionaryConditionTable
End Class
Friend NotInheritable Class StoreDictionaryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreDictionaryPartitionSettings
End Class
Friend NotInheritable Class StoreDictionaryProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreDictionaryProjectScope
End Class
Friend NotInheritable Class StoreDictionaryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreDictionaryToolboxLayout
End Class
Friend NotInheritable Class StoreEditor
    Friend Shared ReadOnly nextVersion As StoreEditor
End Class
Friend NotInheritable Class StoreEditorConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreEditorConditionTable
End Class
Friend NotInheritable Class StoreEditorPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreEditorPartitionSettings
End Class
Friend NotInheritable Class StoreEditorProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreEditorProjectScope
End Class
Friend NotInheritable Class StoreEditorToolboxLayout
    ''' <summary>
    ''' StoreEditorToolboxLayout has two Shared slots: this one is plain Friend and firstCaption is
    ''' Protected Friend, which here reach the same code. Both stay Nothing, so
    ''' StoreEditorToolboxLayout.nextVersion Is StoreEditorToolboxLayout.firstCaption evaluates to
    ''' True.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As StoreEditorToolboxLayout
    ''' <summary>
    ''' Assigning firstCaption takes the same route as nextVersion: an initializer on its own line
    ''' or a Shared Sub New in this class. One Shared Sub New may set both fields, and it runs once,
    ''' before the class is first used.
    ''' </summary>
    Protected Friend Shared ReadOnly firstCaption As StoreEditorToolboxLayout
End Class
''' <summary>
''' The base is Object, so an instance is not an EventArgs. TypeOf e Is StoreEventArgs is False for
''' any EventArgs value e.
''' </summary>
Friend NotInheritable Class StoreEventArgs
    Protected Friend Shared ReadOnly nextVersion As StoreEventArgs
End Class
Friend NotInheritable Class StoreEventArgsConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreEventArgsConditionTable
End Class
Friend NotInheritable Class StoreEventArgsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreEventArgsPartitionSettings
End Class
Friend NotInheritable Class StoreEventArgsProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreEventArgsProjectScope
End Class
Friend NotInheritable Class StoreEventArgsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreEventArgsToolboxLayout
End Class
Friend NotInheritable Class StoreFactoryConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreFactoryConditionTable
End Class
Friend NotInheritable Class StoreFactoryPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreFactoryPartitionSettings
End Class
Friend NotInheritable Class StoreFactoryProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreFactoryProjectScope
End Class
Friend NotInheritable Class StoreFactoryToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreFactoryToolboxLayout
End Class
Friend NotInheritable Class StoreHelperConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreHelperConditionTable
End Class
Friend NotInheritable Class StoreHelperPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreHelperPartitionSettings
End Class
Friend NotInheritable Class StoreHelperProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreHelperProjectScope
End Class
Friend NotInheritable Class StoreHelperToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreHelperToolboxLayout
End Class
''' <summary>
''' ToString on an instance returns the full type name ElleFen.StoreInfo, inherited from Object.
''' Called on nextVersion it throws NullReferenceException, because the field is Nothing.
''' </summary>
Friend NotInheritable Class StoreInfo
    Friend Shared ReadOnly nextVersion As StoreInfo
End Class
Friend NotInheritable Class StoreInfoConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreInfoConditionTable
End Class
Friend NotInheritable Class StoreInfoPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreInfoPartitionSettings
End Class
Friend NotInheritable Class StoreInfoProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreInfoProjectScope
End Class
Friend NotInheritable Class StoreInfoToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreInfoToolboxLayout
End Class
Friend NotInheritable Class StoreInvokerConditionTable
    Friend Shared ReadOnly nextVersion As StoreInvokerConditionTable
End Class
Friend NotInheritable Class StoreInvokerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreInvokerPartitionSettings
End Class
Friend NotInheritable Class StoreInvokerProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreInvokerProjectScope
End Class
Friend NotInheritable Class StoreInvokerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreInvokerToolboxLayout
End Class
Friend NotInheritable Class StoreLayoutConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreLayoutConditionTable
End Class
Friend NotInheritable Class StoreLayoutPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreLayoutPartitionSettings
End Class
Friend NotInheritable Class StoreLayoutProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreLayoutProjectScope
End Class
Friend NotInheritable Class StoreLayoutToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreLayoutToolboxLayout
End Class
''' <summary>
''' For Each over an instance fails to compile, because the class has no GetEnumerator and no
''' IEnumerable implementation.
''' </summary>
Friend NotInheritable Class StoreList
    Protected Friend Shared ReadOnly nextVersion As StoreList
End Class
Friend NotInheritable Class StoreListConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreListConditionTable
End Class
Friend NotInheritable Class StoreListPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreListPartitionSettings
End Class
Friend NotInheritable Class StoreListProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreListProjectScope
End Class
Friend NotInheritable Class StoreListToolboxLayout
    Friend Shared ReadOnly nextVersion As StoreListToolboxLayout
End Class
Friend NotInheritable Class StoreLoader
    Protected Friend Shared ReadOnly nextVersion As StoreLoader
End Class
Friend NotInheritable Class StoreLoaderConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreLoaderConditionTable
End Class
Friend NotInheritable Class StoreLoaderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreLoaderPartitionSettings
End Class
Friend NotInheritable Class StoreLoaderProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreLoaderProjectScope
End Class
Friend NotInheritable Class StoreLoaderToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreLoaderToolboxLayout
End Class
Friend NotInheritable Class StoreManager
    ''' <summary>
    ''' There is one slot per class, shared by all StoreManager instances and all threads. Because
    ''' it is ReadOnly, its value cannot change once type initialization ends.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As StoreManager
End Class
Friend NotInheritable Class StoreManagerConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreManagerConditionTable
End Class
Friend NotInheritable Class StoreManagerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreManagerPartitionSettings
End Class
Friend NotInheritable Class StoreManagerProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreManagerProjectScope
End Class
Friend NotInheritable Class StoreManagerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreManagerToolboxLayout
End Class
Friend NotInheritable Class StoreOptions
    Protected Friend Shared ReadOnly nextVersion As StoreOptions
End Class
Friend NotInheritable Class StoreOptionsConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreOptionsConditionTable
End Class
Friend NotInheritable Class StoreOptionsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreOptionsPartitionSettings
End Class
Friend NotInheritable Class StoreOptionsProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreOptionsProjectScope
End Class
Friend NotInheritable Class StoreOptionsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreOptionsToolboxLayout
End Class
Friend NotInheritable Class StorePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StorePartitionSettings
End Class
Friend NotInheritable Class StoreProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreProjectScope
End Class
Friend NotInheritable Class StoreProviderConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreProviderConditionTable
End Class
Friend NotInheritable Class StoreProviderPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreProviderPartitionSettings
End Class
Friend NotInheritable Class StoreProviderProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreProviderProjectScope
End Class
Friend NotInheritable Class StoreProviderToolboxLayout
    ''' <summary>
    ''' These fields mirror StoreEditorToolboxLayout with the modifiers swapped: nextVersion is
    ''' Protected Friend and firstCaption is plain Friend. The reach is the same either way.
    ''' </summary>
    Protected Friend Shared ReadOnly nextVersion As StoreProviderToolboxLayout
    Friend Shared ReadOnly firstCaption As StoreProviderToolboxLayout
End Class
Friend NotInheritable Class StoreQueueConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreQueueConditionTable
End Class
Friend NotInheritable Class StoreQueuePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreQueuePartitionSettings
End Class
Friend NotInheritable Class StoreQueueProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreQueueProjectScope
End Class
Friend NotInheritable Class StoreQueueToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreQueueToolboxLayout
End Class
Friend NotInheritable Class StoreResolver
    Protected Friend Shared ReadOnly nextVersion As StoreResolver
End Class
Friend NotInheritable Class StoreResolverConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreResolverConditionTable
End Class
Friend NotInheritable Class StoreResolverPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreResolverPartitionSettings
End Class
Friend NotInheritable Class StoreResolverProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreResolverProjectScope
End Class
Friend NotInheritable Class StoreResolverToolboxLayout
    Friend Shared ReadOnly nextVersion As StoreResolverToolboxLayout
End Class
Friend NotInheritable Class StoreScope
    ''' <summary>
    ''' The class does not implement IDisposable, so Using New StoreScope() fails to compile.
    ''' </summary>
    Friend Shared ReadOnly nextVersion As StoreScope
End Class
Friend NotInheritable Class StoreScopeConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreScopeConditionTable
End Class
Friend NotInheritable Class StoreScopePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreScopePartitionSettings
End Class
Friend NotInheritable Class StoreScopeProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreScopeProjectScope
End Class
Friend NotInheritable Class StoreScopeToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreScopeToolboxLayout
End Class
Friend NotInheritable Class StoreSerializerConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreSerializerConditionTable
End Class
Friend NotInheritable Class StoreSerializerPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreSerializerPartitionSettings
End Class
Friend NotInheritable Class StoreSerializerProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreSerializerProjectScope
End Class
Friend NotInheritable Class StoreSerializerToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreSerializerToolboxLayout
End Class
Friend NotInheritable Class StoreServiceConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreServiceConditionTable
End Class
Friend NotInheritable Class StoreServicePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreServicePartitionSettings
End Class
Friend NotInheritable Class StoreServiceProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreServiceProjectScope
End Class
Friend NotInheritable Class StoreServiceToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreServiceToolboxLayout
End Class
Friend NotInheritable Class StoreSet
    Protected Friend Shared ReadOnly nextVersion As StoreSet
End Class
Friend NotInheritable Class StoreSetConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreSetConditionTable
End Class
Friend NotInheritable Class StoreSetPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreSetPartitionSettings
End Class
Friend NotInheritable Class StoreSetProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreSetProjectScope
End Class
Friend NotInheritable Class StoreSetToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreSetToolboxLayout
End Class
''' <summary>
''' The base is Object, not ApplicationSettingsBase; the class holds no settings values, only the
''' self-typed Shared field.
''' </summary>
Friend NotInheritable Class StoreSettings
    Protected Friend Shared ReadOnly nextVersion As StoreSettings
End Class
Friend NotInheritable Class StoreSettingsConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreSettingsConditionTable
End Class
Friend NotInheritable Class StoreSettingsPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreSettingsPartitionSettings
End Class
Friend NotInheritable Class StoreSettingsProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreSettingsProjectScope
End Class
Friend NotInheritable Class StoreSettingsToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreSettingsToolboxLayout
End Class
Friend NotInheritable Class StoreSite
    Protected Friend Shared ReadOnly nextVersion As StoreSite
End Class
Friend NotInheritable Class StoreSiteConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreSiteConditionTable
End Class
Friend NotInheritable Class StoreSitePartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreSitePartitionSettings
End Class
Friend NotInheritable Class StoreSiteProjectScope
    Protected Friend Shared ReadOnly nextVersion As StoreSiteProjectScope
End Class
Friend NotInheritable Class StoreSiteToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreSiteToolboxLayout
End Class
''' <summary>
''' The class keeps no elements and declares no Push or Pop, so it imposes no last-in, first-out
''' order.
''' </summary>
Friend NotInheritable Class StoreStack
    Friend Shared ReadOnly nextVersion As StoreStack
End Class
Friend NotInheritable Class StoreStackConditionTable
    Protected Friend Shared ReadOnly nextVersion As StoreStackConditionTable
End Class
Friend NotInheritable Class StoreStackPartitionSettings
    Protected Friend Shared ReadOnly nextVersion As StoreStackPartitionSettings
End Class
Friend NotInheritable Class StoreStackProjectScope
    Friend Shared ReadOnly nextVersion As StoreStackProjectScope
End Class
Friend NotInheritable Class StoreStackToolboxLayout
    Protected Friend Shared ReadOnly nextVersion As StoreStackToolboxLayout
End Class
''' <summary>
''' The base is Object rather than System.IO.Stream, so an instance cannot be passed where a Stream
''' is expected. Without IDisposable it also cannot appear in a Using block.
''' </summary>
Friend NotInheritable Class StoreStream
    Protected Friend Shared ReadOnly nextVersion As StoreStream
End Class
End Namespace
