Namespace TorvoRio
''' <summary>
''' The layout of the account pickers and definition windows: their place and size and the widths and
''' order of their grid columns, kept in the layout file of MODULEKASA, and their look.
''' </summary>
Friend NotInheritable Class MODUL_GENEL

    Friend Shared ReadOnly GRID_AYAR As New GRID_AYARLARI
    Friend Shared ReadOnly FORM_AYAR As New FORM_AYARLARI

    Friend Shared Sub FORM_TEMASI(ByVal FORM As Form, ByVal UYGULA As Boolean)
        FORM_TEMA_UYGULA(FORM, UYGULA)
    End Sub

    Friend NotInheritable Class GRID_AYARLARI
        Friend Sub KAYDET(ByVal FORM As Form, ByVal DGV As DataGridView)
            GRID_AYAR_KAYDET(AYAR_DOSYASI, FORM, DGV)
        End Sub

        Friend Sub YUKLE(ByVal FORM As Form, ByVal DGV As DataGridView)
            GRID_AYAR_YUKLE(AYAR_DOSYASI, FORM, DGV)
        End Sub

        Friend Sub FORM_KAYDET(ByVal FORM As Form)
            FORM_AYAR_KAYDET(AYAR_DOSYASI, FORM)
        End Sub

        Friend Sub FORM_KAYDET(ByVal FORM As Form, ByVal DGV As DataGridView)
            KAYDET(FORM, DGV)
        End Sub

        Friend Sub FORM_YUKLE(ByVal FORM As Form)
            FORM_AYAR_YUKLE(AYAR_DOSYASI, FORM)
        End Sub

        Friend Sub FORM_YUKLE(ByVal FORM As Form, ByVal DGV As DataGridView)
            YUKLE(FORM, DGV)
        End Sub

        Friend Sub KONUM_KAYDET(ByVal FORM As Form)
            FORM_KAYDET(FORM)
        End Sub

        Friend Sub KONUM_YUKLE(ByVal FORM As Form)
            FORM_YUKLE(FORM)
        End Sub

        Friend Sub BICIMLE(ByVal DGV As DataGridView)
            FORM_TEMA_UYGULA(DGV, True)
        End Sub

        Friend Sub GRID_BICIMLE(ByVal DGV As DataGridView)
            BICIMLE(DGV)
        End Sub
    End Class

    Friend NotInheritable Class FORM_AYARLARI
        ''' <summary>
        ''' Lets the form see keys first and ties Enter and Escape to its two buttons.
        ''' </summary>
        Friend Sub HAZIRLA(ByVal FORM As Form, ByVal TUSLAR As Boolean, ByVal KABUL As IButtonControl, ByVal IPTAL As IButtonControl)
            FORM.KeyPreview = TUSLAR
            FORM.AcceptButton = KABUL
            FORM.CancelButton = IPTAL
        End Sub
    End Class
End Class
End Namespace
