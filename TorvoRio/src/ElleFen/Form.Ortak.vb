Namespace ElleFen

    Friend NotInheritable Class FormAccess

        ' The two entry forms that the cheque and account routines read, and the empty value they
        ' release them with.
        Friend Shared ReadOnly Instance As New FormAccess
        Friend Shared ReadOnly NoForm As System.Windows.Forms.Form = Nothing

        Friend ReadOnly Property CariHareketEkle As TorvoRio.CARI_HAREKET_EKLE
            Get
                Return My.Forms.CARI_HAREKET_EKLE
            End Get
        End Property

        Friend Shared ReadOnly Property CekSenetEkle As TorvoRio.CEK_SENET_EKLE
            Get
                Return My.Forms.CEK_SENET_EKLE
            End Get
        End Property

    End Class

    Friend NotInheritable Class FormHelperConditionTable

        Friend Shared Sub SplitMenu(ByVal grid As DataGridView, ByVal value As Boolean)
            grid.AllowUserToDeleteRows = value
        End Sub

    End Class

    Friend NotInheritable Class FormList

        Friend Shared Sub SplitMenu(ByVal button As ButtonBase, ByVal value As ContentAlignment)
            button.ImageAlign = value
        End Sub

    End Class

    Friend NotInheritable Class FormSettingsConditionTable

        Friend Shared Sub SplitMenu(ByVal strip As ToolStrip, ByVal value As Font)
            strip.Font = value
        End Sub

    End Class

    Friend NotInheritable Class FormToken

        Friend Shared Sub SplitMenu(ByVal button As ButtonBase, ByVal value As Boolean)
            button.AutoSize = value
        End Sub

    End Class

End Namespace
