' Loads one sale's report into the SATIS_RAPOR_DETAY form and shows it as a dialog.
' SATIS_RAPOR_DETAY_YUKLE first queries SATIS_RAPOR_DETAY_FUNCT with the given ID to confirm the
' sale exists. It then queries SATIS_STOK_SATIRI_FUNCT with the SATIS_ID from that result to get
' the line rows. Header fields and totals come from the first line row, and the setter-only total
' properties push each value onto a label of the form. Each line row then becomes a grid row, with
' its price formatted through Class1.
Namespace TorvoRio
Public Class Class_Satis_Detay
    ''' <summary>
    ''' Formats the per-line price column for every grid row this object fills.
    ''' </summary>
    Dim FORMATLAYICI As New Class1()

    ''' <summary>
    ''' Each total property below keeps no value of its own; its setter only writes to one label of
    ''' SATIS_RAPOR_DETAY.
    ''' </summary>
    Friend Property SATIS_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            ' FormatNumber limits the value to two decimals before the Decimal is written to the
            ' label.
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.Label_ToplamTutar.Text = value
        End Set
    End Property

    Friend Property SATIS_GENEL_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.Label_GenelToplamTutar.Text = value
        End Set
    End Property

    Friend Property SATIS_KDV_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.Label_KdvTutari.Text = value
        End Set
    End Property

    Friend Property SATIS_INDIRIM_YUZDE_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.SATIS_INDIRIM_YUZDE_TOPLAM.Text = value
        End Set
    End Property

    Friend Property SATIS_INDIRIM_TUTAR_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.Label_IskontoTutari.Text = value
        End Set
    End Property

    Friend Property SATIS_ARA_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.Label_AraTutar.Text = value
        End Set
    End Property

    Friend Property ALIS_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.ALIS_TOPLAM.Text = value
        End Set
    End Property

    Friend Property ALIS_GENEL_TOPLAM As Decimal
        Get

        End Get
        Set(value As Decimal)
            value = FormatNumber(value, 2, 0, 1, 0)
            SATIS_RAPOR_DETAY.ALIS_GENEL_TOPLAM.Text = value
        End Set
    End Property

    Sub SATIS_RAPOR_DETAY_YUKLE(SATIS_ID As Int64)
        Try
            Dim DS As New DataSet
            DS = ElleFen.SorguDataSet("SELECT * FROM SATIS_RAPOR_DETAY_FUNCT(" & SATIS_ID & ")")

            ' An empty first result means the sale was not found, so the user is warned and no
            ' form is shown.
            If DS.Tables(0).Rows.Count = 0 Then
                MsgBox("Satış Bilgileri Yüklenirken Bir hata oluştu", MsgBoxStyle.Critical, MESAJ_BASLIGI)
                Exit Sub
            End If

            Dim DSLAR As New DataSet
            ' The second query is keyed by the SATIS_ID column of the first result, not by the
            ' argument directly.
            DSLAR = ElleFen.SorguDataSet("SELECT * FROM SATIS_STOK_SATIRI_FUNCT(" & DS.Tables(0).Rows(0).Item("SATIS_ID") & ")")

            ' If no line rows come back, the form is neither filled nor shown, and no message
            ' appears.
            If DSLAR.Tables(0).Rows.Count > 0 Then
                With SATIS_RAPOR_DETAY
                    .Label_FaturaNo.Text = DSLAR.Tables(0).Rows(0).Item("FISNO")

                    ' ODEME_DURUMU 0 paints the status red as unpaid and 1 paints it green as
                    ' paid; any other value leaves both controls unchanged.
                    If CInt(DSLAR.Tables(0).Rows(0).Item("ODEME_DURUMU").ToString) = 0 Then
                        .DURUM_RENK.BackColor = Color.Red
                        .DURUM.Text = "Ödeme Yapılmadı"
                    ElseIf CInt(DSLAR.Tables(0).Rows(0).Item("ODEME_DURUMU").ToString) = 1 Then
                        .DURUM_RENK.BackColor = Color.FromArgb(0, 192, 0)
                        .DURUM.Text = "Ödeme Yapıldı"
                    End If

                    .Label_Cari.Text = DSLAR.Tables(0).Rows(0).Item("CARI_AD_SOYAD_UNVAN")
                    .CARI_KOD.Text = DSLAR.Tables(0).Rows(0).Item("CARI_KOD")
                    .GUN.Text = DSLAR.Tables(0).Rows(0).Item("GUN")
                    .KASA_BANKA_S.Text = DSLAR.Tables(0).Rows(0).Item("KASA_BANKA_S")

                    ' Each total is read once from row 0 and reaches its label through the
                    ' property setter.
                    SATIS_TOPLAM = DSLAR.Tables(0).Rows(0).Item("TOPLAM")
                    SATIS_GENEL_TOPLAM = DSLAR.Tables(0).Rows(0).Item("GENEL_TOPLAM")
                    SATIS_KDV_TOPLAM = DSLAR.Tables(0).Rows(0).Item("TOPLAM_KDV")
                    SATIS_INDIRIM_YUZDE_TOPLAM = DSLAR.Tables(0).Rows(0).Item("TOPLAM_INDIRIM_YUZDE")
                    SATIS_INDIRIM_TUTAR_TOPLAM = DSLAR.Tables(0).Rows(0).Item("TOPLAM_INDIRIM_TUTAR")
                    SATIS_ARA_TOPLAM = DSLAR.Tables(0).Rows(0).Item("ARA_TOPLAM")
                    ALIS_TOPLAM = DSLAR.Tables(0).Rows(0).Item("THOPLAM")
                    ALIS_GENEL_TOPLAM = DSLAR.Tables(0).Rows(0).Item("TGENEL_TOPLAM")

                    ' Clearing first stops rows from an earlier report staying in the grid.
                    .DGV_FATURA.Rows.Clear()

                    For i As Integer = 0 To DSLAR.Tables(0).Rows.Count - 1
                        Dim FIYAT As String = ""
                        ' The type comes from row 0 for every line: 'Satış' shows the sale price,
                        ' 'Fatura' the purchase price, and any other type leaves the price blank.
                        Dim TUR As String = DSLAR.Tables(0).Rows(0).Item("FATURA_SATIS_TEKLIF_SIPARIS_TURU")

                        If TUR = "Satış" Then
                            FIYAT = FORMATLAYICI.FORMATLA(DSLAR.Tables(0).Rows(i).Item("STOK_SATIS_FIYATI"), Class1.FORMATLAMATIPI.PARA)
                        ElseIf TUR = "Fatura" Then
                            FIYAT = FORMATLAYICI.FORMATLA(DSLAR.Tables(0).Rows(i).Item("ALIS_FIYATI"), Class1.FORMATLAMATIPI.PARA)
                        End If

                        ' Values are added in the grid's column order, with the formatted price
                        ' seventh.
                        .DGV_FATURA.Rows.Add(DSLAR.Tables(0).Rows(i).Item("STOK_KODU"),
                                        DSLAR.Tables(0).Rows(i).Item("STOK_ADI"),
                                        DSLAR.Tables(0).Rows(i).Item("STOK_ADET"),
                                        DSLAR.Tables(0).Rows(i).Item("STOK_BIRIM_ADI"),
                                        DSLAR.Tables(0).Rows(i).Item("STOK_KDV_TUTARI"),
                                        DSLAR.Tables(0).Rows(i).Item("INDIRIM_YUZDE"),
                                        FIYAT,
                                        DSLAR.Tables(0).Rows(i).Item("STOK_INDIRIM_TUTARI"),
                                        DSLAR.Tables(0).Rows(i).Item("STOK_TOPLAM_TUTAR"))
                    Next

                    ' ShowDialog blocks until the user closes the form.
                    SATIS_RAPOR_DETAY.ShowDialog()
                End With
            End If
        Catch ex As Exception
            ' Any failure, such as a missing column or a value that won't convert, is shown here
            ' with the exception text.
            MsgBox("Satış Bilgileri Yüklenirken Bir hata oluştu" & vbCrLf & ex.Message, MsgBoxStyle.Critical, MESAJ_BASLIGI)
        End Try
    End Sub
End Class
End Namespace
