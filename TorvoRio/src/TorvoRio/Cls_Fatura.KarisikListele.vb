' Fills the KAR grid on one of two invoice forms with the movement lines of one invoice. It then
' adds up the amounts of rows flagged as mixed and shows the invoice total minus that sum as the
' remaining amount. The passed form is used only to pick the target by its name; the controls
' written belong to FATURA_HAREKET or FATURA_YAPILANISLEMLER. When a positive code is given, the
' grid entry whose first cell equals it is selected at the end.
Namespace TorvoRio
Partial Public Class Cls_Fatura

    ''' <summary>
    ''' Toplam arrives as text and is turned into a Decimal with CDec, which throws if the text is
    ''' not numeric. A Secili_Kod of zero or less means nothing gets selected.
    ''' </summary>
    Friend Sub KarisikListele(ByVal Fatura_Id As Long, ByVal Toplam As String, ByVal Frm As Form, Optional ByVal Secili_Kod As Long = 0)
        Dim Ds As New DataSet
        Dim Kar_Ds As New DataSet
        Ds = ElleFen.SorguDataSet("<sorgu-hareket>" & CStr(Fatura_Id))

        ' The first query's result is shared by both branches. Only the branch whose form name
        ' matches does any work.
        If Frm.Name = "<form-hareket>" Then
            Dim Kar_Tutar As Decimal
            Dim Net_Tutar As Decimal
            With FATURA_HAREKET
                .KAR.Rows.Clear()
                ' The grid is cleared before this check. With no movement lines it stays empty and
                ' the remaining-amount boxes keep their old text.
                If Ds.Tables(0).Rows.Count = 0 Then Exit Sub
                For E_Say As Integer = 0 To Ds.Tables(0).Rows.Count - 1
                    .KAR.Rows.Add(Ds.Tables(0).Rows(E_Say).Item("MLZM_KODU"), _
                       Ds.Tables(0).Rows(E_Say).Item("HRK_STOK_ADI"), _
                       Ds.Tables(0).Rows(E_Say).Item("HRK_MIKTAR"), _
                       Ds.Tables(0).Rows(E_Say).Item("HRK_BIRIM"), _
                       nextVersion.FORMATLA(CStr(Ds.Tables(0).Rows(E_Say).Item("HRK_STOK_KODU")), Class1.FORMATLAMATIPI.TutarFormat))
                Next
                Ds = New DataSet
                ' This replaces Ds. It is safe here because the other branch needs a different
                ' form name and cannot run after this one.
                Ds = ElleFen.SorguDataSet("<sorgu-karisik-1>" & CStr(Fatura_Id) & "<sorgu-karisik-2>") 'Carinin Karisik olup olmadigina bakıyoruz

                Kar_Tutar = 0
                Net_Tutar = 0
                For Kar As Integer = 0 To Ds.Tables(0).Rows.Count - 1
                    ' Only rows whose HREKT_KARISIK converts to True count toward the sum. For
                    ' example, mixed rows of 250 and 150 give Kar_Tutar = 400.
                    If CBool(Ds.Tables(0).Rows(Kar).Item("HREKT_KARISIK")) = True Then
                        Kar_Tutar = Kar_Tutar + CDec(Ds.Tables(0).Rows(Kar).Item("<kolon-tutar>"))
                    End If
                Next
                ' The remaining amount is Toplam minus the mixed sum. For example, "1000" minus
                ' 400 shows 600, formatted with ToplamFormat.
                .LblKalanTutar.Text = CStr(nextVersion.FORMATLA(CStr(CDec(Toplam) - Kar_Tutar), Class1.FORMATLAMATIPI.ToplamFormat))
                .TxtKalanTutar.Text = CStr(nextVersion.FORMATLA(CStr(CDec(Toplam) - Kar_Tutar), Class1.FORMATLAMATIPI.ToplamFormat))
                .KAR.ClearSelection()
                If Secili_Kod > 0 Then
                    For Tus_Tut As Integer = 0 To .KAR.Rows.Count - 1
                        ' The grid cell is compared to the Long code with late binding, and every
                        ' matching row is selected.
                        If .KAR.Item(0, Tus_Tut).Value = Secili_Kod Then
                            .KAR.Rows(Tus_Tut).Selected = True
                        End If
                    Next
                End If
            End With
        End If

        If Frm.Name = "<form-islemler>" Then
            Dim Kar_Tutar As Decimal
            Dim Net_Tutar As Decimal
            With FATURA_YAPILANISLEMLER
                .KAR.Rows.Clear()
                If Ds.Tables(0).Rows.Count = 0 Then Exit Sub
                For E_Say As Integer = 0 To Ds.Tables(0).Rows.Count - 1
                    .KAR.Rows.Add(Ds.Tables(0).Rows(E_Say).Item("MLZM_KODU"), _
                       Ds.Tables(0).Rows(E_Say).Item("HRK_STOK_ADI"), _
                       Ds.Tables(0).Rows(E_Say).Item("HRK_MIKTAR"), _
                       Ds.Tables(0).Rows(E_Say).Item("HRK_BIRIM"), _
                       nextVersion.FORMATLA(CStr(Ds.Tables(0).Rows(E_Say).Item("HRK_STOK_KODU")), Class1.FORMATLAMATIPI.TutarFormat))
                Next
                ' Here the mixed-flag query goes into its own Kar_Ds, leaving Ds holding the
                ' movement lines.
                Kar_Ds = ElleFen.SorguDataSet("<sorgu-karisik-1>" & CStr(Fatura_Id) & "<sorgu-karisik-2>") 'Carinin Karisik olup olmadigina bakıyoruz

                Kar_Tutar = 0
                Net_Tutar = 0
                For Kar As Integer = 0 To Kar_Ds.Tables(0).Rows.Count - 1
                    If CBool(Kar_Ds.Tables(0).Rows(Kar).Item("HREKT_KARISIK")) = True Then
                        Kar_Tutar = Kar_Tutar + CDec(Kar_Ds.Tables(0).Rows(Kar).Item("<kolon-tutar>"))
                    End If
                Next
                .TxtKalanTutar.Text = CStr(nextVersion.FORMATLA(CStr(CDec(Toplam) - Kar_Tutar), Class1.FORMATLAMATIPI.ToplamFormat))
                ' This form also shows the unchanged invoice total beside the remaining amount.
                .TxtToplamTutar.Text = CStr(nextVersion.FORMATLA(Toplam, Class1.FORMATLAMATIPI.ToplamFormat))
                .KAR.ClearSelection()
                If Secili_Kod > 0 Then
                    For Tus_Tut As Integer = 0 To .KAR.Rows.Count - 1
                        If .KAR.Item(0, Tus_Tut).Value = Secili_Kod Then
                            ' This form selects only the first cell of the matching row, whereas
                            ' the other form selects the whole row.
                            .KAR.Item(0, Tus_Tut).Selected = True
                        End If
                    Next
                End If
            End With
        End If

    End Sub
End Class
End Namespace
