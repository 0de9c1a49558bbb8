Imports Microsoft.VisualBasic.CompilerServices
Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ReferenceTypePartitionSettings

        Friend Shared Function SplitMenu(ByVal isDebuggerPresent As ActivityService.EmulatorOptions) As Integer
            Return isDebuggerPresent.Invoke()
        End Function

    End Class


    Friend NotInheritable Class ReferenceHelper

        Friend Shared Function SplitMenu(ByVal left As Object, ByVal right As Object, ByVal textCompare As Boolean) As Object
            Return Operators.CompareObjectEqual(left, right, textCompare)
        End Function

    End Class

    Friend NotInheritable Class ReferenceInfoConditionTable

        Friend Shared Sub SplitMenu(ByVal item As ToolStripItem, ByVal value As String)
            item.Name = value
        End Sub

    End Class

    Friend NotInheritable Class ReferenceLayoutConditionTable

        Friend Shared Function SplitMenu() As DataGridViewTextBoxColumn
            Return New DataGridViewTextBoxColumn()
        End Function

    End Class

    Friend NotInheritable Class ReferenceLoader

        Friend Shared Function SplitMenu(ByVal instance As Object, ByVal type As Type, ByVal memberName As String, ByVal arguments As Object(), ByVal argumentNames As String(), ByVal typeArguments As Type(), ByVal copyBack As Boolean()) As Object
            Return NewLateBinding.LateGet(instance, type, memberName, arguments, argumentNames, typeArguments, copyBack)
        End Function

    End Class

    Friend NotInheritable Class ReferenceManager

        Friend Shared Sub SplitMenu(ByVal helper As Class1, ByVal textBox As Object, ByVal sender As Object, ByVal e As KeyPressEventArgs)
            helper.SADECE_RAKAM(textBox, sender, e)
        End Sub

    End Class

    Friend NotInheritable Class ReferenceScope

        Friend Shared Sub SplitMenu(ByVal cekSenet As Class_SQL_CekSenet, ByVal cekSenetId As Long, ByVal turId As Long, ByVal bankaId As Long, ByVal bankaAdi As String, ByVal bankaSube As String, ByVal bankaHesapNo As String, ByVal bankaIbanNo As String, ByVal borcluId As Long, ByVal borcluUnvani As String, ByVal borcluYetkili As String, ByVal borcluTelefon As String, ByVal borcluAdres As String, ByVal kefilId As Long, ByVal kefilUnvani As String, ByVal kefilYetkili As String, ByVal kefilTelefon As String, ByVal kefilAdres As String)
            cekSenet.CEK_SENET_EKBILGI_EKLE(cekSenetId, turId, bankaId, bankaAdi, bankaSube, bankaHesapNo, bankaIbanNo, borcluId, borcluUnvani, borcluYetkili, borcluTelefon, borcluAdres, kefilId, kefilUnvani, kefilYetkili, kefilTelefon, kefilAdres)
        End Sub

    End Class

    Friend NotInheritable Class ReferenceToken

        Friend Shared Sub SplitMenu(ByVal items As ComboBox.ObjectCollection)
            items.Clear()
        End Sub

    End Class

End Namespace
