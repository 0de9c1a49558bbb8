Namespace TorvoRio
''' <summary>
''' A drop-down list whose items come with column headers; KeyDetect lets typing pick the first
''' item that starts with the typed text.
''' </summary>
Public Class VbsDropDownList
    Inherits ComboBox

    Public Property Columns As List(Of ColumnHeader)
    Public Property KeyDetect As Boolean

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
        AutoCompleteSource = AutoCompleteSource.ListItems
    End Sub

    Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
        MyBase.OnKeyUp(e)
        If KeyDetect Then AutoCompleteMode = AutoCompleteMode.SuggestAppend Else AutoCompleteMode = AutoCompleteMode.None
    End Sub
End Class
End Namespace
