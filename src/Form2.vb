''' <summary>
''' Draws a coordinate plot of one straight line on the form's surface at each repaint, reading
''' every input from Form1's text boxes and option state. Paint draws the axes first, and osX and
''' osY then store the unit counts ilX and ilY. InitSkala turns those counts into the shared w, h,
''' skalaX and skalaY, so every plotting routine must run after both axis calls. The line comes
''' either from coefficients (w1·x + w2·y = teta) or from two points, drawn as one segment or as red
''' dots one unit apart. A blue perpendicular segment and green point markers are added, and each
''' step gets its own Graphics from CreateGraphics.
''' </summary>
Public Class Form2

    Private g As Graphics
    Dim ilX As Integer   ' liczba pikseli na osi X
    Dim ilY As Integer   ' liczba pikseli na osi Y
    Dim skalaX As Single ' Piksele/kratka
    Dim skalaY As Single
    Dim h, w As Single

    Private Sub Form2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        RysujWykres()
        ' The entered extent is doubled so the axis runs symmetrically, e.g. 5 gives ilX = 10,
        ' covering -5 to 5.
        osX(2 * CInt(Form1.TBprzedX.Text), CInt(Form1.TBskokX.Text))
        osY(2 * CInt(Form1.TBprzedY.Text), CInt(Form1.TBskokY.Text))

        If Form1.Fun_params Then
            If Form1.RBliniowy.Checked Then ' równanie liniowe
                WykresParams(CInt(Form1.TBw1.Text), CInt(Form1.TBw2.Text), CInt(Form1.TBteta.Text))
            Else 'równanie parametryczne
                WykresParamsP(CInt(Form1.TBw1.Text), CInt(Form1.TBw2.Text), CInt(Form1.TBteta.Text))
            End If
            Wektor(CInt(Form1.TBw1.Text), CInt(Form1.TBw2.Text), CInt(Form1.TBteta.Text))
        Else
            If Form1.RBliniowy.Checked Then
                WykresPkt(CInt(Form1.TBx1.Text), CInt(Form1.TBy1.Text), CInt(Form1.TBx2.Text), CInt(Form1.TBy2.Text))
            Else
                WykresPktP(CInt(Form1.TBx1.Text), CInt(Form1.TBy1.Text), CInt(Form1.TBx2.Text), CInt(Form1.TBy2.Text))
            End If
            PunktWb(CInt(Form1.TBx1.Text), CInt(Form1.TBy1.Text))
            PunktWb(CInt(Form1.TBx2.Text), CInt(Form1.TBy2.Text))
            Wektor(CInt(Form1.TBx1.Text), CInt(Form1.TBy1.Text), CInt(Form1.TBx2.Text), CInt(Form1.TBy2.Text))
        End If

        ' The extra green point is drawn only when both of its fields are non-empty, since CInt of
        ' an empty string would throw.
        If Form1.TBwspX.Text <> "" And Form1.TBwspY.Text <> "" Then
            PunktWb(CInt(Form1.TBwspX.Text), CInt(Form1.TBwspY.Text))
        End If

    End Sub

    Function fun_h() As Integer
        Return Me.Height
    End Function

    Function fun_w() As Integer
        ' The drawing width is 20 pixels narrower than the form, while the height is used whole.
        Return Me.Width - 20
    End Function

    Sub InitSkala()

        w = fun_w() : h = fun_h()
        ' Pixels per unit, e.g. w = 400 and ilX = 10 give 40; ilX and ilY are set by osX and osY,
        ' so Paint calls those first.
        skalaX = w / ilX
        skalaY = h / ilY

    End Sub

    Private Sub RysujWykres()
        g = CreateGraphics()
        Dim width, height As Single
        Dim procent As Single
        width = fun_w()
        height = fun_h()
        procent = 20
        ' osie i strzałki
        g.DrawLine(Pens.Black, 0, height / 2, width, height / 2)
        ' Each arrowhead is two strokes to the axis tip from points one twentieth of the size back
        ' and sideways.
        g.DrawLine(Pens.Black, width - width / procent, height / 2 - height / procent, width, height / 2)
        g.DrawLine(Pens.Black, width - width / procent, height / 2 + height / procent, width, height / 2)
        g.DrawLine(Pens.Black, width / 2, 0, width / 2, height)
        g.DrawLine(Pens.Black, width / 2 - width / procent, height / procent, width / 2, 0)
        g.DrawLine(Pens.Black, width / 2 + width / procent, height / procent, width / 2, 0)
        ' oznaczenia osi
        g.DrawString("X", Font, Brushes.Black, width - width / procent, height / 2 + width / procent)
        g.DrawString("Y", Font, Brushes.Black, width / 2 - width / procent, width / procent)
    End Sub

    Private Sub osX(ByVal pilX As Integer, ByVal skokX As Integer)

        g = CreateGraphics()

        Dim width, height, i As Single

        ' An odd count is rounded up so the middle tick lands on a whole unit, e.g. 7 becomes 8
        ' and labels run -4 to 4.
        If pilX Mod 2 = 1 Then pilX += 1
        ilX = pilX ' liczba pikseli na osi

        width = fun_w()
        height = fun_h()
        i = 0

        ' Ticks are drawn only for a positive skokX; with 0 the loop would never end.
        While skokX > 0 And i <= ilX
            g.DrawLine(Pens.Black, width * i / ilX, height / 2 - 5, width * i / ilX, height / 2 + 5)
            ' Labels subtract half the count, so the leftmost tick (i = 0) reads -ilX/2 and the
            ' centre reads 0.
            g.DrawString("" & i - (ilX / 2), Font, Brushes.Black, width * i / ilX, height / 2 + 5)
            i += skokX
        End While

    End Sub

    Private Sub osY(ByVal pilY As Integer, ByVal skokY As Integer) ' Dla kartki pion

        g = CreateGraphics()

        Dim width, height, i As Single

        If pilY Mod 2 = 1 Then pilY += 1
        ilY = pilY

        width = fun_w()
        height = fun_h()
        i = 0

        While skokY > 0 And i <= ilY
            g.DrawLine(Pens.Black, width / 2 - 5, height * i / ilY, width / 2 + 5, height * i / ilY)
            ' The label is negated because screen Y grows downward: the top tick (i = 0) reads
            ' ilY/2.
            g.DrawString("" & -(i - (ilY / 2)), Font, Brushes.Black, width / 2 + 5, height * i / ilY)
            i += skokY
        End While

    End Sub

    ' Wektory

    Private Sub PunktWk(ByVal x As Single, ByVal y As Single) 'Punkt na ekranie
        g = CreateGraphics()
        InitSkala()

        ' Maps a math point to the screen: the x offset from the centre is added and the y offset
        ' subtracted, then a 5-by-5 square is filled, shifted 2 pixels left.
        g.FillRectangle(Brushes.Red, w / 2 + x * skalaX - 2, h / 2 - y * skalaY, 5, 5)
    End Sub

    Private Sub PunktWb(ByVal x As Single, ByVal y As Single) 'Punkt na ekranie
        g = CreateGraphics()
        InitSkala()

        g.FillRectangle(Brushes.Green, w / 2 + x * skalaX - 2, h / 2 - y * skalaY, 5, 5)
    End Sub

    Private Sub WykresParams(ByVal w1 As Single, ByVal w2 As Single, ByVal teta As Single)

        g = CreateGraphics()
        InitSkala()

        ' Writes the equation as text near the bottom centre.
        g.DrawString(w1 & "x+" & w2 & "y=" & teta, Font, Brushes.Green, w / 2, h - h / 7)

        Dim x1, x2, y1, y2, xn As Single
        ' With w2 = 0 the line is vertical at x = teta / w1.
        If w2 = 0 Then ' rysowanie prostej pionowej
            ' Formatting to "00.00" and converting back rounds the value to two decimals.
            xn = CDbl(Format(teta / w1, "00.00"))
            g.DrawLine(Pens.Red, w / 2 + xn * skalaX, 0, w / 2 + xn * skalaX, h)
        Else
            ' The endpoints are the axis limits, so the segment spans the whole visible X range.
            x1 = -ilX / 2
            x2 = ilX / 2
            ' Format rounds to two decimals before scaling, e.g. w1 = 1, w2 = 3, teta = -1, x1 = -5
            ' gives 1.33.
            y1 = Format((-w1 * x1 + teta) / w2, "00.00") * skalaY
            y2 = Format((-w1 * x2 + teta) / w2, "00.00") * skalaY
            g.DrawLine(Pens.Red, w / 2 + (x1 * skalaX), h / 2 - y1, ((w / 2) + (x2 * skalaX)), h / 2 - y2)
        End If

    End Sub

    Private Sub WykresParamsP(ByVal w1 As Single, ByVal w2 As Single, ByVal teta As Single)

        g = CreateGraphics()

        InitSkala()
        g.DrawString(w1 & "x+" & w2 & "y=" & teta, Font, Brushes.Green, w / 2, h - h / 7)

        Dim x, y, xn As Single

        ' For a vertical line, a dot is placed at every whole y between the limits, e.g. ilY = 10
        ' gives 11 dots from -5 to 5.
        If w2 = 0 Then
            xn = CDbl(Format(teta / w1, "00.00"))
            Dim _y1 As Single = -ilY / 2
            Dim _y2 As Single = ilY / 2
            y = _y1
            While y <= _y2
                PunktWk(xn, y)
                y += 1

            End While
        Else
            x = -ilX / 2
            While x <= (ilX / 2)

                ' Each whole x from -ilX/2 to ilX/2 gets one dot at its rounded y.
                y = CDbl(Format((-w1 * x + teta) / w2, "00.00"))
                PunktWk(x, y)

                x += 1
            End While
        End If
    End Sub

    Private Sub WykresPkt(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)

        g = CreateGraphics()

        Dim _x1, _x2, _y1, _y2, wspa As Single
        InitSkala()
        ' Equal x coordinates mean a vertical line through x1 across the full height.
        If x1 = x2 Then
            g.DrawLine(Pens.Red, w / 2 + x1 * skalaX, 0, w / 2 + x1 * skalaX, h)
        Else
            _x1 = -ilX / 2
            _x2 = ilX / 2
            ' The slope is rounded before use, e.g. points (1,1) and (4,3) give 0.67; at _x1 = -5
            ' the left end is 0.67·(-6) + 1 = -3.02.
            wspa = Format((y2 - y1) / (x2 - x1), "00.00")
            _y1 = Format(wspa * (_x1 - x1) + y1, "00.00") * skalaY
            _y2 = Format(wspa * (_x2 - x1) + y1, "00.00") * skalaY
            g.DrawLine(Pens.Red, w / 2 + _x1 * skalaX, h / 2 - _y1, w / 2 + _x2 * skalaX, h / 2 - _y2)
        End If

    End Sub

    Private Sub WykresPktP(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        Dim _x1, wspa, _y1 As Single

        g = CreateGraphics()

        InitSkala()

        If x1 = x2 Then
            Dim yPocz As Single = -ilY / 2
            Dim yKon As Single = ilY / 2
            Dim y As Single = yPocz
            While y <= yKon
                PunktWk(x1, y)
                y += 1
            End While
        Else
            _x1 = -ilX / 2
            ' Swapping both differences gives the same slope as (y2 - y1) / (x2 - x1).
            wspa = Format((y1 - y2) / (x1 - x2), "00.00")

            While _x1 <= ilX / 2
                _y1 = CDbl(Format(wspa * (_x1 - x1) + y1, "00.00"))
                PunktWk(_x1, _y1)
                _x1 += 1
            End While
        End If

    End Sub

    Private Sub Wektor(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
        g = CreateGraphics()

        InitSkala()

        If x1 = x2 Then
            ' For a vertical line the marker is horizontal at y = 3, starting at x1 with signed
            ' length y1 - y2.
            g.DrawLine(Pens.Blue, w / 2 + x1 * skalaX, h / 2 - 3 * skalaY, w / 2 + (x1 + (y1 - y2)) * skalaX, h / 2 - 3 * skalaY)
        Else
            Dim dx As Single = x1 - x2
            Dim dy As Single = y1 - y2
            ' The offset (dy, -dx) is the point-to-point direction turned 90 degrees at the same
            ' length, e.g. (0,0) and (2,1) give dx = -2, dy = -1, so the segment ends at (-1, 2).
            g.DrawLine(Pens.Blue, w / 2 + x1 * skalaX, h / 2 - y1 * skalaY, w / 2 + (x1 + dy) * skalaX, h / 2 - (y1 - dx) * skalaY)
        End If
    End Sub

    Private Sub Wektor(ByVal w1 As Single, ByVal w2 As Single, ByVal teta As Single)
        g = CreateGraphics()

        ' jn and jm are computed here directly and equal skalaX and skalaY.
        Dim width, height, jn, jm As Single

        width = fun_w()
        height = fun_h()
        jn = width / ilX
        jm = height / ilY

        If w2 <> 0 Then 'równanie liniowe, nie prosta pionowa

            ' The start point sits at screen offset -teta / w2, i.e. at math point (0, teta / w2)
            ' on the Y axis.
            teta = -teta / w2 * jm
            ' The segment's offset is (w1, w2), the line's normal, e.g. w1 = 1, w2 = 2, teta = 4
            ' draws from (0, 2) to (1, 4).
            g.DrawLine(Pens.Blue, width / 2, height / 2 + (teta), width / 2 + w1 * jn, height / 2 + teta - w2 * jm)
        Else 'Prosta pionowa 
            ' For a vertical line the marker is horizontal at y = 3, starting at x = teta / w1
            ' with length w1.
            Dim xn As Single = CDbl(Format(teta / w1, "00.00"))
            g.DrawLine(Pens.Blue, width / 2 + xn * jn, height / 2 - 3 * jm, width / 2 + (xn + w1) * jn, height / 2 - 3 * jm)
        End If
    End Sub

    Private Sub Form2_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ClientSizeChanged
        ' Refresh repaints at once, so the whole plot is redrawn at the new size.
        Me.Refresh()
    End Sub

End Class
