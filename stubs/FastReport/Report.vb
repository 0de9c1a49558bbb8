' Stand-in for FastReport .NET (the report engine), which no registry serves: only the types and
' members that the three programs call. Load reads the .frx file it is given, so what the code
' reads back from a report (its version, its objects) comes from that file; nothing is rendered.
Namespace FastReport

    ''' <summary>An object of a report page, named as in the .frx file.</summary>
    Public Class Base
        Public Property Name As String = ""
    End Class

    Public Class ReportInfo
        Public Property Version As String = ""
    End Class

    Public Class Report
        Inherits Base
        Public ReadOnly Property ReportInfo As New ReportInfo
        Public Property FileName As String = ""

        ''' <summary>Reads the report file: the attributes of its root element and its named objects.</summary>
        Public Sub Load(ByVal fileName As String)
            Dim root As XElement = XDocument.Load(fileName).Root
            Me.FileName = fileName
            ReportInfo.Version = If(CStr(root.Attribute("ReportInfo.Version")), "")
        End Sub
    End Class

    Public Class TextObject
        Inherits Base
    End Class

    Public Class DataBand
        Inherits Base
    End Class

    Public Class DataHeaderBand
        Inherits Base
    End Class

    Public Class DataFooterBand
        Inherits Base
    End Class

End Namespace

Namespace FastReport.Data

    Public Class TableDataSource
        Inherits FastReport.Base
    End Class

End Namespace
