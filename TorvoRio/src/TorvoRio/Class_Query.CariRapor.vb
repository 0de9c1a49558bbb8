Imports FirebirdSql.Data.FirebirdClient
Imports System.Data
Imports System.Data.Common
Imports ElleFen
Namespace TorvoRio
Partial Public Class Class_Query

    Function RAPOR___CARI_BAKIYELER_LISTESI_QUERY(ByVal CARI_KODU As String, ByVal CARI_YETKILI As String, ByVal CARI_UNVANI As String, ByVal CARI_IL As String, ByVal CARI_ILCE As String, ByVal CARI_GRUP As String, ByVal CARI_DURUMU As String, ByVal FILTRE As String) As DataSet

        Dim DS As New DataSet
        Dim Sorgu As String = NodeService.SplitMenu(279114)
        Dim WHERE As String = ""
        Dim QUERY_GRUPBY As String = ""
        Dim QUERY_ORDER_WHERE As String = ""

        If CARI_KODU <> Nothing Then
            If WHERE <> Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(283373) & SqlMetinDegeri(CARI_KODU) & NodeService.SplitMenu(2067)
            Else
                WHERE = WHERE & NodeService.SplitMenu(283428) & SqlMetinDegeri(CARI_KODU) & NodeService.SplitMenu(2067)
            End If
        End If

        If CARI_YETKILI <> Nothing Then
            If WHERE <> Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(283475) & SqlMetinDegeri(CARI_YETKILI) & NodeService.SplitMenu(2067)
            Else
                WHERE = WHERE & NodeService.SplitMenu(283536) & SqlMetinDegeri(CARI_YETKILI) & NodeService.SplitMenu(2067)
            End If
        End If

        If CARI_UNVANI <> Nothing Then
            If WHERE <> Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(283589) & SqlMetinDegeri(CARI_UNVANI) & NodeService.SplitMenu(2067)
            Else
                WHERE = WHERE & NodeService.SplitMenu(283648) & SqlMetinDegeri(CARI_UNVANI) & NodeService.SplitMenu(2067)
            End If
        End If

        If CARI_IL <> Nothing Then
            If QUERY_GRUPBY <> Nothing Then
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(279385) & SqlMetinDegeri(CARI_IL) & NodeService.SplitMenu(2067)
            Else
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(279436) & SqlMetinDegeri(CARI_IL) & NodeService.SplitMenu(2067)
            End If
        End If

        If CARI_ILCE <> Nothing Then
            If QUERY_GRUPBY <> Nothing Then
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(279479) & SqlMetinDegeri(CARI_ILCE) & NodeService.SplitMenu(2067)
            Else
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(279534) & SqlMetinDegeri(CARI_ILCE) & NodeService.SplitMenu(2067)
            End If
        End If

        If CARI_GRUP <> Nothing Then
            If QUERY_GRUPBY <> Nothing Then
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(282917) & SqlMetinDegeri(CARI_GRUP) & NodeService.SplitMenu(2067)
            Else
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(282950) & SqlMetinDegeri(CARI_GRUP) & NodeService.SplitMenu(2067)
            End If
        End If

        If CARI_DURUMU <> Nothing Then
            If QUERY_GRUPBY <> Nothing Then
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(279639) & CARI_DURUMU & NodeService.SplitMenu(2067)
            Else
                QUERY_GRUPBY = QUERY_GRUPBY & NodeService.SplitMenu(279676) & CARI_DURUMU & NodeService.SplitMenu(2067)
            End If
        End If

        If FILTRE <> Nothing Then
            If QUERY_ORDER_WHERE <> Nothing Then
                QUERY_ORDER_WHERE = QUERY_ORDER_WHERE & NodeService.SplitMenu(279581) & FILTRE & NodeService.SplitMenu(8740)
            Else
                QUERY_ORDER_WHERE = QUERY_ORDER_WHERE & NodeService.SplitMenu(279614) & FILTRE & NodeService.SplitMenu(8740)
            End If
        End If

        If QUERY_GRUPBY <> Nothing Then
            If WHERE = Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(58924) & QUERY_GRUPBY & NodeService.SplitMenu(58927)
            Else
                WHERE = WHERE & NodeService.SplitMenu(59062) & QUERY_GRUPBY & NodeService.SplitMenu(58927)
            End If
        End If

        If QUERY_ORDER_WHERE <> Nothing Then
            If WHERE = Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(58924) & QUERY_ORDER_WHERE & NodeService.SplitMenu(58927)
            Else
                WHERE = WHERE & NodeService.SplitMenu(59062) & QUERY_ORDER_WHERE & NodeService.SplitMenu(58927)
            End If
        End If

        If WHERE = Nothing Then
            WHERE = WHERE & NodeService.SplitMenu(269444)
        Else
            WHERE = WHERE & NodeService.SplitMenu(265992)
        End If

        WHERE = Sorgu & NodeService.SplitMenu(1469) & WHERE
        DS = Engine.ExecuteDataset(WHERE)
        Return DS
    End Function

    Function RAPOR_CARI_HAREKETLER_LISTESI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal CARI_ID As String, ByVal CARI_GRUP As String, ByVal FILTRE As String, ByVal ISLEM_TURU As String, ByVal KASA_ID As String, ByVal BANKA_ID As String, ByVal ACIKLAMA As String, ByVal ISLEM_NO As String) As DataSet

        Dim QUERY_DEFAULT As String = NodeService.SplitMenu(283699)
        If ILK_TARIH <> Nothing Then
            ILK_TARIH = ILK_TARIH & NodeService.SplitMenu(262474)
        Else
            ILK_TARIH = NodeService.SplitMenu(262495)
        End If

        If SON_TARIH <> Nothing Then
            SON_TARIH = SON_TARIH & NodeService.SplitMenu(262538)
        Else
            SON_TARIH = NodeService.SplitMenu(262559)
        End If

        Dim DS As New DataSet
        Dim QUERY_TARIH As String = ""
        Dim WHERE As String = ""
        Dim QUERY_BANKA As String = ""

        If QUERY_TARIH <> Nothing Then
            QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(285317) & ILK_TARIH & NodeService.SplitMenu(58967) & SON_TARIH & NodeService.SplitMenu(1262)
        Else
            QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(285386) & ILK_TARIH & NodeService.SplitMenu(58967) & SON_TARIH & NodeService.SplitMenu(1262)
        End If

        If CARI_ID <> Nothing Then
            If QUERY_TARIH <> Nothing Then
                QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(265748) & CARI_ID
            Else
                QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(265801) & CARI_ID
            End If
        End If

        If CARI_GRUP <> Nothing Then
            If WHERE <> Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(282917) & SqlMetinDegeri(CARI_GRUP) & NodeService.SplitMenu(2067)
            Else
                WHERE = WHERE & NodeService.SplitMenu(282950) & SqlMetinDegeri(CARI_GRUP) & NodeService.SplitMenu(2067)
            End If
        End If

        If ISLEM_TURU <> Nothing Then
            If WHERE <> Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(282803) & SqlMetinDegeri(ISLEM_TURU) & NodeService.SplitMenu(2067)
            Else
                WHERE = WHERE & NodeService.SplitMenu(282864) & SqlMetinDegeri(ISLEM_TURU) & NodeService.SplitMenu(2067)
            End If
        End If

        If FILTRE <> Nothing Then
            If FILTRE = NodeService.SplitMenu(208290) Then
                If WHERE <> Nothing Then
                    WHERE = WHERE & NodeService.SplitMenu(285447)
                Else
                    WHERE = WHERE & NodeService.SplitMenu(285512)
                End If
            ElseIf FILTRE = NodeService.SplitMenu(208344) Then
                If WHERE <> Nothing Then
                    WHERE = WHERE & NodeService.SplitMenu(285569)
                Else
                    WHERE = WHERE & NodeService.SplitMenu(285630)
                End If
            End If
        End If

        If KASA_ID <> Nothing Then
            If WHERE <> Nothing Then
                WHERE = WHERE & NodeService.SplitMenu(275243) & KASA_ID
            Else
                WHERE = WHERE & NodeService.SplitMenu(275296) & KASA_ID
            End If
        End If

        If BANKA_ID <> Nothing Then
            If QUERY_BANKA <> Nothing Then
                QUERY_BANKA = QUERY_BANKA & NodeService.SplitMenu(275959) & BANKA_ID
            Else
                QUERY_BANKA = QUERY_BANKA & NodeService.SplitMenu(276016) & BANKA_ID
            End If
        End If

        If ACIKLAMA <> Nothing Then
            If QUERY_BANKA <> Nothing Then
                QUERY_BANKA = QUERY_BANKA & NodeService.SplitMenu(285683) & SqlMetinDegeri(ACIKLAMA) & NodeService.SplitMenu(2067)
            Else
                QUERY_BANKA = QUERY_BANKA & NodeService.SplitMenu(285762) & SqlMetinDegeri(ACIKLAMA) & NodeService.SplitMenu(2067)
            End If
        End If

        If ISLEM_NO <> Nothing Then
            If QUERY_BANKA <> Nothing Then
                QUERY_BANKA = QUERY_BANKA & NodeService.SplitMenu(282653) & SqlMetinDegeri(ISLEM_NO) & NodeService.SplitMenu(2067)
            Else
                QUERY_BANKA = QUERY_BANKA & NodeService.SplitMenu(282732) & SqlMetinDegeri(ISLEM_NO) & NodeService.SplitMenu(2067)
            End If
        End If

        If WHERE <> Nothing Then
            If QUERY_TARIH = Nothing Then
                QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(58924) & WHERE & NodeService.SplitMenu(58927)
            Else
                QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(59062) & WHERE & NodeService.SplitMenu(58927)
            End If
        End If

        If QUERY_BANKA <> Nothing Then
            If QUERY_TARIH = Nothing Then
                QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(58924) & QUERY_BANKA & NodeService.SplitMenu(58927)
            Else
                QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(59062) & QUERY_BANKA & NodeService.SplitMenu(58927)
            End If
        End If

        If QUERY_TARIH = Nothing Then
            QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(271335)
        Else
            QUERY_TARIH = QUERY_TARIH & NodeService.SplitMenu(276211)
        End If

        QUERY_TARIH = QUERY_DEFAULT & NodeService.SplitMenu(1469) & QUERY_TARIH
        DS = Engine.ExecuteDataset(QUERY_TARIH)
        Return DS
    End Function


    Function FATURA_LISTESI_QUERY(ByVal ILK_TARIH As String, ByVal SON_TARIH As String, ByVal FATURA_NO As String, ByVal FATURA_TURU As String, ByVal FATURA_DURUMU As String, ByVal CARI_UNVANI As String, ByVal ACIKLAMA As String) As DataSet

        If ILK_TARIH <> Nothing Then
            ILK_TARIH = ILK_TARIH & NodeService.SplitMenu(262474)
        Else
            ILK_TARIH = NodeService.SplitMenu(262495)
        End If

        If SON_TARIH <> Nothing Then
            SON_TARIH = SON_TARIH & NodeService.SplitMenu(262538)
        Else
            SON_TARIH = NodeService.SplitMenu(262559)
        End If

        Dim DS As New DataSet
        Dim QUERY_DEFAULT As String = NodeService.SplitMenu(285833)
        Dim Sorgu As String = QUERY_DEFAULT
        Dim QUERY_FATURA_HAREKETLER_WHERE As String = ""

        Sorgu = Sorgu & NodeService.SplitMenu(285876) & ILK_TARIH & NodeService.SplitMenu(58967) & SON_TARIH & NodeService.SplitMenu(2067)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(58924)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(285935) & SqlMetinDegeri(FATURA_NO) & NodeService.SplitMenu(261041)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(285980) & SqlMetinDegeri(FATURA_TURU) & NodeService.SplitMenu(261041)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(286029) & SqlMetinDegeri(FATURA_DURUMU) & NodeService.SplitMenu(261041)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(286092) & SqlMetinDegeri(CARI_UNVANI) & NodeService.SplitMenu(261041)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(286145) & SqlMetinDegeri(ACIKLAMA) & NodeService.SplitMenu(2067)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(261238)
        QUERY_FATURA_HAREKETLER_WHERE = QUERY_FATURA_HAREKETLER_WHERE & NodeService.SplitMenu(286202)

        If QUERY_FATURA_HAREKETLER_WHERE <> Nothing Then
            Sorgu = Sorgu & NodeService.SplitMenu(286235) & QUERY_FATURA_HAREKETLER_WHERE
        End If

        Select Case FATURA___FATURA_HAREKET_SECILEN_SIRALAMA
            Case FATURA_HAREKETLER_SIRALAMA.EN_ESKI_KAYDEDILEN
                Sorgu = Sorgu & NodeService.SplitMenu(286246)
            Case FATURA_HAREKETLER_SIRALAMA.EN_YENI_KAYDEDILEN
                Sorgu = Sorgu & NodeService.SplitMenu(286299)
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_TURU_A_Z
                Sorgu = Sorgu & NodeService.SplitMenu(286354)
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_TURU_Z_A
                Sorgu = Sorgu & NodeService.SplitMenu(286405)
            Case FATURA_HAREKETLER_SIRALAMA.CARI_UNVANI_A_Z
                Sorgu = Sorgu & NodeService.SplitMenu(286458)
            Case FATURA_HAREKETLER_SIRALAMA.CARI_UNVANI_Z_A
                Sorgu = Sorgu & NodeService.SplitMenu(286525)
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_DURUMU_A_Z
                Sorgu = Sorgu & NodeService.SplitMenu(286594)
            Case FATURA_HAREKETLER_SIRALAMA.FATURA_DURUMU_Z_A
                Sorgu = Sorgu & NodeService.SplitMenu(286649)
            Case FATURA_HAREKETLER_SIRALAMA.EN_YUKSEK_TUTAR
                Sorgu = Sorgu & NodeService.SplitMenu(286706)
            Case FATURA_HAREKETLER_SIRALAMA.EN_DUSUK_TUTAR
                Sorgu = Sorgu & NodeService.SplitMenu(286787)
        End Select

        DS = Engine.ExecuteDataset(Sorgu)

        Return DS
    End Function

End Class

End Namespace
