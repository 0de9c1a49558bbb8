Namespace TorvoRio
''' <summary>
''' A date range: a captioned "from" date and "to" date side by side. TextFrom2 and TextTo2 are the
''' two dates; the Area texts are their captions.
''' </summary>
Public Class FromToDate
    Inherits UserControl

    Private ReadOnly IlkTarih As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Dock = DockStyle.Left, .Width = 100}
    Private ReadOnly SonTarih As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Dock = DockStyle.Right, .Width = 100}
    Private ReadOnly IlkBaslik As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
    Private ReadOnly SonBaslik As New Label With {.Dock = DockStyle.Bottom, .AutoSize = True}

    Public ReadOnly Property Appearance As New vbs_Appearance
    Public ReadOnly Property AppearanceLabel As New vbs_Appearance
    Public Property AreaBorderColor As Color
    Public Property AreaSpace As Integer
    Public Property AreaFromFontStyle As FontStyle
    Public Property AreaFromForeColor As Color
    Public Property AreaFromToolTip As String
    Public Property AreaToFontStyle As FontStyle
    Public Property AreaToForeColor As Color
    Public Property AreaToToolTip As String
    Public Property ButtonExpandBackColor As Color
    Public Property ButtonExpandBackColor2 As Color
    Public Property ButtonExpandText As String
    Public Property ButtonExpandToolTip As String
    Public Property ButtonMinusMenuItem01 As String
    Public Property ButtonMinusMenuItem02 As String
    Public Property ButtonMinusMenuItem03 As String
    Public Property ButtonMinusMenuItem04 As String
    Public Property ButtonMinusMenuItem05 As String
    Public Property ButtonMinusMenuItem06 As String
    Public Property ButtonMinusMenuItem07 As String
    Public Property PerText As String
    Public Property PrmLen As Integer
    Public Property PrmNumericMaskMask As String
    Public Property PrmNumericMaskRoundValue As Boolean
    Public Property PrmNumericMaskShowCueText As String
    Public Property TextFrom1 As String
    Public Property TextTo1 As String

    Public Property AreaFromText As String
        Get
            Return IlkBaslik.Text
        End Get
        Set(ByVal value As String)
            IlkBaslik.Text = value
        End Set
    End Property

    Public Property AreaToText As String
        Get
            Return SonBaslik.Text
        End Get
        Set(ByVal value As String)
            SonBaslik.Text = value
        End Set
    End Property

    Public Property TextFrom2 As Date
        Get
            Return IlkTarih.Value
        End Get
        Set(ByVal value As Date)
            IlkTarih.Value = value
        End Set
    End Property

    Public Property TextTo2 As Date
        Get
            Return SonTarih.Value
        End Get
        Set(ByVal value As Date)
            SonTarih.Value = value
        End Set
    End Property

    Public Sub New()
        Controls.AddRange(New Control() {IlkTarih, SonTarih, IlkBaslik, SonBaslik})
    End Sub
End Class
End Namespace
