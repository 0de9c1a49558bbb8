Namespace TorvoRio
Public Class PanelEfekt
    Public Enum PANEL_AYAR
        AC = 0
        KAPAT = 1
    End Enum

    Private nextVersion As PANEL_AYAR
    Property PANEL_KONTROL() As PANEL_AYAR
        Get
            Return nextVersion
        End Get
        Set(ByVal Setting As PANEL_AYAR)
            Dim Panel = ElleFen.ConditionCollection.SplitMenu(My.Forms.ANA)
            Select Case Setting
                Case PANEL_AYAR.AC
                    ' When the position already passes this bound, it is set in one step and the
                    ' loop is skipped.
                    If If(ElleFen.ActionConverter.SplitMenu(Panel) < ElleFen.IconSet.SplitMenu(13880), 1, 0) = ElleFen.IconSet.SplitMenu(13884) Then
                        ElleFen.AspectCollection.SplitMenu(Panel, ElleFen.IconSet.SplitMenu(13888))
                    Else
                        ' Do...Loop Until runs the body at least once, and the setter does not
                        ' return until the end test holds, so each call blocks for the whole
                        ' slide.
                        Do
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectProvider.SplitMenu(My.Forms.ANA), ElleFen.IconSet.SplitMenu(13892) <> 0)
                            ElleFen.BitmapService.SplitMenu(ElleFen.IconSet.SplitMenu(13896))
                            Dim deger = Panel
                            ElleFen.AspectCollection.SplitMenu(Panel, ElleFen.ActionConverter.SplitMenu(deger) + ElleFen.IconSet.SplitMenu(13900))
                        Loop Until If(ElleFen.ActionConverter.SplitMenu(Panel) < ElleFen.IconSet.SplitMenu(13904), 1, 0) = ElleFen.IconSet.SplitMenu(13908)
                    End If
                Case ElleFen.IconSet.SplitMenu(13876)
                    If If(ElleFen.ActionConverter.SplitMenu(Panel) > ElleFen.IconSet.SplitMenu(13912), 1, 0) = ElleFen.IconSet.SplitMenu(13916) Then
                        ElleFen.AspectCollection.SplitMenu(Panel, ElleFen.IconSet.SplitMenu(13920))
                    Else
                        Do
                            ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectProvider.SplitMenu(My.Forms.ANA), ElleFen.IconSet.SplitMenu(13924) <> 0)
                            ElleFen.BitmapService.SplitMenu(ElleFen.IconSet.SplitMenu(13928))
                            Dim deger = Panel
                            ' Closing subtracts the step where opening adds it.
                            ElleFen.AspectCollection.SplitMenu(Panel, ElleFen.ActionConverter.SplitMenu(deger) - ElleFen.IconSet.SplitMenu(13932))
                        Loop Until If(ElleFen.ActionConverter.SplitMenu(Panel) > ElleFen.IconSet.SplitMenu(13936), 1, 0) = ElleFen.IconSet.SplitMenu(13940)
                    End If
            End Select
            ' Runs after either branch, and also when Setting matches no case.
            ElleFen.MenuItemConverter.SplitMenu(ElleFen.ProjectProvider.SplitMenu(My.Forms.ANA), ElleFen.IconSet.SplitMenu(13944) <> 0)
            ' Stored only after the movement ends, so the getter reports the last requested state,
            ' not the live position.
            Me.nextVersion = [Setting]
        End Set
    End Property
End Class
End Namespace
