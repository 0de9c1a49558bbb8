' Builds table-level operations on SQL_Cari.TabloAdi and passes each to one shared Version1
' instance, along with the Contents.Checked state of CARI_HAREKET_EKLE and Dil.Cari.StrId. Column
' names come from temelSQL.TabloYapisi, and Gen_IDNO and IslemFiltre select the rows.
Imports FirebirdSql.Data.FirebirdClient
Namespace TorvoRio
Partial Public Class Cls_CariHareket

    ''' <summary>
    ''' One instance per Cls_CariHareket, reused by all four methods.
    ''' </summary>
    Dim m_Version1 As New Version1
    Friend Sub HareketKaydetGuncelle()
        With CARI_HAREKET_EKLE
            ' IIf turns Checked into a plain True/False flag, the same in every method here.
            m_Version1.TabloKaydet(SQL_Cari.TabloAdi, temelSQL.TabloYapisi(SQL_Cari.HAL_TABLO_AD), SelectSQLCommand(.Contents.BuView.AdoControl), IIf(.Contents.Checked = True, True, False), Dil.Cari.StrId)
        End With
    End Sub
    Friend Sub HareketSil()
        With CARI_HAREKET_EKLE
            m_Version1.TabloSil(SQL_Cari.TabloAdi, "DELETE FROM " & SQL_Cari.TabloAdi & " WHERE " & temelSQL.TabloYapisi(SQL_Cari.HAL_CARI_ID).ColumnName & " = " & Gen_IDNO, IIf(.Contents.Checked = True, True, False), Dil.Cari.StrId)
        End With
    End Sub
    Friend Sub HareketIptal()
        With CARI_HAREKET_EKLE
            ' Doubling single quotes keeps IslemFiltre inside its SQL literal, so O'K becomes
            ' 'O''K'.
            m_Version1.DosyaDuzenle_Insert(SQL_Cari.TabloAdi, "INSERT INTO " & SQL_Cari.TabloAdi & " VALUES ('" & Replace(IslemFiltre, "'", "''") & "','" & Gen_IDNO & "')", IIf(.Contents.Checked = True, True, False), Dil.Cari.StrId)
        End With
    End Sub
    Friend Sub HareketGeriAl()
        With CARI_HAREKET_EKLE
            ' Unlike HareketSil, which matches only the ID column, this also requires the
            ' description column to equal IslemFiltre.
            m_Version1.DosyaDuzenle_Delete(SQL_Cari.TabloAdi, "DELETE FROM " & SQL_Cari.TabloAdi & " WHERE " & temelSQL.TabloYapisi(SQL_Cari.HAL_CARI_ID).ColumnName & " = " & Gen_IDNO & " AND " & temelSQL.TabloYapisi(SQL_Cari.HAL_ISLEM_ACIKLAMA).ColumnName & " = '" & Replace(IslemFiltre, "'", "''") & "'", IIf(.Contents.Checked = True, True, False), Dil.Cari.StrId)
        End With
    End Sub
End Class
End Namespace
