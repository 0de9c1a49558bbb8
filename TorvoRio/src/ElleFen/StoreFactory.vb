' Holds a second set of shared module fields, with start values from IconSet.SplitMenu and enums
' for the selections kept in the Secili fields. The field names nextVersion, firstCaption and
' queryList also exist in ConfigOptions in the same namespace. Code outside either module
' therefore has to qualify them with the module name.
Namespace ElleFen
Module StoreFactory
    Public nextVersion As Byte = IconSet.SplitMenu(273692)
    Public SeciliCariHareketTipi As TorvoRio.Cls_CariHareket.Cari_Hareket_Tipi
    Public BaslangicDegeri As Long = IconSet.SplitMenu(273696)
    Public firstCaption As Long = IconSet.SplitMenu(273700)
    Public queryList As Long = IconSet.SplitMenu(273704)
    Public messageID As Long
    Public bys As Long
    Public SeciliDockingPaneSettings As DockingPaneSettings
    Public SeciliPaneEventArgs As PaneEventArgs
    Public SeciliConditionDesigner As ConditionDesigner
    Public SeciliResourceConverter As ResourceConverter
    Public SeciliPathStack As PathStack
    ''' <summary>
    ''' Assigning Nothing to an enum gives its default value 0, which is MenuQueue.nextVersion.
    ''' </summary>
    Public SeciliMenuQueue As MenuQueue = Nothing


    Public Enum ConditionDesigner

        nextVersion
        firstCaption
        queryList
        messageID
    End Enum

    ''' <summary>
    ''' Values run from 1 for nextVersion to 27 for propStoreSet. A field left at its default 0
    ''' matches no named member.
    ''' </summary>
    Public Enum DockingPaneSettings

        nextVersion = 1
        firstCaption
        queryList
        messageID
        firstSession
        childSyncObject
        rootCancel
        previousPath
        dataEnabled
        versionLength
        keywordsDisposed
        windowList
        nextLine
        parentQuery
        colorMap
        idCount
        uriCollection
        message
        cancelAvailable
        nodeCount
        queryInstance
        dataID
        containerSet
        activeİd
        handlerEnabled
        lockMap
        propStoreSet
    End Enum

    Public Enum MenuQueue
        nextVersion
        firstCaption
    End Enum

    Public Enum PaneEventArgs

        nextVersion = 1
        firstCaption
        queryList
        messageID
        firstSession
        childSyncObject
    End Enum

    Public Enum PathStack
        nextVersion
        firstCaption
    End Enum

    Public Enum ResourceConverter
        nextVersion
        firstCaption
    End Enum

End Module
End Namespace
