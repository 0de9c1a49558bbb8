' Opens the bank-movement list page in three variants. Each method gets a BANKA_HAREKET_EKLE form
' from FormFactory under a numeric id and adds a listing page to its kayitgoster_Liste. It then
' loads clsBA.KasaDB through Listele on the BANKA_HAREKET_LISTESI query and passes column
' definitions for clsFrm.grid_Banka to clsKS.Doldur. Results go into the class-level clsBA object
' rather than being returned, so later code sees whatever KasaDB and frmYetkiler the most recent
' call left there. AddPage and ResolveMenu differ only in form id, page caption and page query;
' SplitMemory sends the bank columns twice and builds no Yetkiler object.
Imports FastReport
Imports FirebirdSql.Data.FirebirdClient
Imports System.Data.SqlClient
Namespace TorvoRio
Partial Public Class Cls_BankaHareket

#Region "Public SUB "
    ''' <summary>
    ''' Builds the standard list page. The page query comes from TabloYonetimi.Banka_Liste_Sorgu,
    ''' while KasaDB and the sqlH registration use the BANKA_HAREKET_LISTESI query, so changing one
    ''' does not change the other.
    ''' </summary>
    Friend Sub AddPage()
        ' AddPage and SplitMemory pass 90107 here; ResolveMenu passes 90113.
        Dim clsFrm = FormFactory.CreateForm(Of BANKA_HAREKET_EKLE)(90107)

        ' The last argument reads the list control's current FilterStatement, so the new page
        ' starts with whatever filter that control already holds.
        clsFrm.kayitgoster_Liste.Action_Add_New_Page(Dil.Banka_Hareketi, "Banka_Hareket", Resources.banka,  ISLEM_BILGI_ID.LISTELEME, TabloYonetimi.Banka_Liste_Sorgu, clsFrm.kayitgoster_Liste.FilterStatement)

        ' KasaDB is overwritten, not merged, so any earlier result held by clsBA is replaced each
        ' time this runs.
        clsBA.KasaDB = Listele(sorgu3("BANKA_HAREKET_LISTESI"))

        ' Registers the same query text with sqlH under the Listele operation code. The width is
        ' the main form's client width minus 5 pixels; for example, 1280 gives 1275.
        clsBA.sqlH.HareketEkleSQL(Dil.Banka_Hareketi, sorgu3("BANKA_HAREKET_LISTESI"), islem_kodu.Listele, Nothing, ana_form.ClientSize.Width - 5)

        ' Each Doldur call passes the Tag of the TXT_SKRTAR control, a column name, the grid, a
        ' localized caption and then positional options. Among the bank columns only three options
        ' vary: 30 goes to BANKA_HESAP_KODU and HESAP_NO; the Boolean after the two empty strings
        ' is True for BANKA, SUBE and HESAP_NO; and the trailing number is 2 only for BANKA.
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA_HESAP_KODU", clsFrm.grid_Banka, Dil.Banka_Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA", clsFrm.grid_Banka, Dil.Banka_Adi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 2, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SUBE", clsFrm.grid_Banka, Dil.Banka_Subesi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "HESAP_NO", clsFrm.grid_Banka, Dil.Banka_Hesap_No, 30, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)

        ' The Cari columns use Class_SQL_Cari with the same Banka_Hareketi hide group as the bank
        ' columns. All three pass False for that Boolean and 0 for the trailing number, and only
        ' CARI_KODU gets 30.
        clsKS.Doldur(Class_SQL_Cari, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "CARI_ADI", clsFrm.grid_Banka, Dil.Cari_Adi, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Cari, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "CARI_KODU", clsFrm.grid_Banka, Dil.Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Cari, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SORUMLU", clsFrm.grid_Banka, Dil.Sorumlu, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)

        ' The Sorumluluk_Merkezi columns switch the hide group to KolonGizle.Band2. SORUMLU is
        ' sent both here and in the Cari block above, with a different table class and hide group
        ' each time.
        clsKS.Doldur(Class_SQL_Sorumluluk_Merkezi, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SM_ADI", clsFrm.grid_Banka, Dil.Sorumluluk_Merkezi, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        clsKS.Doldur(Class_SQL_Sorumluluk_Merkezi, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SM_KODU", clsFrm.grid_Banka, Dil.Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        clsKS.Doldur(Class_SQL_Sorumluluk_Merkezi, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SORUMLU", clsFrm.grid_Banka, Dil.Sorumlu, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        ' A new Yetkiler object is built over tab_form with 100439 and stored in
        ' clsBA.frmYetkiler, replacing any earlier one; ResolveMenu passes the same number.
        clsBA.frmYetkiler = New Yetkiler(clsFrm.tab_form, 100439)
        ' Setting the local to Nothing neither closes nor disposes the form; it only drops this
        ' method's reference.
        clsFrm = Nothing
    End Sub
    ''' <summary>
    ''' Runs the same sequence as AddPage but with form id 90113, the Menu_Muhasebe caption and the
    ''' BANKA_HAREKET_LISTESI_MENU query for the page. KasaDB and sqlH still use
    ''' BANKA_HAREKET_LISTESI, so the page query and the loaded data come from different named
    ''' queries.
    ''' </summary>
    Friend Sub ResolveMenu()
        Dim clsFrm = FormFactory.CreateForm (Of BANKA_HAREKET_EKLE)(90113)

        clsFrm.kayitgoster_Liste.Action_Add_New_Page(Dil.Menu_Muhasebe, "Banka_Hareket", Resources.banka, ISLEM_BILGI_ID.LISTELEME, sorgu3("BANKA_HAREKET_LISTESI_MENU"), clsFrm.kayitgoster_Liste.FilterStatement)

        clsBA.KasaDB = Listele(sorgu3("BANKA_HAREKET_LISTESI"))

        clsBA.sqlH.HareketEkleSQL(Dil.Banka_Hareketi, sorgu3("BANKA_HAREKET_LISTESI"), islem_kodu.Listele, Nothing, ana_form.ClientSize.Width - 5)

        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA_HESAP_KODU", clsFrm.grid_Banka, Dil.Banka_Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA", clsFrm.grid_Banka, Dil.Banka_Adi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 2, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SUBE", clsFrm.grid_Banka, Dil.Banka_Subesi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "HESAP_NO", clsFrm.grid_Banka, Dil.Banka_Hesap_No, 30, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)

        clsKS.Doldur(Class_SQL_Cari, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "CARI_ADI", clsFrm.grid_Banka, Dil.Cari_Adi, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Cari, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "CARI_KODU", clsFrm.grid_Banka, Dil.Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Cari, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SORUMLU", clsFrm.grid_Banka, Dil.Sorumlu, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)

        clsKS.Doldur(Class_SQL_Sorumluluk_Merkezi, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SM_ADI", clsFrm.grid_Banka, Dil.Sorumluluk_Merkezi, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        clsKS.Doldur(Class_SQL_Sorumluluk_Merkezi, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SM_KODU", clsFrm.grid_Banka, Dil.Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        clsKS.Doldur(Class_SQL_Sorumluluk_Merkezi, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SORUMLU", clsFrm.grid_Banka, Dil.Sorumlu, 0, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        clsBA.frmYetkiler = New Yetkiler(clsFrm.tab_form, 100439)
        clsFrm = Nothing
    End Sub
    ''' <summary>
    ''' Builds the same page as AddPage but registers only the four bank columns: first under the
    ''' Banka_Hareketi hide group, then again under Band2. It makes no sqlH registration and builds
    ''' no Yetkiler object, so clsBA.frmYetkiler keeps whatever an earlier call stored.
    ''' </summary>
    Friend Sub SplitMemory()
        Dim clsFrm = FormFactory.CreateForm(Of BANKA_HAREKET_EKLE)(90107)

        clsFrm.kayitgoster_Liste.Action_Add_New_Page(Dil.Banka_Hareketi, "Banka_Hareket", Resources.banka, ISLEM_BILGI_ID.LISTELEME, TabloYonetimi.Banka_Liste_Sorgu, clsFrm.kayitgoster_Liste.FilterStatement)

        clsBA.KasaDB = Listele(sorgu3("BANKA_HAREKET_LISTESI"))

        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA_HESAP_KODU", clsFrm.grid_Banka, Dil.Banka_Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA", clsFrm.grid_Banka, Dil.Banka_Adi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 2, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SUBE", clsFrm.grid_Banka, Dil.Banka_Subesi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "HESAP_NO", clsFrm.grid_Banka, Dil.Banka_Hesap_No, 30, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Banka_Hareketi)

        ' KasaDB is loaded again from the same query before the second pass, replacing the result
        ' loaded at the start of the method.
        clsBA.KasaDB = Listele(sorgu3("BANKA_HAREKET_LISTESI"))

        ' The second pass repeats the first four calls argument for argument except for the hide
        ' group, which is now Band2.
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA_HESAP_KODU", clsFrm.grid_Banka, Dil.Banka_Kodu, 30, False, "", "", False, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "BANKA", clsFrm.grid_Banka, Dil.Banka_Adi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 2, clsBA.sqlH.KolonGizle.Band2)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "SUBE", clsFrm.grid_Banka, Dil.Banka_Subesi, 0, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        clsKS.Doldur(Class_SQL_Banka, clsFrm.kayitgoster_Liste.Get_Control_Ali(Sabitler.TXT_SKRTAR).Tag, "HESAP_NO", clsFrm.grid_Banka, Dil.Banka_Hesap_No, 30, False, "", "", True, ComboBoxStyle.DropDownList, 0, clsBA.sqlH.KolonGizle.Band2)
        ' As in AddPage, only the local reference is cleared; the form itself is left as it is.
        clsFrm = Nothing
    End Sub

#End Region

End Class
End Namespace
