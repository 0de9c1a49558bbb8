Namespace TorvoRio
''' <summary>
''' Filter dialog for the end-of-day report; each section checkbox's state is kept in the per-user
''' VB settings store between runs.
''' </summary>
Public Class RAPOR_GUNSONU_ARA
    ''' <summary>
    ''' Close raises FormClosing, so cancelling also saves the current checkbox choices.
    ''' </summary>
    Private Sub Button_Vazgec_Click(sender As Object, e As EventArgs) Handles Button_Vazgec.Click
        Me.Close()
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' The query runs before Dispose, so this form and its controls still exist while it runs.
    ''' </summary>
    Private Sub Button_Ara_Click(sender As Object, e As EventArgs) Handles Button_Ara.Click
        ' SplitMenu is called on the class with no arguments, so nothing from this dialog is
        ' passed to it here.
        ElleFen.clsRprGunSonu.SplitMenu()
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Every Close passes through this handler, whether it comes from Button_Vazgec_Click or from
    ''' the window's own close box, so each such exit writes all eleven checkbox states before the
    ''' form goes away.
    ''' </summary>
    Private Sub RAPOR_GUNSONU_ARA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The control's Name is the setting key, so renaming a checkbox leaves its saved value
        ' under the old key. CStr turns the Boolean into "True" or "False".
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_NakitTahsilatlar.Name, CStr(CheckBox_NakitTahsilatlar.Checked))
        ' The section string works out to Me.Name alone, because the empty strings on either side
        ' add nothing; all eleven values therefore share one section named after this form.
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_NakitTediyeler.Name, CStr(CheckBox_NakitTediyeler.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_BankaGirisleri.Name, CStr(CheckBox_BankaGirisleri.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_BankaCikislari.Name, CStr(CheckBox_BankaCikislari.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_GelenHavaleler.Name, CStr(CheckBox_GelenHavaleler.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_GonderilenHavaleler.Name, CStr(CheckBox_GonderilenHavaleler.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_SatisFaturalari.Name, CStr(CheckBox_SatisFaturalari.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_SatistanIadeFaturalari.Name, CStr(CheckBox_SatistanIadeFaturalari.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_SatilanStoklar.Name, CStr(CheckBox_SatilanStoklar.Checked))
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_IadeAlinanStoklar.Name, CStr(CheckBox_IadeAlinanStoklar.Checked))
        ' If a checkbox is added to the dialog, it needs a matching SaveSetting line here and a
        ' GetSetting and CBool pair in Load; otherwise its state is neither kept nor restored.
        SaveSetting(Application.ProductName, "" & Me.Name & "", CheckBox_KasaToplamlari.Name, CStr(CheckBox_KasaToplamlari.Checked))
        ' Dispose comes after every SaveSetting call because those calls read the Checked state of
        ' live controls.
        Me.Dispose(True)
    End Sub

    ''' <summary>
    ''' Load runs once, before the form is first shown, so restored values replace the designer's
    ''' defaults before the user sees any checkbox.
    ''' </summary>
    Private Sub RAPOR_GUNSONU_ARA_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' With KeyPreview on, the form gets keyboard events before the control that has focus.
        Me.KeyPreview = True
        ' With "" as the default, GetSetting returns "" when nothing has been stored yet, as on
        ' the first run.
        Dim NakitTahsilatlar As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_NakitTahsilatlar.Name, "")
        Dim NakitTediyeler As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_NakitTediyeler.Name, "")
        Dim BankaGirisleri As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_BankaGirisleri.Name, "")
        Dim BankaCikislari As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_BankaCikislari.Name, "")
        Dim GelenHavaleler As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_GelenHavaleler.Name, "")
        Dim GonderilenHavaleler As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_GonderilenHavaleler.Name, "")
        Dim SatisFaturalari As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_SatisFaturalari.Name, "")
        Dim SatistanIadeFaturalari As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_SatistanIadeFaturalari.Name, "")
        Dim SatilanStoklar As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_SatilanStoklar.Name, "")
        Dim IadeAlinanStoklar As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_IadeAlinanStoklar.Name, "")
        Dim KasaToplamlari As String = GetSetting(Application.ProductName, "" & Me.Name & "", CheckBox_KasaToplamlari.Name, "")
        ' For example, a stored "False" becomes False through CBool and clears the box, a stored
        ' "True" checks it, and "" skips the assignment so the box keeps its designer default.
        If NakitTahsilatlar <> "" Then CheckBox_NakitTahsilatlar.Checked = CBool(NakitTahsilatlar)
        If NakitTediyeler <> "" Then CheckBox_NakitTediyeler.Checked = CBool(NakitTediyeler)
        If BankaGirisleri <> "" Then CheckBox_BankaGirisleri.Checked = CBool(BankaGirisleri)
        If BankaCikislari <> "" Then CheckBox_BankaCikislari.Checked = CBool(BankaCikislari)
        If GelenHavaleler <> "" Then CheckBox_GelenHavaleler.Checked = CBool(GelenHavaleler)
        If GonderilenHavaleler <> "" Then CheckBox_GonderilenHavaleler.Checked = CBool(GonderilenHavaleler)
        If SatisFaturalari <> "" Then CheckBox_SatisFaturalari.Checked = CBool(SatisFaturalari)
        If SatistanIadeFaturalari <> "" Then CheckBox_SatistanIadeFaturalari.Checked = CBool(SatistanIadeFaturalari)
        If SatilanStoklar <> "" Then CheckBox_SatilanStoklar.Checked = CBool(SatilanStoklar)
        If IadeAlinanStoklar <> "" Then CheckBox_IadeAlinanStoklar.Checked = CBool(IadeAlinanStoklar)
        ' The read block and this assignment block must use the same checkbox names that
        ' FormClosing used as keys, or a value is read from a key that was never written.
        If KasaToplamlari <> "" Then CheckBox_KasaToplamlari.Checked = CBool(KasaToplamlari)
    End Sub

    ''' <summary>
    ''' InitializeComponent creates the checkboxes and sets their designer defaults; the saved
    ''' values are applied later, in Load.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

    End Sub

End Class
End Namespace
