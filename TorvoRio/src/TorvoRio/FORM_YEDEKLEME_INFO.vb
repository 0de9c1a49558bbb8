Namespace TorvoRio
Public Class FORM_YEDEKLEME_INFO
    Inherits System.Windows.Forms.Form
End Class
End Namespace
