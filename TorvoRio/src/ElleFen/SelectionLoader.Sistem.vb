Namespace ElleFen

    Partial Module SelectionLoader

        ''' <summary>
        ''' True skips every call to the vendor's server (Class_MSQL).
        ''' </summary>
        Public ProgramVer As Boolean = False
        Public FIRMA_KAYIT_DURUMU As String
        Public PROGRAM_SURUMU As String
        Public SURUM_BILGI_5 As String
        Public DLG_DEGER As Boolean
        Public DLG_DATA As Boolean

    End Module

End Namespace
