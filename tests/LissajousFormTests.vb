' The window's jobs, through LissajousForm as the program shows it; the canvas is read back
' with DrawToBitmap and looked at where the figure, the axes or the dot must or must not be.
Public Class LissajousFormTests
    Private Shared ReadOnly Gray As Color = Color.FromArgb(128, 128, 128)
    Private Shared ReadOnly Red As Color = Color.FromArgb(255, 0, 0)
    Private Shared ReadOnly Blue As Color = Color.FromArgb(0, 0, 255)

    Private Shared Function Canvas(ByVal f As Global.Lissajous.LissajousForm) As Bitmap
        Dim b As New Bitmap(f.doek.Width, f.doek.Height)
        f.doek.DrawToBitmap(b, New Rectangle(0, 0, b.Width, b.Height))
        Return b
    End Function

    ' Whether a pixel of the colour lies within 2 px of the logical point (x, y) in -1.2..1.2.
    Private Shared Function Near(ByVal b As Bitmap, ByVal f As Global.Lissajous.LissajousForm, ByVal x As Double, ByVal y As Double, ByVal c As Color) As Boolean
        Dim border As Integer = (f.doek.Width - f.doek.ClientSize.Width) \ 2
        Dim px As Integer = border + CInt((x + 1.2) * f.doek.ClientSize.Width / 2.4)
        Dim py As Integer = border + CInt((1.2 - y) * f.doek.ClientSize.Height / 2.4)
        For dx As Integer = -2 To 2
            For dy As Integer = -2 To 2
                If b.GetPixel(px + dx, py + dy).ToArgb() = c.ToArgb() Then Return True
            Next
        Next
        Return False
    End Function

    Private Shared Function BluePixels(ByVal b As Bitmap) As List(Of Point)
        Dim found As New List(Of Point)
        For x As Integer = 0 To b.Width - 1
            For y As Integer = 0 To b.Height - 1
                If b.GetPixel(x, y).ToArgb() = Blue.ToArgb() Then found.Add(New Point(x, y))
            Next
        Next
        Return found
    End Function

    Private Shared Function Shown() As Global.Lissajous.LissajousForm
        Dim f As New Global.Lissajous.LissajousForm()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartShowsTheDiagonalOnAWhiteCanvasWithRedAxes()
        Using f As Global.Lissajous.LissajousForm = Shown()
            Dim b As Bitmap = Canvas(f)
            Assert.True(Near(b, f, 0.5, 0.5, Gray))
            Assert.True(Near(b, f, -0.8, -0.8, Gray))
            Assert.False(Near(b, f, 0.5, -0.5, Gray))
            Assert.True(Near(b, f, 0.0, 1.0, Red))
            Assert.True(Near(b, f, -1.0, 0.0, Red))
            Assert.True(Near(b, f, 0.6, -0.6, Color.White))
            Assert.Empty(BluePixels(b))
            Assert.True(f.Button1.Enabled)
            Assert.False(f.Button2.Enabled)
        End Using
    End Sub

    ' One case per group of the window: hf2 gives x = sin 2t, y = sin t, through (1, 0.707);
    ' vf2 gives x = sin t, y = sin 2t, through (0.707, 1); 90 degrees (gr3) gives the unit
    ' circle, through (0.866, 0.5). None of them passes the diagonal's (0.5, 0.5).
    <Theory>
    <InlineData("hf2", 1.0, 0.7071)>
    <InlineData("vf2", 0.7071, 1.0)>
    <InlineData("gr3", 0.866, 0.5)>
    Public Sub ChoosingAValueRedrawsTheFigure(ByVal button As String, ByVal x As Double, ByVal y As Double)
        Using f As Global.Lissajous.LissajousForm = Shown()
            DirectCast(f.Controls.Find(button, True)(0), System.Windows.Forms.RadioButton).PerformClick()
            Dim b As Bitmap = Canvas(f)
            Assert.True(Near(b, f, x, y, Gray))
            Assert.False(Near(b, f, 0.5, 0.5, Gray))
        End Using
    End Sub

    <Fact>
    Public Sub StartRunsTheDotAlongTheFigure()
        Using f As Global.Lissajous.LissajousForm = Shown()
            f.Button1.PerformClick()
            Assert.False(f.Button1.Enabled)
            Assert.True(f.Button2.Enabled)
            Dim first As List(Of Point) = BluePixels(Canvas(f))
            Assert.NotEmpty(first)
            Dim threads As New List(Of Integer)
            AddHandler f.doek.Invalidated, Sub(s, e) threads.Add(System.Threading.Thread.CurrentThread.ManagedThreadId)
            ' The window's own thread takes the ticks from its message loop, as Application.Run would.
            Dim until As Date = Date.Now.AddMilliseconds(550)
            While Date.Now < until
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(10)
            End While
            Assert.NotEmpty(threads)
            Assert.All(threads, Sub(id) Assert.Equal(System.Threading.Thread.CurrentThread.ManagedThreadId, id))
            Dim later As List(Of Point) = BluePixels(Canvas(f))
            Assert.NotEmpty(later)
            ' The dot starts at point 0, the origin, and has moved up the diagonal since.
            Assert.True(later.Average(Function(p) p.X) > first.Average(Function(p) p.X) + 2)
            Assert.True(later.Average(Function(p) p.Y) < first.Average(Function(p) p.Y) - 2)
            f.Button2.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub StopHaltsTheTimerAndHidesTheDot()
        Using f As Global.Lissajous.LissajousForm = Shown()
            f.Button1.PerformClick()
            f.Button2.PerformClick()
            Assert.True(f.Button1.Enabled)
            Assert.False(f.Button2.Enabled)
            Assert.Empty(BluePixels(Canvas(f)))
        End Using
    End Sub
End Class
