' Stand-in for FastReport .NET (see Report.vb): the members the invoice print calls. The parameters
' are kept by name; a report is not rendered, so Print sends nothing to a printer.
Namespace FastReport

    Partial Public Class Report
        Private ReadOnly PARAMETRELER As New Dictionary(Of String, Object)

        Public Sub SetParameterValue(ByVal complexName As String, ByVal value As Object)
            PARAMETRELER(complexName) = value
        End Sub

        Public Sub Print()
        End Sub
    End Class

End Namespace
