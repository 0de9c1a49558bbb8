Namespace TorvoRio
Partial Public Class FORM_GRID_DIZAYN
    Inherits System.Windows.Forms.Form

End Class

End Namespace
