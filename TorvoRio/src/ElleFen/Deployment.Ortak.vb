Namespace ElleFen

    Partial Friend NotInheritable Class Deployment

        Friend Shared Function SplitMenu(ByVal familyName As String, ByVal emSize As Single) As Font
            Return New Font(familyName, emSize)
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentHelper

        Friend Shared Sub SplitMenu(ByVal timer As System.Windows.Forms.Timer, ByVal value As Boolean)
            timer.Enabled = value
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentInfo

        Friend Shared Sub SplitMenu(ByVal sql As TorvoRio.Class_SQL_Kasa, ByVal TARIH As String, ByVal ISLEM_NO As String, ByVal ISLEM_TURU As String, ByVal ACIKLAMA As String, ByVal GIREN As String, ByVal KASA_ID As Long, ByVal KASA_KODU As String, ByVal KASA_ADI As String)
            sql.KASA_HAREKET_KAYIT_GIRIS_EKLE(TARIH, ISLEM_NO, ISLEM_TURU, ACIKLAMA, GIREN, KASA_ID, KASA_KODU, KASA_ADI)
        End Sub

    End Class

    Partial Friend NotInheritable Class DeploymentServiceConditionTable

        Friend Shared Function SplitMenu(ByVal e As KeyEventArgs) As Boolean
            Return e.Control
        End Function

    End Class

    Partial Friend NotInheritable Class DeploymentTableConditionTable

        Friend Shared Function SplitMenu() As Color
            Return SystemColors.Window
        End Function

    End Class

End Namespace
