' Stores stock item pictures as files and fills the lists on the stock definitions form. Pictures
' sit under the application folder in RESIMLER\RESIM_KLASORU, and the STOK_RESMI column of STOKLAR
' holds each file name. STOK_RESIM_EKBILGI_OLUSTUR writes the file and returns the name to store,
' while STOK_RESIM_GORUNTULE and STOK_RESIM_DOSYASINI_SIL read that name back to build the full
' path. The list methods query groups, subgroups, types and units and add each name, paired with
' TUM_KAYITLAR, as a row in the matching grid of the form instance My.Forms.STOK_TANIMLAR.
Imports FirebirdSql.Data.FirebirdClient
Imports FastReport
Imports FastReport.Utils
Imports System.IO
Imports System.ServiceModel
Namespace TorvoRio
Partial Public Class Cls_Stok


    ''' <summary>
    ''' Loads a picture file, or returns Nothing after showing a message when the file is larger
    ''' than 200 KB; the button the user picks does not change that result.
    ''' </summary>
    Public Function STOK_RESIM_AC(ByVal DOSYA As String) As Image

        Using fs As FileStream = New FileStream(DOSYA, FileMode.Open, FileAccess.Read)

        Dim KAYNAK_RESIM As Image = Image.FromStream(fs)
        ' The copy does not depend on the stream, so the source image can be disposed and the
        ' stream closed while the copy is returned.
        Dim RESIM As Image = New Bitmap(KAYNAK_RESIM)
        KAYNAK_RESIM.Dispose()

        Dim dosyaboyutu As Decimal
        ' Size in kilobytes: 307200 bytes gives 300, which is rejected; 204800 bytes gives exactly
        ' 200.0, which is not greater and is kept.
        dosyaboyutu = fs.Length / 1024

        If dosyaboyutu > 200.0 Then
            Dim DEGER As MsgBoxResult = MsgBox(msj_resim_buyuk_boyutlu, MsgBoxStyle.ApplicationModal + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Information, Uyari)
            RESIM.Dispose()
            RESIM = Nothing
        End If

        fs.Close()

        Return RESIM

        End Using

    End Function


    ''' <summary>
    ''' Returns the full path of the stock item's picture, or an empty string when there is no row,
    ''' a null name or a blank name.
    ''' </summary>
    Public Function STOK_RESIM_GORUNTULE(ByVal STOK_ID As Long) As String

        Dim DT As DataSet = Bilgi_DataSet()

        Dim SQL As String = "SELECT STOK_RESMI FROM STOKLAR WHERE STOK_ID = " & STOK_ID
        DT = ElleFen.SorguDataSet(SQL)

        Dim OLUSTURULMUS_RESIM As String = ""

        If DT.Tables(0).Rows.Count = 0 Then
            OLUSTURULMUS_RESIM = ""
        Else
            ' A null column turns into an empty string through ToString, so it ends here as well.
            If String.IsNullOrEmpty(DT.Tables(0).Rows(0).Item("STOK_RESMI").ToString) Then
                OLUSTURULMUS_RESIM = ""
            Else
                If Len(Trim(DT.Tables(0).Rows(0).Item("STOK_RESMI").ToString)) = 0 Then
                    OLUSTURULMUS_RESIM = ""
                Else
                    ' Item(0) is STOK_RESMI, the only selected column; a stored "15.jpg" becomes
                    ' StartupPath\RESIMLER\RESIM_KLASORU\15.jpg.
                    OLUSTURULMUS_RESIM = Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU & "\" & DT.Tables(0).Rows(0).Item(0).ToString
                End If
            End If
        End If

        Return OLUSTURULMUS_RESIM

    End Function

    ''' <summary>
    ''' Saves IMG as "&lt;STOK_ID&gt;.jpg" and returns only that file name, not the full path. The
    ''' folder is created if it is missing, and an older file with the same name is replaced.
    ''' </summary>
    Public Function STOK_RESIM_EKBILGI_OLUSTUR(ByVal STOK_ID As Long,
                                               ByVal STOK_ADI As String,
                                               ByVal IMG As Image) As String


        Dim STOK_RESIM_YOLU As String = STOK_ID & ".jpg"

        If Directory.Exists(Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU) = False Then
            Call Directory.CreateDirectory(Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU)
        End If

        If File.Exists(Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU & "\" & STOK_RESIM_YOLU) Then
            Call File.Delete(Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU & "\" & STOK_RESIM_YOLU)
        End If

        ' The JPEG is written from a copy, and the Using block disposes only that copy, not IMG.
        Using BMP As New System.Drawing.Bitmap(IMG)

            BMP.Save(
            Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU & "\" & STOK_RESIM_YOLU,
            Imaging.ImageFormat.Jpeg
            )

        End Using

        Return STOK_RESIM_YOLU

    End Function

    ''' <summary>
    ''' Returns False when the stock row is missing or its picture file does not exist. When the
    ''' file exists, it returns True whether or not File.Delete throws.
    ''' </summary>
    Public Function STOK_RESIM_DOSYASINI_SIL(ByVal STOK_ID As Long) As Boolean

        Dim BASARILI_MI As Boolean

        Dim DT As DataSet = Bilgi_DataSet()

        Dim SQL As String = "SELECT STOK_RESMI FROM STOKLAR WHERE STOK_ID = " & STOK_ID
        DT = ElleFen.SorguDataSet(SQL)

        Dim RESIM_ADI As String = ""
        If DT.Tables(0).Rows.Count > 0 Then
            If String.IsNullOrEmpty(DT.Tables(0).Rows(0).Item("STOK_RESMI").ToString) = False Then
                RESIM_ADI = DT.Tables(0).Rows(0).Item("STOK_RESMI").ToString
            End If
        End If

        If DT.Tables(0).Rows.Count = 0 Then

            BASARILI_MI = False

        Else

            ' If the name is empty, the path points at the folder itself, and File.Exists is false
            ' for a folder, so the result stays False.
            If File.Exists(Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU & "\" & RESIM_ADI) Then

                Try

                    File.Delete(Application.StartupPath & "\RESIMLER\" & RESIM_KLASORU & "\" & RESIM_ADI)

                    BASARILI_MI = True

                Catch ex As Exception

                    BASARILI_MI = True

                End Try

            End If

        End If

        Return BASARILI_MI

    End Function
    Public Sub STOK_TANIMLAR_GRUP_ARA()

        Dim SQL As String = ""

        Dim MODUL_STOK_TANIMLAR As STOK_TANIMLAR = My.Forms.STOK_TANIMLAR

        If MODUL_STOK_TANIMLAR.Text_Grup.Text = "" Then

            SQL = "SELECT * FROM STOK_GRUPLARI ORDER BY GRUP_ADI"

        Else

            ' Doubling apostrophes keeps the typed text inside the SQL literal. The filtered query
            ' has no ORDER BY, so rows keep whatever order the database returns.
            SQL = "SELECT * FROM STOK_GRUPLARI WHERE GRUP_ADI LIKE '%" & MODUL_STOK_TANIMLAR.Text_Grup.Text.Replace("'", "''") & "%'"

        End If

        Dim DT As DataSet

        DT = Bilgi_DataSet()

        DT = ElleFen.SorguDataSet(SQL)

        MODUL_STOK_TANIMLAR.DGV_GRUP.Rows.Clear()

        ' Subgroups are reloaded only when at least one group matched; otherwise the subgroup grid
        ' and both search boxes keep their contents.
        If DT.Tables(0).Rows.Count <> 0 Then

            Dim ALT_DT As DataSet

            Dim SON_SATIR As Integer = DT.Tables(0).Rows.Count - 1

            For SATIR = 0 To SON_SATIR

                Dim EKLENECEK_SATIR() As Object =
                    {
                        DT.Tables(0).Rows(SATIR).Item("GRUP_ADI"),
                        TUM_KAYITLAR
                    }

                MODUL_STOK_TANIMLAR.DGV_GRUP.Rows.Add(EKLENECEK_SATIR)

            Next
            ' The group search box is cleared only after its results have been listed.
            MODUL_STOK_TANIMLAR.Text_Grup.Text = ""

            If MODUL_STOK_TANIMLAR.Text_Alt_Grup.Text = "" Then

                SQL = "SELECT * FROM STOK_ALT_GRUPLARI ORDER BY ALT_GRUP_ADI"

            Else

                SQL = "SELECT * FROM STOK_ALT_GRUPLARI WHERE ALT_GRUP_ADI LIKE '%" & MODUL_STOK_TANIMLAR.Text_Alt_Grup.Text.Replace("'", "''") & "%'"

            End If

            ALT_DT = Bilgi_DataSet()

            ALT_DT = ElleFen.SorguDataSet(SQL)

            MODUL_STOK_TANIMLAR.DGV_ALT_GRUP.Rows.Clear()

            ' With no subgroups, Text_Alt_Grup keeps its text.
            If ALT_DT.Tables(0).Rows.Count = 0 Then Exit Sub

            Dim ALT_SON_SATIR As Integer = ALT_DT.Tables(0).Rows.Count - 1

            For ALT_SATIR As Integer = 0 To ALT_SON_SATIR

                Dim ALT_EKLENECEK_SATIR() As Object =
                    {
                        ALT_DT.Tables(0).Rows(ALT_SATIR).Item("ALT_GRUP_ADI"),
                        TUM_KAYITLAR
                    }

                MODUL_STOK_TANIMLAR.DGV_ALT_GRUP.Rows.Add(ALT_EKLENECEK_SATIR)

            Next

            MODUL_STOK_TANIMLAR.Text_Alt_Grup.Text = ""

            MODUL_STOK_TANIMLAR = Nothing

        End If

    End Sub
    ''' <summary>
    ''' Reloads the type grid with all types sorted by name.
    ''' </summary>
    Public Sub STOK_TANIMLAR_TUR_LISTESI_YUKLE()

        Dim DT As DataSet

        DT = Bilgi_DataSet()

        DT = ElleFen.SorguDataSet("SELECT * FROM STOK_TURLERI ORDER BY TUR_ADI")

        My.Forms.STOK_TANIMLAR.DGV_TUR.Rows.Clear()

        ' Text_Tur is cleared only when there is at least one type.
        If DT.Tables(0).Rows.Count <> 0 Then

            Dim SON_SATIR As Integer = DT.Tables(0).Rows.Count - 1

            For SATIR As Integer = 0 To SON_SATIR

                Dim EKLENECEK_SATIR() As Object =
                    {
                        DT.Tables(0).Rows(SATIR).Item("TUR_ADI"),
                        TUM_KAYITLAR
                    }

                My.Forms.STOK_TANIMLAR.DGV_TUR.Rows.Add(EKLENECEK_SATIR)

            Next

            My.Forms.STOK_TANIMLAR.Text_Tur.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Reloads the unit grid with all units sorted by name; Text_Birim is cleared only when at
    ''' least one unit exists.
    ''' </summary>
    Public Sub STOK_TANIMLAR_BIRIM_LISTESI_YUKLE()

        Dim DT As DataSet

        DT = Bilgi_DataSet()

        DT = ElleFen.SorguDataSet("SELECT * FROM STOK_BIRIMLERI ORDER BY BIRIM_ADI")

        My.Forms.STOK_TANIMLAR.DGV_BIRIM.Rows.Clear()

        If DT.Tables(0).Rows.Count <> 0 Then

            Dim SON_SATIR As Integer = DT.Tables(0).Rows.Count - 1

            For SATIR As Integer = 0 To SON_SATIR

                Dim EKLENECEK_SATIR() As Object =
                    {
                        DT.Tables(0).Rows(SATIR).Item("BIRIM_ADI"),
                        TUM_KAYITLAR
                    }

                My.Forms.STOK_TANIMLAR.DGV_BIRIM.Rows.Add(EKLENECEK_SATIR)

            Next

            My.Forms.STOK_TANIMLAR.Text_Birim.Text = ""

        End If

    End Sub

End Class
End Namespace
