Imports System.Windows.Forms.Design

Namespace TorvoRio
''' <summary>
''' The designer that Separator's Designer attribute names: a plain control designer.
''' </summary>
Public Class SeparatorDesigner
    Inherits ControlDesigner
End Class
End Namespace
