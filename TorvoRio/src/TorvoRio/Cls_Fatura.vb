' Configures the shared form returned by FATURA_ISLEM_EKLE.Instance for one operation type. The
' public method sets the visibility of the form's first two tab pages and then runs setup for the
' chosen type. For KASA and BANKA, that setup also fetches a DataSet and gives one named column of
' it to a control taken from the form. Only after this does the method record the chosen type on
' the form and pass the form on, so the recorded selection always matches the setup just applied.
' The constructor creates the nextVersion helper and then passes keywordsDisposed to a shared
' call.
Imports FirebirdSql.Data.FirebirdClient
Imports VB = Microsoft.VisualBasic
Namespace TorvoRio
Partial Public Class Cls_Fatura
    Private nextVersion As Class1
    ''' <summary>
    ''' These Decimal fields stay zero until assigned. Friend makes them reachable from any code in
    ''' the same assembly.
    ''' </summary>
    Friend bq As Decimal
    Friend firstCaption As Decimal
    Friend queryList As Decimal
    Friend messageID As Decimal
    Friend firstSession As Decimal
    Friend childSyncObject As Decimal
    Friend rootCancel As Decimal
    Friend previousPath As Decimal
    Friend dataEnabled As Decimal
    Friend versionLength As Decimal
    Private keywordsDisposed As Decimal

    ''' <summary>
    ''' keywordsDisposed is never assigned before this point, so the call receives zero unless it
    ''' writes the field back through a ByRef parameter.
    ''' </summary>
    Public Sub New()
        nextVersion = New Class1()
        ElleFen.CommandSettingsPartitionSettings.SplitMenu(keywordsDisposed)
    End Sub

    ''' <summary>
    ''' ISLEM selects one of four setup branches. A value that matches none of them skips all
    ''' per-type setup, but the selection is still stored and the form is still passed on after the
    ''' Select.
    ''' </summary>
    Public Sub FATURA_ISLEM_EKLE_FORM_AC(ByVal ISLEM As FATURA_ISLEM_EKLE_ISLEM_TIPI)
        ' Instance is read once, so every step below works on the same form object.
        Dim FRM_FATURA_ISLEM_EKLE As FATURA_ISLEM_EKLE = TorvoRio.FATURA_ISLEM_EKLE.Instance
        Select Case ISLEM
            Case Is = FATURA_ISLEM_EKLE_ISLEM_TIPI.KASA
                ' IIf turns the call's result into True or False. The same expression is evaluated
                ' again for the second tab page, so both pages get the same visibility.
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(0).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(1).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                ElleFen.TasimaDetayi.SplitMenu(ElleFen.TransportStack.SplitMenu(FRM_FATURA_ISLEM_EKLE), ElleFen.BuilderPane.SplitMenu(2226017))
                ElleFen.DiskQueue.SplitMenu(FRM_FATURA_ISLEM_EKLE, ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu))
                ElleFen.Manager.SplitMenu(FRM_FATURA_ISLEM_EKLE, VB.ChrW(164))
                Dim SORGU As DataSet = ElleFen.TasimaDetayi.SplitMenu()
                ' Only the DataSet from this second call is kept. Its "KASA_ADI" column is then
                ' given to the control taken from the form.
                SORGU = ElleFen.TasimaDetayi.SplitMenu(ElleFen.BuilderPane.SplitMenu(2226026))
                ElleFen.Paint.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.LibraryIdentity.SplitMenu(SORGU, "KASA_ADI"))
                ElleFen.SystemSerializer.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.MusteriEkle.SplitMenu(27345))
                ElleFen.SupportedOs.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.MusteriEkle.SplitMenu(18086))
                ElleFen.FileSaveDialog.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.MusteriEkle.SplitMenu(ElleFen.Firmalarjoker.cau))
            Case Is = FATURA_ISLEM_EKLE_ISLEM_TIPI.BANKA
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(0).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(1).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                ElleFen.TasimaDetayi.SplitMenu(ElleFen.TransportStack.SplitMenu(FRM_FATURA_ISLEM_EKLE), ElleFen.BuilderPane.SplitMenu(2226128))
                ElleFen.DiskQueue.SplitMenu(FRM_FATURA_ISLEM_EKLE, ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu))
                ElleFen.Manager.SplitMenu(FRM_FATURA_ISLEM_EKLE, VB.ChrW(164))
                Dim SORGU As DataSet = ElleFen.TasimaDetayi.SplitMenu()
                ' Only this DataSet is used. Its "BNK_HESAP_ADI" column is bound just like
                ' KASA_ADI in the branch above, with different numeric arguments.
                SORGU = ElleFen.TasimaDetayi.SplitMenu(ElleFen.BuilderPane.SplitMenu(2226139))
                ElleFen.Paint.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.LibraryIdentity.SplitMenu(SORGU, "BNK_HESAP_ADI"))
                ElleFen.SystemSerializer.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.MusteriEkle.SplitMenu(4380))
                ElleFen.SupportedOs.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.MusteriEkle.SplitMenu(4305))
                ElleFen.FileSaveDialog.SplitMenu(ElleFen.SearchPattern.keywordsDisposed(FRM_FATURA_ISLEM_EKLE), ElleFen.MusteriEkle.SplitMenu(ElleFen.ConfigOptions.byl))
            ' CEK and SENET share the tab and form setup, but they use Measurements in place of
            ' TransportStack and load no DataSet or column binding.
            Case Is = FATURA_ISLEM_EKLE_ISLEM_TIPI.CEK
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(0).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(1).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                ElleFen.TasimaDetayi.SplitMenu(ElleFen.Measurements.SplitMenu(FRM_FATURA_ISLEM_EKLE), ElleFen.BuilderPane.SplitMenu(2226260))
                ElleFen.DiskQueue.SplitMenu(FRM_FATURA_ISLEM_EKLE, ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu))
                ElleFen.Manager.SplitMenu(FRM_FATURA_ISLEM_EKLE, VB.ChrW(164))
            Case Is = FATURA_ISLEM_EKLE_ISLEM_TIPI.SENET
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(0).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                FRM_FATURA_ISLEM_EKLE.TAB_ISLEM.TabPages(1).Visible = IIf(ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu), True, False)
                ElleFen.TasimaDetayi.SplitMenu(ElleFen.Measurements.SplitMenu(FRM_FATURA_ISLEM_EKLE), ElleFen.BuilderPane.SplitMenu(2226296))
                ElleFen.DiskQueue.SplitMenu(FRM_FATURA_ISLEM_EKLE, ElleFen.MusteriEkle.SplitMenu(ElleFen.MusteriEkleKullanici.SplitMenu))
                ElleFen.Manager.SplitMenu(FRM_FATURA_ISLEM_EKLE, VB.ChrW(164))
        End Select
        ' This is set after the branch has configured the form, so the stored type matches the
        ' setup just applied.
        FRM_FATURA_ISLEM_EKLE.FATURA_ISLEM_EKLE_SECIM = ISLEM
        ' This runs last, once the per-type setup and the stored selection are both in place.
        ElleFen.ActivityTable.SplitMenu(FRM_FATURA_ISLEM_EKLE)
    End Sub
End Class
End Namespace
