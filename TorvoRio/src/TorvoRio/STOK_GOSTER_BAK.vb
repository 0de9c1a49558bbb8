' Declares the shared fields of a Windows Forms partial class; the three Friend string fields can
' be read or set by other code in the same assembly.
Namespace TorvoRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class STOK_GOSTER
    Inherits System.Windows.Forms.Form

    Dim Tus_Bakiye As Class1
    Dim D_EvetSeciliDegilse As Boolean
    Dim D_HayirSeciliDegilse As Boolean
    Dim F_KritikTakibi As Boolean
    ''' <summary>
    ''' Unlike the Dim fields, which are Private, Friend fields can be assigned from outside this
    ''' form.
    ''' </summary>
    Friend D_StokKodu As String
    Friend D_StokAdi As String
    Friend D_StokTuru As String
    Dim MyCls_Stok As Cls_Stok
End Class
End Namespace
