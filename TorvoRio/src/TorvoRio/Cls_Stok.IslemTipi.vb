' Nests the ISLEM_TIPI enum in Cls_Stok; explicit values fix its four members at integers 0
' through 3, regardless of member order.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports FirebirdSql.Data
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio


Partial Public Class Cls_Stok

    Public Enum ISLEM_TIPI
        STOK_HAREKETGIRIS = 0
        STOK_HAREKETCIKIS = 1
        STOK_SAYIMFAZLASI = 2
        STOK_SAYIMEKSIGI = 3
    End Enum


End Class

End Namespace
