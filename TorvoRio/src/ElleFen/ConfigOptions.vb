' Keeps program-wide state in public module fields, so all code in the namespace shares the same
' values without passing them around. When the module is first used, several fields take their
' start values from IconSet.SplitMenu, in declaration order. The remaining fields start at zero or
' Nothing. The enums name the choices stored in the Secili fields.
Namespace ElleFen
Module ConfigOptions
    Public CST_ADETFATURAINT As Long = IconSet.SplitMenu(273680)
    Public CST_PERSONELAKTARIMI As String = ProjectTypePartitionSettings.nextVersion
    ''' <summary>
    ''' The result is narrowed to Byte, so it has to lie within 0 to 255.
    ''' </summary>
    Public CST_MUKELLEFTIPI As Byte = IconSet.SplitMenu(273684)
    Public queryList As Long
    Public firstCaption As Long = IconSet.SplitMenu(273688)
    Public nextVersion As TextFileInvoker
    Public SeciliAddinQueue As AddinQueue
    Public SeciliProcessQueue As ProcessQueue
    Public SeciliBankaHareketTipi As TorvoRio.Cls_BankaHareket.Banka_Hareket_Tipi
    Public SeciliNodeDesigner As NodeDesigner
    Public SeciliTreeNodeContext As TreeNodeContext
    ''' <summary>
    ''' The second of the three numbers that KULLANICI_ADMIN.txt holds.
    ''' </summary>
    Public byl As Long
    Public bym As String

    Public Enum AddinQueue

        nextVersion
        firstCaption
    End Enum

    Public Enum ProcessQueue
        nextVersion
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
    End Enum


    Public Enum TextFileInvoker
        nextVersion
        firstCaption
        queryList
        messageID
    End Enum

    ''' <summary>
    ''' Numbering starts at 1, so firstCaption is 2. An unassigned SeciliNodeDesigner field holds
    ''' the default 0, which matches no member.
    ''' </summary>
    Public Enum NodeDesigner
        nextVersion = 1
        firstCaption

    End Enum

    Public Enum TreeNodeContext
        nextVersion
        firstCaption

    End Enum

End Module
End Namespace
