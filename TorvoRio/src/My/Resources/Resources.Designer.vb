Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Een sterk getypeerde resourceklasse voor het opzoeken van gelokaliseerde tekenreeksen, enz.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retourneert de in de cache opgeslagen ResourceManager-instantie die deze klasse gebruikt.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ElleFen.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overschrijft de CurrentUICulture-eigenschap van de huidige thread voor alle
        '''  resourcetoewijzingen die deze sterk getypeerde resourceklasse gebruiken.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        '''<summary>
        '''  The images are kept as Base64 PNG text, so the resource file holds strings only.
        '''</summary>
        Private Function Resim(ByVal ad As String) As Global.System.Drawing.Bitmap
            Return New Global.System.Drawing.Bitmap(New Global.System.IO.MemoryStream(Global.System.Convert.FromBase64String(ResourceManager.GetString(ad, resourceCulture))))
        End Function

        Friend ReadOnly Property BTN() As String
            Get
                Return ResourceManager.GetString("BTN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property completed() As String
            Get
                Return ResourceManager.GetString("completed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property END_BTN() As String
            Get
                Return ResourceManager.GetString("END_BTN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ID() As String
            Get
                Return ResourceManager.GetString("ID", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLER_EN_ESKI_LIS() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLER_EN_ESKI_LIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLER_EN_YENI_LIS() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLER_EN_YENI_LIS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_ACIKLAMA_ALFABETIK_A_Z() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_ACIKLAMA_ALFABETIK_A_Z", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_ACIKLAMA_ALFABETIK_Z_A() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_ACIKLAMA_ALFABETIK_Z_A", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_EN_DUSUK_CIKAN() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_EN_DUSUK_CIKAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_EN_DUSUK_GIREN() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_EN_DUSUK_GIREN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_EN_YUKSEK_CIKAN() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_EN_YUKSEK_CIKAN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_EN_YUKSEK_GIREN() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_EN_YUKSEK_GIREN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_ISLEMTURU_ALFABETIK_A_Z() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_ISLEMTURU_ALFABETIK_A_Z", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KASA_HAREKETLERI_ISLEMTURU_ALFABETIK_Z_A() As String
            Get
                Return ResourceManager.GetString("KASA_HAREKETLERI_ISLEMTURU_ALFABETIK_Z_A", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property KEY() As String
            Get
                Return ResourceManager.GetString("KEY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property [LIKE]() As String
            Get
                Return ResourceManager.GetString("LIKE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ListWillOpenInNewPage() As String
            Get
                Return ResourceManager.GetString("ListWillOpenInNewPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoDataToProcess() As String
            Get
                Return ResourceManager.GetString("NoDataToProcess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoRightsToAccess() As String
            Get
                Return ResourceManager.GetString("NoRightsToAccess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ORDER() As String
            Get
                Return ResourceManager.GetString("ORDER", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ORDER_BY() As String
            Get
                Return ResourceManager.GetString("ORDER_BY", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Pleasewait() As String
            Get
                Return ResourceManager.GetString("Pleasewait", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RAPOR_STOK_HAREKETLER_LISTESI() As String
            Get
                Return ResourceManager.GetString("RAPOR_STOK_HAREKETLER_LISTESI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property REPLACE_STR() As String
            Get
                Return ResourceManager.GetString("REPLACE_STR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SIRALAMA_BURAYA_EKLENECEK() As String
            Get
                Return ResourceManager.GetString("SIRALAMA_BURAYA_EKLENECEK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property STR() As String
            Get
                Return ResourceManager.GetString("STR", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WHERE() As String
            Get
                Return ResourceManager.GetString("WHERE", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property YetkilendirmeSayfasiYenile() As String
            Get
                Return ResourceManager.GetString("YetkilendirmeSayfasiYenile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property _11() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_11")
            End Get
        End Property

        Friend ReadOnly Property _13() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_13")
            End Get
        End Property

        Friend ReadOnly Property _20() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_20")
            End Get
        End Property

        Friend ReadOnly Property _24() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_24")
            End Get
        End Property

        Friend ReadOnly Property _240() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_240")
            End Get
        End Property

        Friend ReadOnly Property _26() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_26")
            End Get
        End Property

        Friend ReadOnly Property _34() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_34")
            End Get
        End Property

        Friend ReadOnly Property _4() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_4")
            End Get
        End Property

        Friend ReadOnly Property _42() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_42")
            End Get
        End Property

        Friend ReadOnly Property _46() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_46")
            End Get
        End Property

        Friend ReadOnly Property _48() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_48")
            End Get
        End Property

        Friend ReadOnly Property _59() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_59")
            End Get
        End Property

        Friend ReadOnly Property _61() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_61")
            End Get
        End Property

        Friend ReadOnly Property _62() As Global.System.Drawing.Bitmap
            Get
                Return Resim("_62")
            End Get
        End Property

        Friend ReadOnly Property AKTARIM_OK() As Global.System.Drawing.Bitmap
            Get
                Return Resim("AKTARIM_OK")
            End Get
        End Property

        Friend ReadOnly Property arrow_bottom() As Global.System.Drawing.Bitmap
            Get
                Return Resim("arrow_bottom")
            End Get
        End Property

        Friend ReadOnly Property arrow_top() As Global.System.Drawing.Bitmap
            Get
                Return Resim("arrow_top")
            End Get
        End Property

        Friend ReadOnly Property bos_resim() As Global.System.Drawing.Bitmap
            Get
                Return Resim("bos_resim")
            End Get
        End Property

        Friend ReadOnly Property delete() As Global.System.Drawing.Bitmap
            Get
                Return Resim("delete")
            End Get
        End Property

        Friend ReadOnly Property goster() As Global.System.Drawing.Bitmap
            Get
                Return Resim("goster")
            End Get
        End Property

        Friend ReadOnly Property IADE__2_() As Global.System.Drawing.Bitmap
            Get
                Return Resim("IADE__2_")
            End Get
        End Property

        Friend ReadOnly Property marquee() As Global.System.Drawing.Bitmap
            Get
                Return Resim("marquee")
            End Get
        End Property

        Friend ReadOnly Property page_copy() As Global.System.Drawing.Bitmap
            Get
                Return Resim("page_copy")
            End Get
        End Property

        Friend ReadOnly Property rapor() As Global.System.Drawing.Bitmap
            Get
                Return Resim("rapor")
            End Get
        End Property

        Friend ReadOnly Property Sunny_26_Day() As Global.System.Drawing.Bitmap
            Get
                Return Resim("Sunny_26_Day")
            End Get
        End Property

        Friend ReadOnly Property User_Blue() As Global.System.Drawing.Bitmap
            Get
                Return Resim("User_Blue")
            End Get
        End Property

        Friend ReadOnly Property User_Red() As Global.System.Drawing.Bitmap
            Get
                Return Resim("User_Red")
            End Get
        End Property

        Friend ReadOnly Property vts() As Global.System.Drawing.Bitmap
            Get
                Return Resim("vts")
            End Get
        End Property
    End Module
End Namespace
