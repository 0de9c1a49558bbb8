Imports TorvoRio

Namespace ElleFen

    Friend NotInheritable Class XmlFileConverterConditionTable

        Friend Shared Sub SplitMenu(ByVal viewer As Class_Kayit_Yeni, ByVal text As String, ByVal kind As Class_KayitGoster.MUDAHALE_TIPI, ByVal code As Long)
            viewer.MUDAHALE_KAYDET(text, kind, code)
        End Sub

    End Class

End Namespace
