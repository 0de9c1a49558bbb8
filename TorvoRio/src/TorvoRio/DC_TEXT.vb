' A TextBox subclass that clears, colours and focus-styles itself on creation and swaps background
' colours when KONTROLFOCUSED changes. The property value is kept in FIRST_AKTIF, whose starting
' value comes from a lookup. Key presses are filtered through F_KONTROL_KEY_PRESS.
Imports System.Windows.Forms

Namespace TorvoRio
Partial Public Class DC_TEXT
    Inherits System.Windows.Forms.TextBox
    Private CLS_PARA As New Class1
    Public Sub New()
        Me.Text = ""
        F_TEXT_GET_CLEAR(Me, ElleFen.IconSet.SplitMenu(90820) <> 0)
        F_CONTROL_BACK_COLOR(Me, F_FELAN_RENK_TEMAAL(ElleFen.IconSet.SplitMenu(90824), ElleFen.IconSet.SplitMenu(90828), ElleFen.IconSet.SplitMenu(90832)))
        F_OPTION_FOCUS(Me, F_FELAN_RENK_TEMAAL(ElleFen.IconSet.SplitMenu(90836), ElleFen.IconSet.SplitMenu(90840), ElleFen.IconSet.SplitMenu(90844)))

    End Sub


    Dim FORMATLAMA As Boolean = ElleFen.IconSet.SplitMenu(90812) <> 0
    Dim FIRST_AKTIF As Boolean = ElleFen.IconSet.SplitMenu(90816) <> 0

    Property KONTROLFOCUSED As Boolean

        Get


            Return FIRST_AKTIF
        End Get
        Set(ByVal value As Boolean)

            ' True calls F_FOCUS_ESKISIZ before applying the theme background. False recolours and
            ' rewrites Text only when 0 equals the looked-up value, and the field is updated
            ' either way.
            If value = True Then

                F_FOCUS_ESKISIZ(Me)
                F_CONTROL_BACK_COLOR(Me, ThemeAl_Listele())


            ElseIf If(value, 1, 0) = ElleFen.IconSet.SplitMenu(90656) Then
                F_CONTROL_BACK_COLOR(Me, F_FELAN_RENK_TEMAAL(ElleFen.IconSet.SplitMenu(90660), ElleFen.IconSet.SplitMenu(90664), ElleFen.IconSet.SplitMenu(90668)))

                Me.Text = VERITABANI_TUSU_PANEL_GONDER(Me.Text)
                Me.Text = VERITABANI_TUSU_PANEL_RENK_GONDER(Me.Text)
            End If

            FIRST_AKTIF = value
        End Set

    End Property


    Private Sub KONTROL_FOCUSLOST(ByVal e As Object, ByVal m As System.EventArgs) Handles Me.Leave



    End Sub
    Private Sub KONTROL_PRESS(ByVal e As Object, ByVal m As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        ' When the result does not match, Handled keeps its incoming value and the key still
        ' reaches the box.
        If F_KONTROL_KEY_PRESS(m) = ElleFen.IconSet.SplitMenu(90752) Then m.Handled = ElleFen.IconSet.SplitMenu(90756) <> 0


    End Sub

    Private Sub KONTROL_MOUSE(ByVal e As Object, ByVal m As MouseEventArgs) Handles Me.MouseUp


    End Sub
    Private Sub KONTROL_MOUSE2(ByVal e As Object, ByVal m As MouseEventArgs) Handles Me.MouseDown


    End Sub

End Class
End Namespace
