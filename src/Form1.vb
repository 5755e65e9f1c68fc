''' <summary>
''' Computes the output of a single linear unit at the point typed into TBwspX/TBwspY. Button1 and
''' Button2 check that their inputs are filled in, then set `params` to choose the mode: weights
''' with threshold `teta`, or a line through two points. Button3 reads that mode through
''' `Fun_params`, forms the weighted sum and passes it through a step or sigmoid activation,
''' unipolar or bipolar, chosen by the radio buttons. The result goes to LabelWart and Form2 is
''' redrawn.
''' </summary>
Public Class Form1
    Private w1, w2 As Integer
    Private teta As Integer
    Private x1, y1, x2, y2 As Integer
    Private osx, osy As Integer
    ''' <summary>
    ''' True after Button1 and False after Button2; it is False until either is clicked.
    ''' </summary>
    Private params As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (TBw1.Text = "" Or TBw2.Text = "" Or TBteta.Text = "") Then
            MsgBox("Wpisz wartosci")
            Exit Sub
        End If

        params = True
        Form2.Show()
        Form2.Refresh()
    End Sub

    Public Function Fun_params() As Boolean
        Return params
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If (TBx1.Text = "" Or TBy1.Text = "" Or TBx2.Text = "" Or TBy2.Text = "") Then
            MsgBox("Wpisz wartosci")
            Exit Sub
        End If

        params = False
        Form2.Show()
        Form2.Refresh()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim suma As Single

        If Fun_params() = True Then
            teta = CInt(TBteta.Text)
            ' Example: weights 2 and 1, point (3, 4), teta 5 give 6 + 4 - 5 = 5.
            suma = CInt(TBw1.Text) * CInt(TBwspX.Text) + CInt(TBw2.Text) * CInt(TBwspY.Text) - teta
        Else
            x1 = CInt(TBx1.Text)
            y1 = CInt(TBy1.Text)
            x2 = CInt(TBx2.Text)
            y2 = CInt(TBy2.Text)

            ' Equal x values give a vertical line, so only the x term counts.
            If x1 = x2 Then
                Dim ai As Single = -(y2 - y1)
                suma = ai * (CInt(TBwspX.Text) - x1)
            Else
                Dim b As Single

                ' (-dy, dx) is normal to the line, and b makes the sum zero at (x1, y1). Example:
                ' (0, 0) to (2, 2) at point (1, 3) gives -2 + 6 - 0 = 4.
                w1 = -(y2 - y1) : w2 = x2 - x1
                b = w1 * x1 + w2 * y1
                suma = w1 * CInt(TBwspX.Text) + w2 * CInt(TBwspY.Text) - b
            End If

        End If

        ' A sum of exactly 0 counts as 1 in both step variants.
        If RBdys.Checked = True Then
            If RBuni.Checked = True Then
                If suma >= 0 Then LabelWart.Text = "1" Else LabelWart.Text = "0"
            Else
                If suma >= 0 Then LabelWart.Text = "1" Else LabelWart.Text = "-1"
            End If
        Else
            If RBuni.Checked = True Then
                LabelWart.Text = "" & (1 / (1 + Math.Exp(-suma)))
            Else
                ' This is 2σ(suma) - 1, with range (-1, 1). A sum of 0 gives 0 here and 0.5 in the
                ' unipolar form.
                LabelWart.Text = "" & (2 / (1 + Math.Exp(-suma)) - 1)
            End If

        End If

        Form2.Show()
        Form2.Refresh()
    End Sub
End Class
