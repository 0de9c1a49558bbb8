Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class ViewEditorPartitionSettings

        Friend Shared Function SplitMenu(ByVal banka As Class_SQL_Banka) As Long
            Return banka.BANKA_ID_URET
        End Function

    End Class

    Friend NotInheritable Class ViewResolverPartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Integer
            Return bilgi.YEDEKLEMEBACKCOLOR
        End Function

    End Class

    Friend NotInheritable Class ViewSetToolboxLayout

        Friend Shared Function SplitMenu(ByVal form As FIRMA_BILGILERI) As TextBox
            Return form.TXT_FIRMA_FAKSI
        End Function

    End Class

    Friend NotInheritable Class ViewSitePartitionSettings

        Friend Shared Function SplitMenu(ByVal bilgi As Class_AnaMenuBilgi) As Integer
            Return bilgi.CEKSENETVADEBACKCOLOR
        End Function

    End Class

End Namespace
