' Draws a circular percentage gauge. Setting VALUE stores the number and calls Refresh, which
' repaints at once through the Paint handler into DrawProgress. The ring is drawn in two arcs: a
' red filled part running clockwise from the top, and a grey remainder. The number with a percent
' sign is centred inside the ring.
Namespace TorvoRio
Public Class CircleProgress
    Dim _deger As Integer
    Public Property VALUE As Integer
        Get
            Return _deger
        End Get
        Set(value As Integer)
            _deger = value
            Me.Refresh()
        End Set
    End Property
    Private Sub DrawProgress(GProgress As Graphics, ADraw As Rectangle, PBar As Single)
        ' At 3.6 degrees per unit, 0–100 spans a full circle; for example, 25 gives a 90-degree
        ' red arc and a 270-degree grey arc starting at 0.
        Dim BArc2 As Single = 3.6 * PBar
        Dim Degree As Single = 360 - BArc2
        Using PenDraw As Pen = New Pen(Color.IndianRed, 12)
            Using PenDraw2 As Pen = New Pen(Color.LightGray, 12)
                GProgress.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                ' An angle of -90 is the top of the ellipse, and positive sweeps run clockwise.
                GProgress.DrawArc(PenDraw, ADraw, -90, BArc2)
                GProgress.DrawArc(PenDraw2, ADraw, BArc2 - 90, Degree)
            End Using
        End Using
        Using EFont As Font = New Font(Me.Font.FontFamily, 25)
            Dim SText As String = PBar.ToString() & "%"
            Dim SSize As SizeF = GProgress.MeasureString(SText, EFont)
            ' The text is centred by taking half the measured string size off the rectangle's
            ' midpoint, rounded to whole pixels for Point.
            Dim SPoint As Point = New Point((ADraw.X + ADraw.Width / 2) - (SSize.Width / 2), (ADraw.Y + ADraw.Height / 2) - (SSize.Height / 2))
            GProgress.DrawString(SText, EFont, Brushes.IndianRed, SPoint)
        End Using
    End Sub

    Private Sub CircleProgress_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The 12 px inset leaves room for the 12 px pens, which extend 6 px outside the
        ' rectangle's edge.
        DrawProgress(e.Graphics, New Rectangle(12, 12, Width - 25, Height - 25), _deger)
    End Sub
End Class
End Namespace
