Imports FirebirdSql.Data.Services

' The one-call helpers that Form1 and its designer file name. Each does the call that its place
' in Form1 implies.

''' <summary>
''' Form.ShowInTaskbar.
''' </summary>
Friend NotInheritable Class BookmarkType
    Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
        form.ShowInTaskbar = value
    End Sub
End Class

''' <summary>
''' FlatButtonAppearance.MouseOverBackColor.
''' </summary>
Friend NotInheritable Class BuilderInvoker
    Friend Shared Sub SplitMenu(ByVal appearance As FlatButtonAppearance, ByVal value As Color)
        appearance.MouseOverBackColor = value
    End Sub
End Class

''' <summary>
''' FlatButtonAppearance.BorderColor.
''' </summary>
Friend NotInheritable Class ComponentInvoker
    Friend Shared Sub SplitMenu(ByVal appearance As FlatButtonAppearance, ByVal value As Color)
        appearance.BorderColor = value
    End Sub
End Class

''' <summary>
''' The buttons' cursor.
''' </summary>
Friend NotInheritable Class ConfigFactory
    Friend Shared Function SplitMenu() As Cursor
        Return Cursors.Hand
    End Function
End Class

''' <summary>
''' The folder the program runs from.
''' </summary>
Friend NotInheritable Class DeviceStream
    Friend Shared Function SplitMenu() As String
        Return Application.StartupPath
    End Function
End Class

''' <summary>
''' FileDialog.Filter.
''' </summary>
Friend NotInheritable Class DialogManager
    Friend Shared Sub SplitMenu(ByVal dialog As FileDialog, ByVal filter As String)
        dialog.Filter = filter
    End Sub
End Class

''' <summary>
''' The title label's text colour.
''' </summary>
Friend NotInheritable Class DirectoryScope
    Friend Shared Function SplitMenu() As Color
        Return Color.White
    End Function
End Class

''' <summary>
''' Form.MaximizeBox.
''' </summary>
Friend NotInheritable Class FileList
    Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
        form.MaximizeBox = value
    End Sub
End Class

''' <summary>
''' Label.AutoEllipsis, for the labels that show a path.
''' </summary>
Friend NotInheritable Class FunctionSet
    Friend Shared Sub SplitMenu(ByVal label As Label, ByVal value As Boolean)
        label.AutoEllipsis = value
    End Sub
End Class

''' <summary>
''' Lets the window draw before the restore blocks it.
''' </summary>
Friend NotInheritable Class MenuScope
    Friend Shared Sub SplitMenu()
        Application.DoEvents()
    End Sub
End Class

''' <summary>
''' FileDialog.FileName.
''' </summary>
Friend NotInheritable Class PageSet
    Friend Shared Sub SplitMenu(ByVal dialog As FileDialog, ByVal fileName As String)
        dialog.FileName = fileName
    End Sub
End Class

''' <summary>
''' Label.AutoSize.
''' </summary>
Friend NotInheritable Class PaneContext
    Friend Shared Sub SplitMenu(ByVal label As Label, ByVal value As Boolean)
        label.AutoSize = value
    End Sub
End Class

''' <summary>
''' FbRestore.PageBuffers.
''' </summary>
Friend NotInheritable Class PaneSet
    Friend Shared Sub SplitMenu(ByVal restore As FbRestore, ByVal value As Integer)
        restore.PageBuffers = value
    End Sub
End Class

''' <summary>
''' Form.KeyPreview.
''' </summary>
Friend NotInheritable Class ReferenceInfo
    Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
        form.KeyPreview = value
    End Sub
End Class

''' <summary>
''' Deletes the unpacked backup once it is restored.
''' </summary>
Friend NotInheritable Class RegistryHelper
    Friend Shared Sub SplitMenu(ByVal path As String)
        System.IO.File.Delete(path)
    End Sub
End Class

''' <summary>
''' FbRestore.PageSize.
''' </summary>
Friend NotInheritable Class SelectionType
    Friend Shared Sub SplitMenu(ByVal restore As FbRestore, ByVal value As Integer)
        restore.PageSize = value
    End Sub
End Class

''' <summary>
''' The title label's back colour.
''' </summary>
Friend NotInheritable Class SolutionConverter
    Friend Shared Function SplitMenu() As Color
        Return Color.Transparent
    End Function
End Class

''' <summary>
''' FileDialog.InitialDirectory.
''' </summary>
Friend NotInheritable Class SolutionEditor
    Friend Shared Sub SplitMenu(ByVal dialog As FileDialog, ByVal path As String)
        dialog.InitialDirectory = path
    End Sub
End Class

''' <summary>
''' Form.MinimizeBox.
''' </summary>
Friend NotInheritable Class TemplateOptions
    Friend Shared Sub SplitMenu(ByVal form As Form, ByVal value As Boolean)
        form.MinimizeBox = value
    End Sub
End Class

''' <summary>
''' Separator.Color1.
''' </summary>
Friend NotInheritable Class ToolbarInvoker
    Friend Shared Sub SplitMenu(ByVal line As TorvoRio.Separator, ByVal value As Color)
        line.Color1 = value
    End Sub
End Class

''' <summary>
''' Whether the chosen backup file is there.
''' </summary>
Friend NotInheritable Class WindowOptions
    Friend Shared Function SplitMenu(ByVal path As String) As Boolean
        Return System.IO.File.Exists(path)
    End Function
End Class
