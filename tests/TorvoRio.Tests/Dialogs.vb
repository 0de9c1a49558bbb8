Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Runs a window's own handlers as its controls would, and closes the message boxes and dialogs
''' that they open, so a test can go on.
''' </summary>
Public Module Dialogs

    ''' <summary>Runs the action; every other window that opens meanwhile is closed. Gives their count.</summary>
    Public Function DialogsShown(ByVal action As Action, ParamArray keep() As Form) As Integer
        Dim shown As New List(Of Form)
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                           If Not before.Contains(open) AndAlso Not keep.Contains(open) AndAlso Not shown.Contains(open) Then
                                               shown.Add(open)
                                               open.Close()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown.Count
    End Function

    ''' <summary>Calls a window's event handler by name, as a click on its control does.</summary>
    Public Sub Handle(ByVal form As Object, ByVal handler As String)
        form.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(form, New Object() {form, EventArgs.Empty})
    End Sub

End Module
