' Builds themed controls for a grid-settings panel and holds per-instance settings state.
' CHECKBOX_EKLE returns a hidden, button-style check box sized 196 by 18 at the given position,
' with colours from Tema and a font from Ayar. DATAGRIDVIEW_EKLE returns a grid placed the same
' way, with a font built from ElleFen lookups. Neither method adds its control to a container, so
' the caller must parent it and, for the check box, set Visible.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Public Class Class_Ozellik

    Dim STOK___GRID_SAAT_GOSTER_ As Boolean = True
    ''' <summary>
    ''' Reads the backing field, which starts as True for every new instance.
    ''' </summary>
    Public Property STOK___GRID_SAAT_GOSTER As Boolean
        Get
            Return STOK___GRID_SAAT_GOSTER_
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property
    ''' <summary>
    ''' Public list created empty with each instance; callers fill and read it directly.
    ''' </summary>
    Public STOK___GRID_STOK_GRUP As New ArrayList
    Dim STOK___GRID_STOK_GRUP_SATIR As String = ""
    Dim STOK___GRID_STOK_GRUP_OZELLIK_SATIR As String = ""
    Dim STOK___GRID_STOK_GRUP_2_SATIR As String = ""
    Dim STOK___GRID_STOK_GRUP_3_SATIR As String = ""
    Dim STOK___GRID_STOK_GRUP_OZELLIK_SEC As Boolean = True
    Dim STOK___GRID_STOK_GRUP_OZELLIK_SATIR_OKU As String = ""


    Function DATASET_OKU()
    End Function

    Dim Dset_STOK___GRID_STOK_GRUP_OZELLIK_SATIR As New DataSet
    Function VERI_BOL_EKLE(ByVal SATIR As String, ByVal SIRA As Integer)

    End Function

    Function GRID_OZELLIK_AYAR_OKU() As Boolean
        Dim KL_Ayar As DataSet = New DataSet()

        Dim STR As DataSet = ElleFen.Baglanti.SorguDataSet("")

    End Function

    Function CHECKBOX_EKLE(ByVal NAME As String, ByVal TEXT As String, ByVal LEFT As Integer, ByVal TOP As Integer) As CheckBox
        Dim CHK As New CheckBox
        With CHK
            ' Starts hidden and nothing here shows it, so the caller must set Visible to True
            ' after placing it.
            .Visible = False
            .Name = NAME
            .Text = TEXT
            .BackColor = Tema.Listele_Tema_Oku("CheckBox2")
            .ForeColor = Tema.Yazi_Oku("Yazi8")
            .UseVisualStyleBackColor = False
            .Font = Ayar.NORMAL_FONT_AL
            ' Button appearance draws the box as a toggle button, so the checked state shows as a
            ' pressed button rather than a tick.
            .Appearance = Appearance.Button

            .Width = 196
            .TabStop = False
            .Height = 18
            .Name = NAME
            .Left = LEFT
            .Top = TOP
            .BringToFront()

        End With

        Return CHK
    End Function

    Function DATAGRIDVIEW_EKLE(ByVal NAME As String, ByVal TEXT As String, ByVal LEFT As Integer, ByVal TOP As Integer) As DataGridView
        Dim LBL As New DataGridView
        With LBL
            .Name = NAME
            .Text = TEXT
            .Font = New Font(ElleFen.NodeService.SplitMenu(74561), ElleFen.IconSet.GetSingle(90872), CType(ElleFen.IconSet.SplitMenu(90876), FontStyle))
            .Left = LEFT
            .Top = TOP

        End With

        Return LBL
    End Function


End Class
End Namespace
