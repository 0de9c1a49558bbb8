' Stand-in for FastReport .NET (see Report.vb): the preview settings that the label print screen's designer sets.
Namespace FastReport.Preview

    Partial Public Class PreviewControl
        Public Property AutoMargin As Boolean
        Public Property Buttons As FastReport.PreviewButtons = FastReport.PreviewButtons.All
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
