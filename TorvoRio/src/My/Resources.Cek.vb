Namespace My.Resources

    ''' <summary>
    ''' The resources that the cheque screens name, in their plainest form: texts taken from their
    ''' names, numbers as the code reads them, and a plain image.
    ''' </summary>
    Partial Friend Module Resources

        Friend ReadOnly Property _TextBox As String = "TextBox"
        Friend ReadOnly Property SatirYok As String = "0"
        Friend ReadOnly Property ByteFalse As String = "1"
        Friend ReadOnly Property Alinan As String = "Alınan"
        Friend ReadOnly Property Verilen As String = "Verilen"
        Friend ReadOnly Property Kayitbulunamadi As String = "Kayıt bulunamadı."
        Friend ReadOnly Property Portfoytanelcekcikiyor As String = "Portföyden elden çek çıkıyor. Devam edilsin mi?"
        Friend ReadOnly Property Portfoyaelgitcek As String = "Portföye elden gidecek. Devam edilsin mi?"
        Friend ReadOnly Property YanlisBordrolartikrar As String = "Yanlış bordro seçildi. Yine de devam edilsin mi?"

        Friend ReadOnly Property Klasor As System.Drawing.Bitmap
            Get
                Return System.Drawing.SystemIcons.Application.ToBitmap()
            End Get
        End Property

    End Module

End Namespace
