Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RAPOR_STOK_HAREKETLER
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Created together with the form, so each form instance gets its own instance.
    ''' </summary>
    Dim CARI As New Class1
    ''' <summary>
    ''' Declared without New, so it stays Nothing until a DataSet is assigned; reading it before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Dim DS As DataSet
    ''' <summary>
    ''' Computed once per form instance in the constructor, so a permission change takes effect only
    ''' when a new form is opened. It is Public so code outside the form can read it.
    ''' </summary>
    Public RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN As Boolean

    ''' <summary>
    ''' The permission check runs before InitializeComponent, so the flag already holds its value if
    ''' any event handler fires while the controls are being built. Moving it after that call would
    ''' let such handlers see the default False.
    ''' </summary>
    Sub New()

        ' 'STOK HAREKETLER' TABLOSUNA GÜNCELLEME YETKİSİ VERİLİP VERİLMEDİĞİ KONTROL EDİLİR.
        RAPOR_STOK_HAREKETLER_GUNCELLE_IZIN = YetkiVarmi(233592)

        ' This call is required by the designer.
        InitializeComponent()

    End Sub


End Class
End Namespace
