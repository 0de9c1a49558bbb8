Namespace TorvoRio
Public Class Class_Cozunurluk
    ''' <summary>
    ''' Entries are keyed only by control name. When two containers hold controls with the same
    ''' name, the later one overwrites the earlier, and both controls are then resized from that
    ''' single entry.
    ''' </summary>
    Dim KONTROLLER As New Dictionary(Of String, KontrolBilgisi)

    ''' <summary>
    ''' Must run while the form is at its reference size, before ResizeAllControls. Walks every
    ''' descendant depth-first and stores its position and size as fractions of its parent's size.
    ''' For example, Left 50 in a 200-wide parent gives LeftOrani 0.25. A parent with zero width or
    ''' height gives Infinity or NaN rather than an exception.
    ''' </summary>
    Public Sub FindAllControls(ByVal thisCtrl As Control)
        For Each ctrl As Control In thisCtrl.Controls
            Try
                If IsNothing(ctrl.Parent) = False Then
                    Dim thewidthDesign As Integer = ctrl.Parent.Width
                    Dim theheightDesign As Integer = ctrl.Parent.Height
                    Dim Yeni_Font_Data As New KontrolBilgisi With {.Ad = ctrl.Name, .UstAd = ctrl.Parent.Name}
                    Yeni_Font_Data.LeftOrani = CType(ctrl.Left, Double) / CType(thewidthDesign, Double)
                    Yeni_Font_Data.TopOrani = CType(ctrl.Top, Double) / CType(theheightDesign, Double)
                    Yeni_Font_Data.GenislikOrani = CType(ctrl.Width, Double) / CType(thewidthDesign, Double)
                    Yeni_Font_Data.YukseklikOrani = CType(ctrl.Height, Double) / CType(theheightDesign, Double)
                    Yeni_Font_Data.FontBoyutu = ctrl.Font.Size
                    Yeni_Font_Data.Genislik = ctrl.Width
                    Yeni_Font_Data.Yukseklik = ctrl.Height
                    KONTROLLER(Yeni_Font_Data.Ad) = Yeni_Font_Data
                End If
            Catch ex As Exception
                ' A failure is reported in a message box, and the walk continues with the next
                ' control.
                MsgBox(ex.Message)
            End Try
            If ctrl.Controls.Count > 0 Then
                FindAllControls(ctrl)
            End If
        Next ctrl
    End Sub
    ''' <summary>
    ''' Each control is resized before recursing into it, so its children are scaled against their
    ''' parent's new size. For example, LeftOrani 0.25 in a parent now 400 wide gives Left 100.
    ''' Errors are ignored per control.
    ''' </summary>
    Public Sub ResizeAllControls(ByVal thisCtrl As Control)
        For Each ctrl As Control In thisCtrl.Controls

            Try
                If IsNothing(ctrl.Parent) = False Then
                    Dim thewidthDesign As Integer = ctrl.Parent.Width
                    Dim theheightDesign As Integer = ctrl.Parent.Height
                    Dim Yeni_Font_Data As New KontrolBilgisi
                    Dim Bulundu As Boolean = False
                    Try
                        Bulundu = KONTROLLER.TryGetValue(ctrl.Name, Yeni_Font_Data)
                        If Bulundu Then
                            ' Math.Round uses banker's rounding here, so 2.5 becomes 2.
                            ctrl.Height = CInt(Math.Round(theheightDesign * Yeni_Font_Data.YukseklikOrani))
                            ctrl.Width = CInt(Math.Round(thewidthDesign * Yeni_Font_Data.GenislikOrani))
                            ctrl.Left = CInt(Math.Round(thewidthDesign * Yeni_Font_Data.LeftOrani))
                            ctrl.Top = CInt(Math.Round(theheightDesign * Yeni_Font_Data.TopOrani))
                            Dim currentFont As Font = ctrl.Font
                            ' The font scale is the average of the height and width growth against
                            ' the recorded size. For example, 20→30 high and 100→150 wide gives
                            ' 1.5, turning 8.25 into 12.375. The base is always the recorded
                            ' FontBoyutu, so repeated resizes do not compound.
                            Dim newy As Single = ctrl.Height / Yeni_Font_Data.Yukseklik
                            Dim newx As Single = ctrl.Width / Yeni_Font_Data.Genislik
                            Dim change As Single = (newy + newx) / 2
                            ctrl.Font = New Font(currentFont.Name, (Yeni_Font_Data.FontBoyutu * change), currentFont.Style)
                        End If
                    Catch
                    End Try
                End If
            Catch ex As Exception
            End Try
            If ctrl.Controls.Count > 0 Then
                ResizeAllControls(ctrl)
            End If
        Next ctrl
    End Sub

    ''' <summary>
    ''' A value type, so TryGetValue hands back a copy, and changing it would not update the
    ''' dictionary.
    ''' </summary>
    Private Structure KontrolBilgisi
        Public Ad As String
        Public UstAd As String
        Public TopOrani As Double
        Public LeftOrani As Double
        Public GenislikOrani As Double
        Public Genislik As Integer
        Public Yukseklik As Integer
        Public YukseklikOrani As Double
        Public FontBoyutu As Single
    End Structure
End Class
End Namespace
