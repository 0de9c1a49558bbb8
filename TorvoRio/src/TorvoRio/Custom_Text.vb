Namespace TorvoRio
''' <summary>
''' The choices that a DC_TEXT box is drawn and used with: its side buttons, its colour scheme, what
''' its button looks up and how its text is written.
''' </summary>
Public NotInheritable Class Custom_Text
    Public Enum Button_Style
        Standart
        TemizleVeSec
    End Enum

    Public Enum Button_Type
        Standart
        DepoKodu
    End Enum

    Public Enum Renk_Stil
        Mavi
    End Enum

    Public Enum Yazma_Alani
        Normal
    End Enum
End Class
End Namespace
