Namespace ElleFen
''' <summary>
''' Each public field here is one shared value for the whole application, so any caller's assignment
''' is seen everywhere.
''' </summary>
Module GridAyarlari

    ''' <summary>
    ''' It starts as String.Empty rather than Nothing, so length checks work before any assignment.
    ''' </summary>
    Public Firma_Tanimlama_ As String = String.Empty
    Public Defaultprinter As Boolean = True

    ''' <summary>
    ''' Starting values of the grid flags. Nothing in this module changes them.
    ''' </summary>
    Public gri_malkodu As Boolean = True
    Public gri_Aciklama As Boolean = False
    Public gri_miktar As Boolean = True
    Public gri_prcntIskonto As Boolean = False
    Public gri_KDVOran As Boolean = True
    Public gri_alisfiyati As Boolean = False
    Public gri_KDV As Boolean = False
    Public gri_birimi As Boolean = True
    Public gri_toplamTL As Boolean = True
    Public gri_toplamDoviz As Boolean = False
    Public gri_KayitTarihi As Boolean = False
    Public gri_Grup As Boolean = False
    Public gri_Ingilizce As Boolean = False
    ''' <summary>
    ''' Of the fourteen gri_ flags, five start True and nine start False.
    ''' </summary>
    Public gri_Rusca As Boolean = False
End Module
End Namespace
