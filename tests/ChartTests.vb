' The chart draws the line w1*x + w2*y = teta (so the defaults 5, 1, -2 give y = -5x - 2) and the
' line through p1 and p2, each with its normal vector.
Public Class ChartTests
    Private ReadOnly Form1 As NAI_funkcje.Form1 = NAI_funkcje.My.Forms.Form1
    Private ReadOnly Form2 As NAI_funkcje.Form2 = NAI_funkcje.My.Forms.Form2
    Private ReadOnly Red As Func(Of Color, Boolean) = Function(c) c.R > 200 And c.G < 80 And c.B < 80
    Private ReadOnly Green As Func(Of Color, Boolean) = Function(c) c.G > 100 And c.R < 60 And c.B < 60
    Private ReadOnly Blue As Func(Of Color, Boolean) = Function(c) c.B > 200 And c.R < 80 And c.G < 80

    Public Sub New()
        Form1.TBw1.Text = "5" : Form1.TBw2.Text = "1" : Form1.TBteta.Text = "-2"
        Form1.TBx1.Text = "0" : Form1.TBy1.Text = "-3" : Form1.TBx2.Text = "1" : Form1.TBy2.Text = "-2"
        Form1.RBliniowy.Checked = True
        Form1.Show()
        Form2.Size = New Size(300, 300)
    End Sub

    ' Clicks the buttons in turn and copies what Form2 shows from the screen.
    Private Function Drawn(ParamArray buttons() As Button) As Bitmap
        For Each button In buttons
            button.PerformClick()
        Next
        For i = 1 To 10 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
        Dim shot As New Bitmap(Form2.ClientSize.Width, Form2.ClientSize.Height)
        Using g = Graphics.FromImage(shot)
            g.CopyFromScreen(Form2.PointToScreen(Point.Empty), Point.Empty, shot.Size)
        End Using
        Return shot
    End Function

    ' Whether a pixel of the colour lies at the chart point (x, y), scaled as Form2 scales it.
    Private Function Near(shot As Bitmap, x As Double, y As Double, colour As Func(Of Color, Boolean)) As Boolean
        Dim w = Form2.Width - 20, h = Form2.Height
        Dim px = CInt(w / 2 + x * w / (2 * CInt(Form1.TBprzedX.Text)))
        Dim py = CInt(h / 2 - y * h / (2 * CInt(Form1.TBprzedY.Text)))
        For i = Math.Max(px - 3, 0) To Math.Min(px + 3, shot.Width - 1)
            For j = Math.Max(py - 3, 0) To Math.Min(py + 6, shot.Height - 1)
                If colour(shot.GetPixel(i, j)) Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub ParametersButtonDrawsTheLineOfTheWeights()
        Dim shot = Drawn(Form1.Button2, Form1.Button1)
        Assert.True(Near(shot, -1, 3, Red) And Near(shot, 1, -7, Red) And Near(shot, 2.5, -1.5, Blue))
        Assert.False(Near(shot, -3, -6, Red) Or Near(shot, 5, 2, Red) Or Near(shot, -1, 7, Red))
    End Sub

    <Fact>
    Public Sub TwoPointsButtonDrawsTheLineThroughThePoints()
        Dim shot = Drawn(Form1.Button1, Form1.Button2)
        Assert.True(Near(shot, -3, -6, Red) And Near(shot, 5, 2, Red) And Near(shot, 0, -3, Green))
        Assert.False(Near(shot, -1, 3, Red) Or Near(shot, 1, -7, Red))
        ' The normal vector starts at p1 and ends at p1 + (y1 - y2, x2 - x1) = (-1, -2).
        Assert.True(Near(shot, -0.5, -2.5, Blue))
    End Sub

    <Fact>
    Public Sub VerticalLines()
        Form1.TBw1.Text = "2" : Form1.TBw2.Text = "0" : Form1.TBteta.Text = "-4"
        Dim shot = Drawn(Form1.Button1)
        Assert.True(Near(shot, -2, -6, Red) And Near(shot, -2, 6, Red))
        Assert.False(Near(shot, 2, -6, Red) Or Near(shot, -4, 6, Red))

        Form1.TBx1.Text = "-3" : Form1.TBy1.Text = "1" : Form1.TBx2.Text = "-3" : Form1.TBy2.Text = "4"
        shot = Drawn(Form1.Button2)
        Assert.True(Near(shot, -3, -6, Red) And Near(shot, -3, 8, Red))
        Assert.False(Near(shot, 3, -6, Red) Or Near(shot, 0, 8, Red))
    End Sub

    ' A step of 0 leaves the axis without ticks. The clicks run on a thread of their own, with its
    ' own forms, so that a hang fails the test instead of stopping the run.
    <Fact>
    Public Sub StepOfZeroDoesNotHang()
        Dim clicks As New Threading.Thread(
            Sub()
                NAI_funkcje.My.Forms.Form1.TBskokX.Text = "0"
                NAI_funkcje.My.Forms.Form1.Show()
                NAI_funkcje.My.Forms.Form1.Button1.PerformClick()
                Application.DoEvents()
            End Sub) With {.IsBackground = True}
        clicks.SetApartmentState(Threading.ApartmentState.STA)
        clicks.Start()
        Assert.True(clicks.Join(10000))
    End Sub

    <Fact>
    Public Sub DottedModeDrawsADotAtEachWholeX()
        Form1.RBpunktowy.Checked = True
        Dim shot = Drawn(Form1.Button1)
        Assert.True(Near(shot, 0, -2, Red) And Near(shot, 1, -7, Red))
        Assert.False(Near(shot, 0.5, -4.5, Red))
    End Sub
End Class
