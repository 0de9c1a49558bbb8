' Partial form whose constructor stores the result of YetkiVarmi in a public Boolean, then builds
' the designer controls.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CEKSENET_ISLEM_RAPOR
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Check_TarihEkle As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Dizayn As System.Windows.Forms.Button
    Friend WithEvents BTN_SIL As System.Windows.Forms.Button

    Dim RAPOR As DataSet
    Dim Rapor_Class As New Class1
    Dim CekSenet_Class As New Cls_CekSenet
    ''' <summary>
    ''' Public so code outside the form can read the constructor's YetkiVarmi result.
    ''' </summary>
    Public RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN As Boolean

    Public Sub New()

        ' Set before InitializeComponent, so the flag already holds its value while the controls
        ' are being created.
        RAPOR_CEK_SENET_ISLEM_GUNCELLE_IZIN = YetkiVarmi(194288)
        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()
        ' InitializeComponent() çağrısından sonra Tasarımcı Bileşenini Başlat esini ekleyin.

    End Sub

End Class
End Namespace
