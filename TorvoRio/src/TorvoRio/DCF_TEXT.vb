' A TextBox subclass that recolours itself when focus changes and formats its text by FORMAT_TIP.
' Its flags are read from ElleFen.IconSet lookups as each instance is created, before the
' constructor body runs. Setting FORMAT_TIP stores the type and, when FORMATLAMA matches a
' looked-up value, calls F_YAP_SUB. F_YAP_SUB sets the alignment and, for PARA and TAMSAYI,
' rewrites Text through CLS_PARA. Losing focus may write the value out through FF_PARA_YAZDIR.
Imports System.Windows.Forms


Namespace TorvoRio
Partial Public Class DCF_TEXT
    Inherits System.Windows.Forms.TextBox

    Private CLS_PARA As New Class1
    Private WithEvents TMR As New System.Windows.Forms.Timer
    Dim FORMAT_TURU As TIP
    Dim FORMATLAMA As Boolean = ElleFen.IconSet.SplitMenu(90440) <> 0
    Dim FIRST_AKTIF As Boolean = ElleFen.IconSet.SplitMenu(90444) <> 0
    Dim KONTROLFOCUSED_ As Boolean = ElleFen.IconSet.SplitMenu(90448) <> 0
    Dim MESAJ_AKTIF As Boolean = ElleFen.IconSet.SplitMenu(90452) <> 0

    Enum TIP
        PARA
        TAMSAYI
        TELEFON
        NUMERIC
    End Enum


    Sub New()
        MyBase.New()
        Me.Text = ""

        F_KONTROL_AYAR(Me, ElleFen.IconSet.SplitMenu(90456) <> 0)
    End Sub


    Property KONTROLFOCUSED As Boolean

        Get



            Return KONTROLFOCUSED_
        End Get
        Set(ByVal value As Boolean)
            ' True applies focus colouring. False recolours and rewrites Text only when 0 matches
            ' the looked-up value. The field is stored in every case.
            If value = True Then

                F_INTERFACE_RENK(RENK_AL(Me), ElleFen.IconSet.SplitMenu(89456) <> 0)
                F_CONTROL_BACK_COLOR(Me, ThemeAl_Listele())


            ElseIf If(value, 1, 0) = ElleFen.IconSet.SplitMenu(89460) Then
                F_CONTROL_BACK_COLOR(Me, F_FELAN_RENK_TEMAAL(ElleFen.IconSet.SplitMenu(89464), ElleFen.IconSet.SplitMenu(89468), ElleFen.IconSet.SplitMenu(89472)))
                Me.Text = VERITABANI_TUSU_PANEL_GONDER(Me.Text)
                Me.Text = VERITABANI_TUSU_PANEL_RENK_GONDER(Me.Text)
            End If

            KONTROLFOCUSED_ = value
        End Set

    End Property
    Property FORMAT_TIP As TIP
        Get
            Return FORMAT_TURU
        End Get

        Set(ByVal value As TIP)

            FORMAT_TURU = value
            If If(FORMATLAMA, 1, 0) = ElleFen.IconSet.SplitMenu(89476) Then F_YAP_SUB()


        End Set

    End Property



    Private Sub F_YAP_SUB()

        ' TELEFON and NUMERIC only change the alignment and leave Text as typed.
        Select Case Me.FORMAT_TIP

            Case TIP.PARA
                Me.TextAlign = CType(ElleFen.IconSet.SplitMenu(89608), HorizontalAlignment)

                Me.Text = FF_FORMATLAMA_OKU(F_DOSYA_ARA_DCF(CLS_PARA, Me.Text, CType(ElleFen.IconSet.SplitMenu(89612), Class1.FORMATLAMATIPI)))

            Case TIP.TAMSAYI
                Me.TextAlign = CType(ElleFen.IconSet.SplitMenu(89616), HorizontalAlignment)

                Me.Text = FF_FORMATLAMA_OKU(F_DOSYA_ARA_DCF(CLS_PARA, Me.Text, CType(ElleFen.IconSet.SplitMenu(89620), Class1.FORMATLAMATIPI)))


            Case TIP.TELEFON
                Me.TextAlign = CType(ElleFen.IconSet.SplitMenu(89624), HorizontalAlignment)
            Case TIP.NUMERIC
                Me.TextAlign = CType(ElleFen.IconSet.SplitMenu(89628), HorizontalAlignment)


        End Select

    End Sub

    Private Sub KONTROL_FOCUSLOST(ByVal e As Object, ByVal m As System.EventArgs) Handles Me.LostFocus
        ' FORMATLAMA changes only while it is True, and each focus loss replaces it with a
        ' looked-up value. That value then decides whether later FORMAT_TIP assignments reformat
        ' the text.
        If FORMATLAMA = True Then FORMATLAMA = ElleFen.IconSet.SplitMenu(90432) <> 0
        If CInt(Me.FORMAT_TIP) = ElleFen.IconSet.SplitMenu(90436) Then FF_PARA_YAZDIR(CLS_PARA, Me, ElleFen.NodeService.SplitMenu(254248))

    End Sub

    Private Sub TMR_Tick(ByVal e As Object, ByVal m As System.EventArgs) Handles TMR.Tick

    End Sub
End Class
End Namespace
