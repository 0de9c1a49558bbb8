Imports System.Text.RegularExpressions

Namespace TorvoRio
Partial Public NotInheritable Class Yardimci
    ''' <summary>
    ''' The series of a document number, the letters before its final digits: "CK0012" gives "CK".
    ''' </summary>
    Public Shared Function EvrakNo_Seri_Ver(ByVal EVRAK As String) As String
        Return Regex.Match(EVRAK, "^.*?(?=\d*$)").Value
    End Function
End Class
End Namespace
