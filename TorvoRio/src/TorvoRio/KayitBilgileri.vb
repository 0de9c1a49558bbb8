Namespace TorvoRio
''' <summary>
''' What every invoice and delivery-note row records about where and how it was written: the branch,
''' the computer, and the record codes of the delivery-note tables (kept as text, as the statements
''' join them to their SQL).
''' </summary>
Module KayitBilgileri
    Public ReadOnly Property SUBE_KODU As String
        Get
            Return CStr(ElleFen.OturumBilgileri.SubeID)
        End Get
    End Property

    Public ReadOnly BILGISAYAR_ADI As String = Environment.MachineName
    Public Const KAYIT_AKTIF As Boolean = True
    Public Const KAYIT_DURUM As String = "1"
    Public Const KAYIT_DML As String = "1"
    Public Const KAYIT_DMS As String = "1"
    Public Const KAYIT_DOB As String = "1"
End Module
End Namespace
