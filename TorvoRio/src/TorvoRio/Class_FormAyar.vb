' Applies common opening settings to a form: centres it on screen when ORTALA is True and wires
' AcceptButton and CancelButton, skipping any button passed as Nothing.
Namespace TorvoRio
Public Class Class_FormAyar

    Public Sub FORM_ACILIS_AYARLARI(ByVal FRM As Form, ByVal ORTALA As Boolean, ByVal ACCEPTBUTTON As Button, ByVal CANCELBUTTON As Button)

        If ORTALA = True Then FRM.StartPosition = FormStartPosition.CenterScreen

        If ACCEPTBUTTON IsNot Nothing Then
            FRM.AcceptButton = ACCEPTBUTTON
        End If


        If CANCELBUTTON IsNot Nothing Then
            FRM.CancelButton = CANCELBUTTON
        End If


    End Sub

End Class
End Namespace
