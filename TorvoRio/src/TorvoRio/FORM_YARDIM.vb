Namespace TorvoRio
Public Class FORM_YARDIM
    Inherits System.Windows.Forms.Form
End Class
End Namespace
