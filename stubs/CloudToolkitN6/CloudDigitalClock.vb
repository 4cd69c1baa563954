' Stand-in for the CloudToolkitN6 controls library's CloudDigitalClock, which no registry here serves:
' a clock face that paints the current time, and the date when DrawDate is set, over two gradient bands.
Namespace CloudToolkitN6

    Public Class CloudDigitalClock
        Inherits Control

        Private WithEvents RepaintTimer As New Timer With {.Interval = 200, .Enabled = True}

        Public Property ColorUpper_1 As Color
        Public Property ColorUpper_2 As Color
        Public Property ColorLower_1 As Color
        Public Property ColorLower_2 As Color
        Public Property NumberColor As Color = Color.White
        Public Property NumberFont As Font = DefaultFont
        Public Property DateColor As Color = Color.White
        Public Property DateFont As Font = DefaultFont
        Public Property DrawDate As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Private Sub RepaintTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles RepaintTimer.Tick
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim half As Integer = Height \ 2
            Dim upper As New Rectangle(0, 0, Width, half)
            Dim lower As New Rectangle(0, half, Width, Height - half)
            If upper.Height < 1 OrElse lower.Height < 1 OrElse Width < 1 Then Return
            Using upperBrush As New LinearGradientBrush(upper, ColorUpper_1, ColorUpper_2, LinearGradientMode.Vertical),
                  lowerBrush As New LinearGradientBrush(lower, ColorLower_1, ColorLower_2, LinearGradientMode.Vertical),
                  centred As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                e.Graphics.FillRectangle(upperBrush, upper)
                e.Graphics.FillRectangle(lowerBrush, lower)
                Dim now As DateTime = DateTime.Now
                Dim timeArea As Rectangle = ClientRectangle
                If DrawDate Then
                    timeArea.Height -= DateFont.Height + 4
                    Using dateBrush As New SolidBrush(DateColor)
                        e.Graphics.DrawString(now.ToLongDateString(), DateFont, dateBrush, New Rectangle(0, timeArea.Bottom, Width, DateFont.Height), centred)
                    End Using
                End If
                Using numberBrush As New SolidBrush(NumberColor)
                    e.Graphics.DrawString(now.ToLongTimeString(), NumberFont, numberBrush, timeArea, centred)
                End Using
            End Using
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then RepaintTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
