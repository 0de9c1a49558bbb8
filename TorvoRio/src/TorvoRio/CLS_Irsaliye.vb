' Holds the delivery-note kinds as an enum whose eight members take the implicit values 0 to 7 in
' declaration order.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports FirebirdSql.Data.FirebirdClient
Imports System.Security.Cryptography
Namespace TorvoRio
Public Class Cls_Irsaliye
    Dim Fonksiyonlar As New Class1

    Public Enum Irsaliye_Tipi : Mal_Alis_Irsaliyesi : Toptan_Satis_Irsaliyesi : Perakende_satis_Irsaliyesi : Alinan_Hizmet_Irsaliyesi : Verilen_Hizmet_Irsaliyesi : Mal_Alis_Iade_Irsaliyesi : Toptan_Satis_Iade_Irsaliyesi : Perakende_Satis_Iade_Irsaliyesi : End Enum
End Class

End Namespace
