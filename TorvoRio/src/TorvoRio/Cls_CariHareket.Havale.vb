' Opens and deletes two-sided transfer entries, each stored as a pair of CARI_HAREKET rows whose
' ids arrive as e and m. OpenStream and DisableCommand fill the shared CARI_HAREKET_EKLE form from
' both rows and show it modally. They differ in the IslemYonu value, in whether the amount comes
' from ALACAK or BORC of row e, and in the movement type they store. ClearActivator and JoinMenu
' log the deletion, reverse each row's effect on its account card balance, then delete both rows,
' as mirror images of each other. All four read Rows(0) without a check, so both ids must have a
' row.
Imports FirebirdSql.Data.FirebirdClient
Imports ElleFen
Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' Row e supplies the date, document number, description, the account shown in Combo_Cari2 and
    ''' the amount from its ALACAK, while row m supplies only the account shown in Combo_Cari1.
    ''' </summary>
    Friend Sub OpenStream(ByVal e As Long, ByVal m As Long)
        IslemYonu = 1
        Dim o As New DataSet
        o = ElleFen.SorguDataSet("SELECT SIRANO, ADI FROM CARI ORDER BY ADI")
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DataSource = o.Tables(0)
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DisplayMember = "ADI"
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.ValueMember = "SIRANO"
        ' Binding selects the first row, so the text is cleared here; it is overwritten below once
        ' row m is read.
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.Text = String.Empty
        ' Combo_Cari2 lists only accounts with DURUM = 1, while Combo_Cari1 lists every account.
        o = ElleFen.SorguDataSet("SELECT SIRANO, ADI FROM CARI WHERE DURUM = 1 ORDER BY ADI")
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.DataSource = o.Tables(0)
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.DisplayMember = "ADI"
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.ValueMember = "SIRANO"
        Dim x As New DataSet
        ' The ids are Long, so the concatenated SQL holds only digits; for example, e = 42 gives
        ' WHERE SIRANO = 42.
        x = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(e))
        Dim y As New DataSet
        y = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(m))
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ElleFen.StoreFactory.firstCaption = e
        frm.DT_TARIH.Value = CDate(x.Tables(0).Rows(0)("TARIH"))
        frm.Text_EvrakNo.Text = CStr(x.Tables(0).Rows(0)("EVRAK_NO"))
        frm.Text_Aciklama.Text = CStr(x.Tables(0).Rows(0)("ACIKLAMA"))
        frm.Combo_Cari2.Text = CStr(x.Tables(0).Rows(0)("CARI_ADI"))
        frm.Combo_Cari2.SelectedValue = CInt(x.Tables(0).Rows(0)("CARI_SIRANO"))
        frm.Combo_Cari1.Text = CStr(y.Tables(0).Rows(0)("CARI_ADI"))
        frm.Combo_Cari1.SelectedValue = CInt(y.Tables(0).Rows(0)("CARI_SIRANO"))
        frm.Text_Tutar.Text = CStr(nextVersion.Formatla(CStr(x.Tables(0).Rows(0)("ALACAK")), Class1.FORMATLAMATIPI.PARA))
        ' The movement type and description go into shared ElleFen state before ShowDialog, so
        ' they are in place while the modal form runs.
        ElleFen.StoreFactory.SeciliCariHareketTipi = Cls_CariHareket.Cari_Hareket_Tipi.Giden_Havale
        ElleFen.SelectionLoader.firstPropStore = frm.Text_Aciklama.Text
        ' The dialog result is not used; the method returns only after the form closes.
        Dim sonuc As DialogResult = My.Forms.CARI_HAREKET_EKLE.ShowDialog()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Follows the same steps as OpenStream, but IslemYonu is 2, the amount comes from row e's
    ''' BORC, and the stored type is Gelen_Havale.
    ''' </summary>
    Friend Sub DisableCommand(ByVal e As Long, ByVal m As Long)
        IslemYonu = 2
        Dim o As New DataSet
        o = ElleFen.SorguDataSet("SELECT SIRANO, ADI FROM CARI ORDER BY ADI")
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DataSource = o.Tables(0)
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.DisplayMember = "ADI"
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.ValueMember = "SIRANO"
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari1.Text = String.Empty
        o = ElleFen.SorguDataSet("SELECT SIRANO, ADI FROM CARI WHERE DURUM = 1 ORDER BY ADI")
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.DataSource = o.Tables(0)
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.DisplayMember = "ADI"
        My.Forms.CARI_HAREKET_EKLE.Combo_Cari2.ValueMember = "SIRANO"
        Dim x As New DataSet
        x = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(e))
        Dim y As New DataSet
        y = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(m))
        Dim frm As CARI_HAREKET_EKLE = My.Forms.CARI_HAREKET_EKLE
        ElleFen.StoreFactory.firstCaption = e
        frm.DT_TARIH.Value = CDate(x.Tables(0).Rows(0)("TARIH"))
        frm.Text_EvrakNo.Text = CStr(x.Tables(0).Rows(0)("EVRAK_NO"))
        frm.Text_Aciklama.Text = CStr(x.Tables(0).Rows(0)("ACIKLAMA"))
        frm.Combo_Cari2.Text = CStr(x.Tables(0).Rows(0)("CARI_ADI"))
        frm.Combo_Cari2.SelectedValue = CInt(x.Tables(0).Rows(0)("CARI_SIRANO"))
        frm.Combo_Cari1.Text = CStr(y.Tables(0).Rows(0)("CARI_ADI"))
        frm.Combo_Cari1.SelectedValue = CInt(y.Tables(0).Rows(0)("CARI_SIRANO"))
        frm.Text_Tutar.Text = CStr(nextVersion.Formatla(CStr(x.Tables(0).Rows(0)("BORC")), Class1.FORMATLAMATIPI.PARA))
        ElleFen.StoreFactory.SeciliCariHareketTipi = Cls_CariHareket.Cari_Hareket_Tipi.Gelen_Havale
        ElleFen.SelectionLoader.firstPropStore = frm.Text_Aciklama.Text
        Dim sonuc As DialogResult = My.Forms.CARI_HAREKET_EKLE.ShowDialog()
        frm = Nothing
    End Sub

    Friend Sub ClearActivator(ByVal e As Long, ByVal m As Long)
        ' The log entry is written before any balance changes, with its description fetched for
        ' row e.
        IslemAciklama = IslemAciklamaGetir(e, "CARI_HAREKET", "EVRAK_NO")
        IslemKaydet("Giden Havale Silindi", "Cari Hareket", Class_KayitGoster.ISLEM_BILGI_ID.SILME, IslemLogTipi.CariHareket, IslemAciklama, Nothing, String.Empty)
        Dim o As New DataSet
        o = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(e))
        Dim x As New DataSet
        x = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(m))
        ' Reads the amounts before the CARI_HAREKET_SIL calls below, since the rows are gone afterwards.
        ' The e side is reversed by its ALACAK, the m side by its BORC.
        CariSQL.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CInt(o.Tables(0).Rows(0)("CARI_SIRANO")), "SIRANO", nextVersion.C_TEXT(CStr(o.Tables(0).Rows(0)("ALACAK"))), True)
        CariSQL.CARI_KARTI_BORC_BAKIYE_GUNCELLE(CInt(x.Tables(0).Rows(0)("CARI_SIRANO")), "SIRANO", nextVersion.C_TEXT(CStr(x.Tables(0).Rows(0)("BORC"))), True)
        ' The rows are deleted only after both balance calls return, so if either call throws,
        ' both rows stay in place.
        CariSQL.CARI_HAREKET_SIL(CStr(e), "SIRANO")
        CariSQL.CARI_HAREKET_SIL(CStr(m), "SIRANO")
    End Sub

    ''' <summary>
    ''' Mirrors ClearActivator: row e is reversed by its BORC and row m by its ALACAK.
    ''' </summary>
    Friend Sub JoinMenu(ByVal e As Long, ByVal m As Long)
        IslemAciklama = IslemAciklamaGetir(e, "CARI_HAREKET", "EVRAK_NO")
        IslemKaydet("Gelen Havale Silindi", "Cari Hareket", Class_KayitGoster.ISLEM_BILGI_ID.SILME, IslemLogTipi.CariHareket, IslemAciklama, Nothing, String.Empty)
        Dim o As New DataSet
        o = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(e))
        Dim x As New DataSet
        x = ElleFen.SorguDataSet("SELECT * FROM CARI_HAREKET WHERE SIRANO = " & CStr(m))
        CariSQL.CARI_KARTI_BORC_BAKIYE_GUNCELLE(CInt(o.Tables(0).Rows(0)("CARI_SIRANO")), "SIRANO", nextVersion.C_TEXT(CStr(o.Tables(0).Rows(0)("BORC"))), True)
        CariSQL.CARI_KARTI_ALACAK_BAKIYE_GUNCELLE(CInt(x.Tables(0).Rows(0)("CARI_SIRANO")), "SIRANO", nextVersion.C_TEXT(CStr(x.Tables(0).Rows(0)("ALACAK"))), True)
        ' As in ClearActivator, deletion comes last, after the amounts were read and applied.
        CariSQL.CARI_HAREKET_SIL(CStr(e), "SIRANO")
        CariSQL.CARI_HAREKET_SIL(CStr(m), "SIRANO")
    End Sub

End Class
End Namespace
