Namespace TorvoRio
Partial Public Class Class1
    ''' <summary>
    ''' The operation codes that stand for no operation.
    ''' </summary>
    Public Enum ISLEM_KODLARI
        BOSH
    End Enum

    ''' <summary>
    ''' Whether rights apply to the signed-in user: a restricted user works under them.
    ''' </summary>
    Public Function YetkiSistemiCalisiyorMu() As Boolean
        Return KULLANICI_KISITLI
    End Function

    ''' <summary>
    ''' 0 when the signed-in user holds the right of that name, -1 otherwise.
    ''' </summary>
    Public Function YetkiSistemiKulllanicininYetkisiVarMi(ByVal YETKI As String) As Integer
        Dim ALAN As Reflection.FieldInfo = GetType(Class_KullaniciYetki).GetField(YETKI)
        If ALAN IsNot Nothing AndAlso CBool(ALAN.GetValue(ElleFen.SelectionLoader.dof)) Then Return 0
        Return -1
    End Function
End Class
End Namespace
