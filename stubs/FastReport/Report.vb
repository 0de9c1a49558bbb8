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

Namespace FastReport

    <Flags>
    Public Enum PreviewButtons
        None = 0
        Print = 1
        Open = 2
        Save = 4
        Email = 8
        Find = 16
        Zoom = 32
        Outline = 64
        PageSetup = 128
        Edit = 256
        Watermark = 512
        Navigator = 1024
        Close = 2048
        All = 4095
    End Enum

End Namespace

Namespace FastReport.Preview

    ''' <summary>The preview window's control: it shows nothing, as nothing is rendered.</summary>
    Public Class PreviewControl
        Inherits System.Windows.Forms.UserControl
    End Class

End Namespace

Namespace FastReport.Barcode

    Public Class BarcodeObject
        Inherits FastReport.Base
    End Class

End Namespace

Namespace FastReport.DevComponents.DotNetBar.Controls

    ''' <summary>The combo box grid column that one designer names: a plain combo box column.</summary>
    Public Class DataGridViewComboBoxExColumn
        Inherits System.Windows.Forms.DataGridViewComboBoxColumn
    End Class

End Namespace
