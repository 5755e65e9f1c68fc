Public Class ActivationTests
    Private ReadOnly Form1 As NAI_funkcje.Form1 = NAI_funkcje.My.Forms.Form1

    Public Sub New()
        Form1.TBw1.Text = "5" : Form1.TBw2.Text = "1" : Form1.TBteta.Text = "-2"
        Form1.TBwspX.Text = "0" : Form1.TBwspY.Text = "-1"
        Form1.RBuni.Checked = True : Form1.RBdys.Checked = True
        Form1.Show()
    End Sub

    ' Clicks "Wylicz wartosc" after "Pokaz funkcje" of one section and returns the value shown.
    Private Function Value(section As Button) As String
        section.PerformClick()
        Form1.Button3.PerformClick()
        Return Form1.LabelWart.Text
    End Function

    <Fact>
    Public Sub ValueOfTheWeightsCountsTeta()
        ' 5*0 + 1*(-1) - (-2) = 1
        Assert.Equal("1", Value(Form1.Button1))
    End Sub

    ' With W1 5, W2 1 at (0, -1) the sum is -1 - teta.
    <Theory>
    <InlineData(True, True, "-1", 1.0)>
    <InlineData(True, True, "0", 0.0)>
    <InlineData(False, True, "0", -1.0)>
    <InlineData(True, False, "-2", 0.7310585786300049)>
    <InlineData(False, False, "-2", 0.46211715726000974)>
    Public Sub KindsOfFunction(unipolar As Boolean, discrete As Boolean, teta As String, expected As Double)
        Form1.RBuni.Checked = unipolar : Form1.RBbi.Checked = Not unipolar
        Form1.RBdys.Checked = discrete : Form1.RBsig.Checked = Not discrete
        Form1.TBteta.Text = teta
        Assert.Equal(expected, CDbl(Value(Form1.Button1)), 9)
    End Sub

    ' Read through the unipolar sigmoid, the sum of the two points is
    ' -(y2 - y1)*(x - x1) + (x2 - x1)*(y - y1), positive where the chart's normal vector points.
    <Theory>
    <InlineData("0", "2", "-1", "7", "1", "-2", -1)>
    <InlineData("2", "1", "2", "4", "3", "-1", -3)>
    Public Sub ValueOfTwoPoints(x1 As String, y1 As String, x2 As String, y2 As String, x As String, y As String, sum As Double)
        Form1.TBx1.Text = x1 : Form1.TBy1.Text = y1 : Form1.TBx2.Text = x2 : Form1.TBy2.Text = y2
        Form1.TBwspX.Text = x : Form1.TBwspY.Text = y
        Form1.RBsig.Checked = True
        Assert.Equal(1 / (1 + Math.Exp(-sum)), CDbl(Value(Form1.Button2)), 9)
    End Sub
End Class
