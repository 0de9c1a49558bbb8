Namespace TorvoRio
Partial Public Class Class_KullaniciYetki
    ' The report windows: print a list, open the record of a row, delete the record of a row.
    Public RAPOR_YAZDIR As Boolean
    Public RAPOR_KAYIT_ACMA As Boolean
    Public RAPOR_KAYIT_SILME As Boolean
End Class
End Namespace
