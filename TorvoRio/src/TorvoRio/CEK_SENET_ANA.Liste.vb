' Fills the cheque and promissory-note grid from a query result and shows the record count and
' amount summaries in labels. The search button reads the current account value, runs the query
' with the form's filter values and passes the resulting DataSet to the loader. The loader keeps
' that DataSet in a form field, rebuilds the grid from its first table and recalculates the
' summary labels.
Namespace TorvoRio
Partial Public Class CEK_SENET_ANA
    Inherits System.Windows.Forms.Form

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip

#Region "Cek Senet Sorgu Listesine Kayıt Yükleme"
    ''' <summary>
    ''' Holds the DataSet from the most recent load. Each call to the loader replaces it.
    ''' </summary>
    Dim DS_CEK_SORGU As DataSet

    ''' <summary>
    ''' Each grid column is filled from the table column with the same name, so every grid column
    ''' name must exist in Tables(0); otherwise Item throws.
    ''' </summary>
    Sub CEK_SENET_SORGU_LISTESI_YUKLE(ByVal DS As DataSet)

        'Datasetdeki degerler her güncellemede DataGridView'deki mevcut kayıtlara biniyor. Grid'deki kayıtların üzerine biniyor, bundan dolayı GridView'in kayıtlarını temizledik.
        DS_CEK_SORGU = DS 'datasetimizi form değişkenimize gönderdik
        DGV_CEKSENET.Rows.Clear()

        ' With no rows, the grid stays empty and every label is reset to zero.
        If DS.Tables(0).Rows.Count = 0 Then

            LBL_TOPLAMKAYIT.Text = "Listelenen Kayıt Sayısı: 0"
            LBL_VERILENCEK.Text = "Toplam Tutar: 0,00"
            LBL_VERILENSENET.Text = "Verilen Senet Tutar Ozeti: 0,00"
            LBL_ALINANSENET.Text = "Alınan Senet Tutar Ozeti: 0,00"
            LBL_ALINANCEK.Text = "Çek Tutar Ozeti: 0,00"

        Else

            Dim ARANAN As String = ""
            Dim LISTE As New ArrayList
            Dim DS_TOPLAM As DataSet

            For I As Integer = 0 To DS_CEK_SORGU.Tables(0).Rows.Count - 1

                With DGV_CEKSENET

                    Dim SATIR As Integer = .Rows.Add()

                    For J As Integer = 0 To DGV_CEKSENET.Columns.Count - 1

                        Dim DEGER As String = ""

                        ' DBNull.ToString gives "", which VB treats as equal to Nothing, so null
                        ' cells become "". Without this check, CStr on DBNull would throw.
                        If DS_CEK_SORGU.Tables(0).Rows(I).Item(DGV_CEKSENET.Columns(J).Name).ToString = Nothing Then
                            DEGER = ""
                        Else
                            DEGER = CStr(DS_CEK_SORGU.Tables(0).Rows(I).Item(DGV_CEKSENET.Columns(J).Name))
                        End If

                        .Rows(SATIR).Cells(J).Value = DEGER

                        If DGV_CEKSENET.Columns(J).Name = "C_TUTAR" Then
                            ' The amount is replaced by its money-formatted text. The column
                            ' alignment is set again for each row.
                            .Rows(SATIR).Cells(J).Value = CStr(MyLang.FORMATLA(DEGER, Class1.FORMATLAMATIPI.PARA))
                            .Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End If

                        If DGV_CEKSENET.Columns(J).Name = "C_GUN" Then
                            .Rows(SATIR).Cells(J).Value = DEGER
                            .Columns(J).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        End If

                    Next

                End With

            Next

            DS_TOPLAM = New DataSet

            If DS_CEK_SORGU.Tables(0).Rows.Count > 0 Then

                ' Each label sums ISLEM_PARA over the rows that match its filter. The cheque label
                ' matches any ISLEM_ADI that contains "Çek".
                LBL_VERILENCEK.Text = "Toplam Tutar: " & DATASET_TOPLAMI(DS_CEK_SORGU, "ISLEM_PARA", "ISLEM_DURUMU >= 0")
                LBL_VERILENSENET.Text = "Verilen Senet Tutar Ozeti: " & DATASET_TOPLAMI(DS_CEK_SORGU, "ISLEM_PARA", "ISLEM_ADI = 'Verilen Senet'")
                LBL_ALINANSENET.Text = "Alınan Senet Tutar Ozeti: " & DATASET_TOPLAMI(DS_CEK_SORGU, "ISLEM_PARA", "ISLEM_ADI = 'Alınan Senet'")
                LBL_ALINANCEK.Text = "Çek Tutar Ozeti: " & DATASET_TOPLAMI(DS_CEK_SORGU, "ISLEM_PARA", "ISLEM_ADI LIKE '%Çek%'")
                LBL_TOPLAMKAYIT.Text = "Listelenen Kayıt Sayısı: " & CStr(DS_CEK_SORGU.Tables(0).Rows.Count)

            End If

            ' Leaves no row selected after the grid is refilled.
            DGV_CEKSENET.ClearSelection()

        End If

    End Sub
#End Region

#Region "Sorgulatma"
    Sub CEK_SENET_ARA() Handles BTN_SORGULA.Click

        Try
            ' The account value is read before Clear_Form_AWA runs, and then passed to the query.
            Dim I_CARI As String = İşlem(CARI).CariClear()
            Clear_Form_AWA(Me, False)
            Dim DS_CEK_SENET_LIST As DataSet = New DataSet
            DS_CEK_SENET_LIST = C_C_LISTELE.CEK_SENET_ARAGRID(CEKDONEM,
                                                              CEKDURUM,
                                                              CEKISLEMDURUMU,
                                                              ALINANCEKLISTESI,
                                                              I_CARI,
                                                              TARIH_KOSULU,
                                                              TARIHLER,
                                                              DATECHECKBOX,
                                                              VADETARIH)

            'FORMLARDAKI DEGERLER TEMIZLENIYOR.
            CEK_SENET_SORGU_LISTESI_YUKLE(DS_CEK_SENET_LIST)
            Clear_Form_AWA(Me, True)

        Catch ex As Exception

            ' Any failure in the query or in loading shows the full exception text. In that case,
            ' the second Clear_Form_AWA call is skipped.
            MsgBox(ex.ToString)

        End Try

    End Sub
#End Region
End Class
End Namespace
