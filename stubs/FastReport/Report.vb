' Stand-in for FastReport .NET (the report engine), which no registry serves: only the types and
' members that the three programs call. Load reads the .frx file it is given, so what the code
' reads back from a report (its version, its objects, its connections) comes from that file; the
' data registered with a report is kept by name; nothing is rendered or sent to a printer.
Namespace FastReport

    ''' <summary>An object of a report page, named as in the .frx file.</summary>
    Public Class Base
        Public Property Name As String = ""
        ''' <summary>The report that holds this object (a report is its own report).</summary>
        Public Property Report As Report
    End Class

    Public Class ReportInfo
        Public Property Version As String = ""
    End Class

    Public Class PrintSettings
        Public Property Copies As Integer = 1
        Public Property Printer As String = ""
        Public Property ShowDialog As Boolean = True
    End Class

    Public Class Report
        Inherits Base
        Implements IDisposable
        Public ReadOnly Property ReportInfo As New ReportInfo
        Public ReadOnly Property PrintSettings As New PrintSettings
        Public ReadOnly Property Dictionary As New Data.Dictionary
        Public Property FileName As String = ""
        Public Property Preview As Preview.PreviewControl
        ''' <summary>The parameters declared in the report file, in their order.</summary>
        Public ReadOnly Property Parameters As New List(Of Data.Parameter)
        Private ReadOnly NESNELER As New List(Of Base)
        Private ReadOnly VERILER As New Dictionary(Of String, System.Data.DataTable)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly PARAMETRELER As New Dictionary(Of String, Object)

        Public Sub New()
            Report = Me
        End Sub

        ''' <summary>Reads the report file: the attributes of its root element, its named objects and the
        ''' connections of its dictionary.</summary>
        Public Sub Load(ByVal fileName As String)
            Dim root As XElement = XDocument.Load(fileName).Root
            Me.FileName = fileName
            ReportInfo.Version = If(CStr(root.Attribute("ReportInfo.Version")), "")
            NESNELER.Clear()
            Parameters.Clear()
            Dictionary.Connections.Clear()
            For Each element As XElement In root.Descendants()
                Dim nesneAdi As String = If(CStr(element.Attribute("Name")), "")
                If element.Name.LocalName = "Parameter" Then
                    Parameters.Add(New Data.Parameter With {.Name = nesneAdi})
                ElseIf element.Name.LocalName.EndsWith("Connection") Then
                    Dictionary.Connections.Add(New Data.DataConnectionBase With {.Name = nesneAdi, .Report = Me,
                        .ConnectionString = If(CStr(element.Attribute("ConnectionString")), "")})
                ElseIf nesneAdi <> "" Then
                    Dim nesne As Base
                    Select Case element.Name.LocalName
                        Case "TextObject" : nesne = New TextObject With {.Text = If(CStr(element.Attribute("Text")), "")}
                        Case "DataBand" : nesne = New DataBand
                        Case "DataHeaderBand" : nesne = New DataHeaderBand
                        Case "DataFooterBand" : nesne = New DataFooterBand
                        Case Else : nesne = New Base
                    End Select
                    nesne.Name = nesneAdi
                    nesne.Report = Me
                    NESNELER.Add(nesne)
                End If
            Next
        End Sub

        ''' <summary>The object of the loaded file with this name, or Nothing.</summary>
        Public Function FindObject(ByVal name As String) As Base
            Return NESNELER.Find(Function(n) String.Equals(n.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Keeps the table as the report's data source of that name.</summary>
        Public Sub RegisterData(ByVal data As System.Data.DataTable, ByVal name As String)
            VERILER(name) = data
        End Sub

        ''' <summary>The table registered under the name, or Nothing.</summary>
        Public Function GetDataSource(ByVal [alias] As String) As System.Data.DataTable
            Dim tablo As System.Data.DataTable = Nothing
            VERILER.TryGetValue([alias], tablo)
            Return tablo
        End Function

        ''' <summary>Nothing is laid out; a report counts as prepared once a file was loaded.</summary>
        Public Function Prepare() As Boolean
            Return FileName <> ""
        End Function

        Public Sub ShowPrepared()
        End Sub

        ''' <summary>Nothing is rendered, so nothing is sent to a printer.</summary>
        Public Sub Print()
        End Sub

        ''' <summary>The designer is not part of the stand-in: nothing opens.</summary>
        Public Sub Design()
        End Sub

        ''' <summary>Lets go of the data registered with the report.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            VERILER.Clear()
        End Sub

        ''' <summary>Keeps the value of the parameter by name.</summary>
        Public Sub SetParameterValue(ByVal complexName As String, ByVal value As Object)
            PARAMETRELER(complexName) = value
        End Sub

        ''' <summary>The value given to the parameter with SetParameterValue, or Nothing.</summary>
        Public Function GetParameterValue(ByVal complexName As String) As Object
            Dim deger As Object = Nothing
            PARAMETRELER.TryGetValue(complexName, deger)
            Return deger
        End Function
    End Class

    Public Class TextObject
        Inherits Base
        Public Property Text As String = ""
    End Class

    Public Class BandBase
        Inherits Base
        Public Property Visible As Boolean = True
    End Class

    Public Class DataBand
        Inherits BandBase
    End Class

    Public Class DataHeaderBand
        Inherits BandBase
    End Class

    Public Class DataFooterBand
        Inherits BandBase
    End Class

End Namespace

Namespace FastReport.Data

    Public Class TableDataSource
        Inherits FastReport.Base
    End Class

    Public Class DataConnectionBase
        Inherits FastReport.Base
        Public Property ConnectionString As String = ""
    End Class

    Public Class ConnectionCollection
        Inherits List(Of DataConnectionBase)
    End Class

    ''' <summary>A parameter declared in a report file.</summary>
    Public Class Parameter
        Public Property Name As String = ""
    End Class

    ''' <summary>The data dictionary of a report: the connections read from its file.</summary>
    Public Class Dictionary
        Public ReadOnly Property Connections As New ConnectionCollection
    End Class

End Namespace

Namespace FastReport

    <Flags>
    Public Enum PreviewButtons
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
    End Enum

End Namespace

Namespace FastReport.Preview

    ''' <summary>The preview window's control: it shows nothing, as nothing is rendered. It keeps the settings
    ''' that the designers give it.</summary>
    Public Class PreviewControl
        Inherits System.Windows.Forms.UserControl
        Public Property AutoMargin As Boolean
        Public Property Buttons As FastReport.PreviewButtons
        Public Property PageOffset As System.Drawing.Point
        Public Property StatusbarVisible As Boolean = True
        Public Property UIStyle As FastReport.Utils.UIStyle
    End Class

End Namespace

Namespace FastReport.Utils

    Public Enum UIStyle
        VisualStudio2005
    End Enum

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
