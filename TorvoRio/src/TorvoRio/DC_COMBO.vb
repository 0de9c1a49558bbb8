' A ComboBox subclass that sets up selection, style and theme colours in its constructor and
' switches colours as KONTROLFOCUSED changes. Field initialisers run before the constructor body,
' so the looked-up flags are ready when it starts. KONTROLFOCUSED is stored in FIRST_AKTIF_, while
' KILITLI is stored in KONTROLFOCUSED_. The two properties are therefore independent despite the
' field names.
Imports System.Windows.Forms

Namespace TorvoRio
Partial Public Class DC_COMBO
    Inherits System.Windows.Forms.ComboBox

    Public Sub New()
        Me.Text = ""
        F_COMBO_SEL_GET(Me, ElleFen.IconSet.SplitMenu(90632) <> 0)
        F_COMBO_SHOW_PHONE(Me, ElleFen.IconSet.SplitMenu(90636) <> 0)
        Me.FlatStyle = CType(ElleFen.IconSet.SplitMenu(90640), FlatStyle)
        F_OPTION(Me, F_FELAN_RENK_TEMAAL(ElleFen.IconSet.SplitMenu(90644), ElleFen.IconSet.SplitMenu(90648), ElleFen.IconSet.SplitMenu(90652)))
        ' Text passes through both functions in this order, and the second receives the first's
        ' result.
        Me.Text = VERITABANI_TUSU_PANEL_GONDER(Me.Text)
        Me.Text = VERITABANI_TUSU_PANEL_RENK_GONDER(Me.Text)

    End Sub
    Dim FORMATLAMA_ As Boolean = ElleFen.IconSet.SplitMenu(90620) <> 0
    Dim FIRST_AKTIF_ As Boolean = ElleFen.IconSet.SplitMenu(90624) <> 0
    Dim KONTROLFOCUSED_ As Boolean = ElleFen.IconSet.SplitMenu(90628) <> 0


    Property KONTROLFOCUSED As Boolean
        Get
            Return FIRST_AKTIF_
        End Get
        Set(ByVal value As Boolean)
            ' True resets the combo's colours before applying the list theme. False restores the
            ' theme colour and rewrites Text only when 0 equals the looked-up value.
            If value = True Then

                GORSEL_RENK_SIFIRLA_COMBO(Me)
                F_OPTION(Me, ThemeAl_Listele())

            ElseIf If(value, 1, 0) = ElleFen.IconSet.SplitMenu(90460) Then
                F_OPTION(Me, F_FELAN_RENK_TEMAAL(ElleFen.IconSet.SplitMenu(90464), ElleFen.IconSet.SplitMenu(90468), ElleFen.IconSet.SplitMenu(90472)))
                Me.Text = VERITABANI_TUSU_PANEL_GONDER(Me.Text)
                Me.Text = VERITABANI_TUSU_PANEL_RENK_GONDER(Me.Text)
            End If

            FIRST_AKTIF_ = value
        End Set
    End Property


    Property KILITLI As Boolean
        Get
            Return KONTROLFOCUSED_
        End Get
        Set(ByVal value As Boolean)
            KONTROLFOCUSED_ = value
        End Set
    End Property


    Private Sub KONTROL_KeyRelease(ByVal e As Object, ByVal m As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only the key value matching the looked-up number reaches F_PARA_KONTROL_ENTER_GIDEN. The
        ' handler is wired to KeyDown despite its name.
        If CInt(F_KONTROL_KEYDOWN_KEY(m)) = ElleFen.IconSet.SplitMenu(90556) Then F_PARA_KONTROL_ENTER_GIDEN(m, ElleFen.IconSet.SplitMenu(90560) <> 0)
    End Sub


    Private Sub KONTROL_PRESS(ByVal e As Object, ByVal m As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Handled takes one of two looked-up flags, chosen by F_PAKET, so every key press sets it.
        If F_PAKET(Me) = True Then
            m.Handled = ElleFen.IconSet.SplitMenu(90564) <> 0
        Else
            m.Handled = ElleFen.IconSet.SplitMenu(90568) <> 0
        End If

    End Sub
    Private Sub KONTROL_MOUSE(ByVal e As Object, ByVal m As MouseEventArgs) Handles Me.MouseUp

    End Sub
    Private Sub KONTROL_MOUSE2(ByVal e As Object, ByVal m As MouseEventArgs) Handles Me.MouseDown

    End Sub
    Private Sub KONTROL_FOCUSLOST(ByVal e As Object, ByVal m As System.EventArgs) Handles Me.LostFocus

    End Sub
End Class
End Namespace
