' Adds two pieces of form state: a Friend Long code field, and a Boolean flag exposed through the
' TUMU property.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class KULLANICI_HESAPLARI
    Inherits System.Windows.Forms.Form

    Friend _P_KODU As Long
    Dim _TUMU As Boolean

    ''' <summary>
    ''' Reads and writes _TUMU directly, with no validation; the flag defaults to False until set.
    ''' </summary>
    Friend Property TUMU() As Boolean
        Get
            Return _TUMU
        End Get
        Set(ByVal value As Boolean)
            _TUMU = value
        End Set
    End Property

End Class
End Namespace
