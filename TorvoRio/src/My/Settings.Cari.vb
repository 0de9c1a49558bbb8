Namespace My

    Partial Friend NotInheritable Class MySettings

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Borc_Ekle_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Borc_Ekle_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Borc_Ekle_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Borc_Ekle_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Borc_Ekle_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Borc_Ekle_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Borc_Ekle_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Borc_Ekle_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Borc_Ekle_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Borc_Ekle_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Borc_Ekle_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Borc_Ekle_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Borc_Ekle_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Borc_Ekle_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Borc_Ekle_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Borc_Ekle_Son_Alıs_Fiyatı_Getir() As Boolean
            Get
                Return CType(Me("Borc_Ekle_Son_Alıs_Fiyatı_Getir"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Borc_Ekle_Son_Alıs_Fiyatı_Getir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Borc_Ekle_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Borc_Ekle_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Borc_Ekle_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Borc_Ekle_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Borc_Ekle_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Borc_Ekle_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Borc_Ekle_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Borc_Ekle_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Borc_Ekle_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Borc_Ekle_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Borc_Ekle_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Borc_Ekle_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Borc_Ekle_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Borc_Ekle_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Borc_Ekle_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Alacak_Ekle_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Alacak_Ekle_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Alacak_Ekle_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Alacak_Ekle_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Alacak_Ekle_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Alacak_Ekle_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Alacak_Ekle_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Alacak_Ekle_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Alacak_Ekle_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Alacak_Ekle_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Alacak_Ekle_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Alacak_Ekle_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Alacak_Ekle_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Alacak_Ekle_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Alacak_Ekle_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Alacak_Ekle_Son_Alıs_Fiyatı_Getir() As Boolean
            Get
                Return CType(Me("Alacak_Ekle_Son_Alıs_Fiyatı_Getir"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Alacak_Ekle_Son_Alıs_Fiyatı_Getir") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Alacak_Ekle_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Alacak_Ekle_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Alacak_Ekle_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Alacak_Ekle_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Alacak_Ekle_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Alacak_Ekle_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Alacak_Ekle_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Alacak_Ekle_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Alacak_Ekle_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Alacak_Ekle_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Alacak_Ekle_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Alacak_Ekle_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Alacak_Ekle_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Alacak_Ekle_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Alacak_Ekle_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasaya_Nakit_Tahsilat_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasaya_Nakit_Tahsilat_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasaya_Nakit_Tahsilat_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasaya_Nakit_Tahsilat_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasaya_Nakit_Tahsilat_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasaya_Nakit_Tahsilat_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasaya_Nakit_Tahsilat_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasaya_Nakit_Tahsilat_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasaya_Nakit_Tahsilat_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Kasaya_Nakit_Tahsilat_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Kasaya_Nakit_Tahsilat_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasaya_Nakit_Tahsilat_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasaya_Nakit_Tahsilat_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasaya_Nakit_Tahsilat_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasaya_Nakit_Tahsilat_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasaya_Nakit_Tahsilat_Stok_Kart_X() As Integer
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Stok_Kart_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasaya_Nakit_Tahsilat_Stok_Kart_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasaya_Nakit_Tahsilat_Stok_Kart_Y() As Integer
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Stok_Kart_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasaya_Nakit_Tahsilat_Stok_Kart_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasaya_Nakit_Tahsilat_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasaya_Nakit_Tahsilat_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasaya_Nakit_Tahsilat_ekstre() As Boolean
            Get
                Return CType(Me("Kasaya_Nakit_Tahsilat_ekstre"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasaya_Nakit_Tahsilat_ekstre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasadan_Nakit_Odeme_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasadan_Nakit_Odeme_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasadan_Nakit_Odeme_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasadan_Nakit_Odeme_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasadan_Nakit_Odeme_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasadan_Nakit_Odeme_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasadan_Nakit_Odeme_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasadan_Nakit_Odeme_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasadan_Nakit_Odeme_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasadan_Nakit_Odeme_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasadan_Nakit_Odeme_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasadan_Nakit_Odeme_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasadan_Nakit_Odeme_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasadan_Nakit_Odeme_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Kasadan_Nakit_Odeme_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Kasadan_Nakit_Odeme_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasadan_Nakit_Odeme_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasadan_Nakit_Odeme_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasadan_Nakit_Odeme_Stok_Kart_X() As Integer
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Stok_Kart_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasadan_Nakit_Odeme_Stok_Kart_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Kasadan_Nakit_Odeme_Stok_Kart_Y() As Integer
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Stok_Kart_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Kasadan_Nakit_Odeme_Stok_Kart_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasadan_Nakit_Odeme_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasadan_Nakit_Odeme_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Kasadan_Nakit_Odeme_ekstre() As Boolean
            Get
                Return CType(Me("Kasadan_Nakit_Odeme_ekstre"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Kasadan_Nakit_Odeme_ekstre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankaya_Gelen_Havale_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankaya_Gelen_Havale_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankaya_Gelen_Havale_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankaya_Gelen_Havale_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankaya_Gelen_Havale_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankaya_Gelen_Havale_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankaya_Gelen_Havale_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankaya_Gelen_Havale_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankaya_Gelen_Havale_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankaya_Gelen_Havale_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankaya_Gelen_Havale_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankaya_Gelen_Havale_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankaya_Gelen_Havale_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankaya_Gelen_Havale_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankaya_Gelen_Havale_Stok_Kart_X() As Integer
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Stok_Kart_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankaya_Gelen_Havale_Stok_Kart_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankaya_Gelen_Havale_Stok_Kart_Y() As Integer
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Stok_Kart_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankaya_Gelen_Havale_Stok_Kart_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankaya_Gelen_Havale_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankaya_Gelen_Havale_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Bankaya_Gelen_Havale_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Bankaya_Gelen_Havale_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankaya_Gelen_Havale_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Bankaya_Gelen_Havale_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankaya_Gelen_Havale_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property BankADAN_ODEME_ekstre() As Boolean
            Get
                Return CType(Me("BankADAN_ODEME_ekstre"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BankADAN_ODEME_ekstre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankadan_Gonderilen_Havale_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankadan_Gonderilen_Havale_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankadan_Gonderilen_Havale_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankadan_Gonderilen_Havale_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankadan_Gonderilen_Havale_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankadan_Gonderilen_Havale_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankadan_Gonderilen_Havale_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankadan_Gonderilen_Havale_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankadan_Gonderilen_Havale_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankadan_Gonderilen_Havale_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankadan_Gonderilen_Havale_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankadan_Gonderilen_Havale_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankadan_Gonderilen_Havale_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankadan_Gonderilen_Havale_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankadan_Gonderilen_Havale_Stok_Kart_X() As Integer
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Stok_Kart_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankadan_Gonderilen_Havale_Stok_Kart_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Bankadan_Gonderilen_Havale_Stok_Kart_Y() As Integer
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Stok_Kart_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Bankadan_Gonderilen_Havale_Stok_Kart_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankadan_Gonderilen_Havale_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankadan_Gonderilen_Havale_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Bankadan_Gonderilen_Havale_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Bankadan_Gonderilen_Havale_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankadan_Gonderilen_Havale_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Bankadan_Gonderilen_Havale_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankadan_Gonderilen_Havale_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Bankaya_Gelen_Havale_ekstre() As Boolean
            Get
                Return CType(Me("Bankaya_Gelen_Havale_ekstre"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Bankaya_Gelen_Havale_ekstre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Alacak_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Cari_Virman_Alacak_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Alacak_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Alacak_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Cari_Virman_Alacak_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Alacak_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Cari_Virman_Alacak_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Cari_Virman_Alacak_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Cari_Virman_Alacak_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Alacak_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Cari_Virman_Alacak_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Alacak_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Cari_Sec_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Cari_Sec_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Cari_Sec_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Cari_Sec_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Cari_Sec_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Cari_Sec_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Alacak_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Cari_Virman_Alacak_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Alacak_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Alacak_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Cari_Virman_Alacak_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Alacak_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Stok_Kart_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Stok_Kart_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Stok_Kart_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Alacak_Stok_Kart_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Alacak_Stok_Kart_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Alacak_Stok_Kart_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Alacak_ekstre() As Boolean
            Get
                Return CType(Me("Cari_Virman_Alacak_ekstre"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Alacak_ekstre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Cari_SevkAdresi_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Cari_SevkAdresi_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Cari_SevkAdresi_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Cari_SevkAdresi_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Cari_SevkAdresi_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Cari_SevkAdresi_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Fatura_Kes_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Fatura_Kes_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Fatura_Kes_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Fatura_Kes_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Fatura_Kes_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Fatura_Kes_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Borc_Fatura_Not_Ekle() As Boolean
            Get
                Return CType(Me("Cari_Virman_Borc_Fatura_Not_Ekle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Borc_Fatura_Not_Ekle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Borc_Form_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Cari_Virman_Borc_Form_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Borc_Form_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property Cari_Virman_Borc_Stok_Kartı_Text() As String
            Get
                Return CType(Me("Cari_Virman_Borc_Stok_Kartı_Text"), String)
            End Get
            Set(ByVal value As String)
                Me("Cari_Virman_Borc_Stok_Kartı_Text") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Borc_Kalem_Kopyala_Menüsü() As Boolean
            Get
                Return CType(Me("Cari_Virman_Borc_Kalem_Kopyala_Menüsü"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Borc_Kalem_Kopyala_Menüsü") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Cari_Sec_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Cari_Sec_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Cari_Sec_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Cari_Sec_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Cari_Sec_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Cari_Sec_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Borc_Stok_Kartı_Sutunlarını_Duzenle() As Boolean
            Get
                Return CType(Me("Cari_Virman_Borc_Stok_Kartı_Sutunlarını_Duzenle"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Borc_Stok_Kartı_Sutunlarını_Duzenle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Borc_Excel_Aktar() As Boolean
            Get
                Return CType(Me("Cari_Virman_Borc_Excel_Aktar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Borc_Excel_Aktar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Stok_Kart_X() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Stok_Kart_X"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Stok_Kart_X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property Cari_Virman_Borc_Stok_Kart_Y() As Integer
            Get
                Return CType(Me("Cari_Virman_Borc_Stok_Kart_Y"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Cari_Virman_Borc_Stok_Kart_Y") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property Cari_Virman_Borc_ekstre() As Boolean
            Get
                Return CType(Me("Cari_Virman_Borc_ekstre"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Cari_Virman_Borc_ekstre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property CARI_HARAKET_EKLE_KAPA() As Boolean
            Get
                Return CType(Me("CARI_HARAKET_EKLE_KAPA"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CARI_HARAKET_EKLE_KAPA") = value
            End Set
        End Property

    End Class

End Namespace
