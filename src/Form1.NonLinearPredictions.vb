' Turns the fitted coefficients shown in the ra, rb and rc text boxes into predictions. rxt_Click
' inverts the checked model to estimate X from a typed Y, and ryt_Click evaluates it forward to
' get Y from a typed X. Each handler reads its input once through InputBox, then runs independent
' If blocks, one per model check box, so each checked model with a block shows its own message
' box. The logistic blocks in both handlers derive their limit the same way from the grid's second
' column, so their forward and inverse results match. The handlers for the kuv, tkuv and ustel
' check boxes swap the equation image and trigger Button9.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Hold the typed X or Y after implicit conversion from the InputBox string. They are shared by
    ''' both handlers and overwritten by each block that uses them, so they carry nothing between
    ''' clicks.
    ''' </summary>
    Dim xdegeri, ydegeri As Decimal
    ''' <summary>
    ''' Scratch result, reassigned in every block and read only by the message box right after it.
    ''' </summary>
    Dim cvp As Double

    ''' <summary>
    ''' Solves the checked model for X from a Y the user types, using the coefficients in the ra and
    ''' rb text boxes. The Y is asked once; each model is a separate If, so every checked model shows
    ''' its own result. A cancelled or empty entry ends the prediction; a non-numeric one cannot
    ''' convert to a number and raises an exception.
    ''' </summary>
    Private Sub rxt_Click(sender As Object, e As EventArgs) Handles rxt.Click
        ' InputBox returns an empty string when the user cancels, so the next line treats cancel
        ' and a blank entry alike.
        Dim girdiY As String = InputBox("Enter Y:", "Predict X")
        If girdiY = "" Then Exit Sub
        ' This runs only when no non-linear model is checked. It inverts y = dra + drb·x as x = (y
        ' − dra)/drb. Example: dra=1, drb=2, y=7 gives 3.
        If Not (kuv.Checked OrElse tkuv.Checked OrElse ustel.Checked OrElse tustel.Checked OrElse log.Checked OrElse tlog.Checked OrElse kok.Checked OrElse kars.Checked OrElse hiper.Checked OrElse loj.Checked OrElse buyuyen.Checked OrElse sreg.Checked OrElse mmk.Checked OrElse buhar.Checked OrElse karesel.Checked OrElse geo.Checked OrElse tgeo.Checked OrElse hoerl.Checked OrElse thoerl.Checked OrElse karskare.Checked OrElse isik.Checked) Then
            MsgBox("I made a x value predict with your y value. The result is " + CStr((girdiY - Convert.ToDecimal(dra.Text)) / Convert.ToDecimal(drb.Text)), vbInformation + vbOKCancel, "Predict X")
        End If
        If kuv.Checked = True Then
            ' Inverts y = a·x^b as x = exp((ln y − ln a)/b). Example: a=2, b=3, y=16 gives exp(ln
            ' 8 / 3) = 2, matching the forward formula in ryt_Click. A y or a of zero or below
            ' makes Math.Log return -Infinity or NaN rather than throw.
            cvp = Math.Exp((Math.Log(girdiY) - Math.Log(Convert.ToDecimal(ra.Text))) / Convert.ToDecimal(rb.Text))
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If tkuv.Checked = True Then
            ' Inverts y = a·b^x as x = (ln y − ln a)/ln b. Example: a=3, b=2, y=24 gives ln 8 / ln
            ' 2 = 3.
            cvp = ((Math.Log(girdiY)) - Math.Log(Convert.ToDecimal(ra.Text))) / Math.Log(Convert.ToDecimal(rb.Text))
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If

        If ustel.Checked = True Then
            ' Inverts y = a·e^(b·x). The log of y/a is divided by b directly, with no exp.
            cvp = ((Math.Log(girdiY)) - Math.Log(Convert.ToDecimal(ra.Text))) / Convert.ToDecimal(rb.Text)
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If tustel.Checked = True Then
            ' Inverts y = a·e^(b/x) as x = b/(ln y − ln a). When y equals a, the denominator is
            ' zero.
            cvp = Convert.ToDecimal(rb.Text) / ((Math.Log(girdiY)) - Math.Log(Convert.ToDecimal(ra.Text)))
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If log.Checked = True Then
            ' Inverts y = a + b·ln x as x = exp((y − a)/b).
            cvp = Math.Exp((girdiY - Convert.ToDecimal(ra.Text)) / Convert.ToDecimal(rb.Text))
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If tlog.Checked = True Then
            ' Inverts y = 1/(a + b·ln x) by taking 1/y first, then the log-model inverse.
            cvp = Math.Exp(((1 / (girdiY)) - Convert.ToDecimal(ra.Text)) / Convert.ToDecimal(rb.Text))
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If kok.Checked = True Then
            ' Inverts y = a·b^(1/x) as x = ln b/(ln y − ln a). Example: a=1, b=8, y=2 gives ln 8 /
            ' ln 2 = 3.
            cvp = Math.Log(Convert.ToDecimal(rb.Text)) / ((Math.Log(girdiY)) - Math.Log(Convert.ToDecimal(ra.Text)))
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If kars.Checked = True Then
            ' Inverts y = 1/(a + b·x) as x = (1/y − a)/b.
            cvp = ((1 / girdiY) - Convert.ToDecimal(ra.Text)) / Convert.ToDecimal(rb.Text)
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If hiper.Checked = True Then
            ' Inverts y = a + b/x as x = b/(y − a).
            cvp = Convert.ToDecimal(rb.Text) / (girdiY - Convert.ToDecimal(ra.Text))
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If loj.Checked = True Then
            ydegeri = girdiY
            LojL = 0
            ' The limit L is the largest value in the second grid column (Y) plus 100. The loop
            ' leaves out the last row, which is the new-entry row when the grid allows adding rows.
            ' If no value is above 0, L stays 0 and becomes 100.
            For i As Integer = 0 To DataGridView1.RowCount - 2

                If LojL < DataGridView1.Rows(i).Cells(1).Value Then
                    LojL = DataGridView1.Rows(i).Cells(1).Value
                End If

            Next
            LojL = LojL + 100
            ' Inverts y = L/(1 + e^(a+b·x)) as x = (ln(L/y − 1) − a)/b. The text boxes are
            ' converted implicitly. The formula needs 0 < y < L; otherwise the log argument is
            ' zero or negative. Example: L=200, y=100 gives ln 1 = 0, so x = −a/b.
            cvp = (Math.Log((LojL / ydegeri) - 1) - ra.Text) / rb.Text

            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")

        End If
        If buyuyen.Checked = True Then
            ydegeri = girdiY
            ' Inverts y = e^(a+b·x) as x = (ln y − a)/b.
            cvp = (Math.Log(ydegeri) - ra.Text) / rb.Text
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If sreg.Checked = True Then
            ydegeri = girdiY
            ' Inverts y = e^(a + b/x) as x = b/(ln y − a).
            cvp = rb.Text / (Math.Log(ydegeri) - ra.Text)
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
        If mmk.Checked = True Then
            ydegeri = girdiY
            ' Inverts y = a·x/(b + x) as x = y·b/(a − y). Example: a=10, b=2, y=5 gives 10/5 = 2,
            ' and the forward formula gives 10·2/4 = 5. A y equal to a divides by zero.
            cvp = ydegeri * rb.Text / (ra.Text - ydegeri)
            MsgBox("I made a x value predict with your y value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict X")
        End If
    End Sub


    ''' <summary>
    ''' Evaluates each checked model at a typed X, using the same coefficient boxes as rxt_Click.
    ''' Cancel or blank input ends it the same way. There is no block for the linear dra/drb case.
    ''' </summary>
    Private Sub ryt_Click(sender As Object, e As EventArgs) Handles ryt.Click
        Dim girdiX As String = InputBox("Enter X:", "Predict Y")
        If girdiX = "" Then Exit Sub
        ' girdiX is a string and is converted implicitly where Math.Pow, Math.Exp or Math.Log take
        ' it as a Double, so non-numeric text raises a conversion exception here.
        If kuv.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(Math.Pow(girdiX, Convert.ToDecimal(rb.Text)) * Convert.ToDecimal(ra.Text)), vbInformation + vbOKCancel, "Predict Y")
        End If
        If tkuv.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(Math.Pow(Convert.ToDecimal(rb.Text), girdiX) * Convert.ToDecimal(ra.Text)), vbInformation + vbOKCancel, "Predict Y")
        End If
        If ustel.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(Math.Exp(Convert.ToDecimal(rb.Text) * girdiX) * Convert.ToDecimal(ra.Text)), vbInformation + vbOKCancel, "Predict Y")
        End If
        If tustel.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(Math.Exp(Convert.ToDecimal(rb.Text) / girdiX) * Convert.ToDecimal(ra.Text)), vbInformation + vbOKCancel, "Predict Y")
        End If
        If log.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(Convert.ToDecimal(rb.Text) * Math.Log(girdiX) + Convert.ToDecimal(ra.Text)), vbInformation + vbOKCancel, "Predict Y")
        End If
        If tlog.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(1 / (Convert.ToDecimal(rb.Text) * Math.Log(girdiX) + Convert.ToDecimal(ra.Text))), vbInformation + vbOKCancel, "Predict Y")
        End If
        If kok.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(Math.Pow(Convert.ToDecimal(rb.Text), 1 / girdiX) * Convert.ToDecimal(ra.Text)), vbInformation + vbOKCancel, "Predict Y")
        End If
        If kars.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(1 / (Convert.ToDecimal(rb.Text) * girdiX + Convert.ToDecimal(ra.Text))), vbInformation + vbOKCancel, "Predict Y")
        End If
        If hiper.Checked = True Then
            MsgBox("I made a y value predict with your x value. The result is " + CStr(Convert.ToDecimal(rb.Text) * (1 / girdiX) + Convert.ToDecimal(ra.Text)), vbInformation + vbOKCancel, "Predict Y")
        End If
        If buhar.Checked = True Then
            xdegeri = girdiX
            ' Computes y = exp(a + b/x + c·ln x). Because the right operand is already numeric,
            ' the + with ra.Text adds numbers rather than joining strings.
            cvp = Math.Exp(ra.Text + (rb.Text / xdegeri) + rc.Text * Math.Log(xdegeri))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If karesel.Checked = True Then
            xdegeri = girdiX
            ' Computes the quadratic a + b·x + c·x². Example: a=1, b=2, c=3, x=2 gives 1 + 4 + 12
            ' = 17.
            cvp = ra.Text + rb.Text * xdegeri + rc.Text * Math.Pow(xdegeri, 2)
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If geo.Checked = True Then
            xdegeri = girdiX
            ' Computes y = a·x^(b·x). The exponent grows with x, so results can quickly reach
            ' Infinity.
            cvp = ra.Text * Math.Pow(xdegeri, (rb.Text * xdegeri))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If tgeo.Checked = True Then
            xdegeri = girdiX
            ' Computes y = a·x^(b/x). A negative x with a non-integer exponent makes Math.Pow
            ' return NaN.
            cvp = ra.Text * Math.Pow(xdegeri, rb.Text / xdegeri)
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If hoerl.Checked = True Then
            xdegeri = girdiX
            ' Computes y = a·b^x·x^c.
            cvp = ra.Text * Math.Pow(rb.Text, xdegeri) * Math.Pow(xdegeri, rc.Text)
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If thoerl.Checked = True Then
            xdegeri = girdiX
            ' Computes y = a·b^(1/x)·x^c, the same as the previous model but with 1/x in b's
            ' exponent.
            cvp = ra.Text * (Math.Pow(rb.Text, (1 / xdegeri)) * Math.Pow(xdegeri, rc.Text))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If karskare.Checked = True Then
            xdegeri = girdiX
            ' Computes y = 1/(a + b·x + c·x²), the reciprocal of the quadratic above.
            cvp = 1 / (ra.Text + (rb.Text * xdegeri + Math.Pow(xdegeri, 2) * rc.Text))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If isik.Checked = True Then
            xdegeri = girdiX
            ' Computes y = a + b·x + c/x². An x of zero makes the last term infinite.
            cvp = ra.Text + (rb.Text * xdegeri + rc.Text / Math.Pow(xdegeri, 2))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If mmk.Checked = True Then
            xdegeri = girdiX
            ' Forward form of the model that rxt_Click inverts in its mmk block.
            cvp = ra.Text * xdegeri / (rb.Text + xdegeri)
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If loj.Checked = True Then
            xdegeri = girdiX
            LojL = 0
            For i As Integer = 0 To DataGridView1.RowCount - 2

                If LojL < DataGridView1.Rows(i).Cells(1).Value Then
                    LojL = DataGridView1.Rows(i).Cells(1).Value
                End If

            Next
            LojL = LojL + 100
            ' Computes y = L/(1 + e^(a+b·x)). L is found as in rxt_Click, largest grid Y plus 100,
            ' so the two directions round-trip.
            cvp = LojL / (1 + Math.Exp(ra.Text + (rb.Text * xdegeri)))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If buyuyen.Checked = True Then
            xdegeri = girdiX
            ' Computes y = e^(a + b·x), the forward form of the buyuyen inverse.
            cvp = Math.Exp(ra.Text + (rb.Text * xdegeri))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If
        If sreg.Checked = True Then
            xdegeri = girdiX
            ' Computes y = e^(a + b/x), the forward form of the sreg inverse.
            cvp = Math.Exp(ra.Text + (rb.Text / xdegeri))
            MsgBox("I made a y value predict with your x value. The result is " + CStr(cvp), vbInformation + vbOKCancel, "Predict Y")
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the box is checked and when it is cleared, so the image is
    ''' replaced either way. PerformClick raises Button9's click only while the button is enabled,
    ''' so after the first run it has effect only if other code enables Button9 again.
    ''' </summary>
    Private Sub kuv_CheckedChanged(sender As Object, e As EventArgs) Handles kuv.CheckedChanged
        PictureBox2.Image = My.Resources.KuvvetDenklemi
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    ''' <summary>
    ''' Same sequence as the kuv handler, with the image for the tkuv model.
    ''' </summary>
    Private Sub tkuv_CheckedChanged(sender As Object, e As EventArgs) Handles tkuv.CheckedChanged
        PictureBox2.Image = My.Resources.TersKuvvetDenklemi
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    ''' <summary>
    ''' Same sequence as the kuv handler, with the image for the ustel model.
    ''' </summary>
    Private Sub ustel_CheckedChanged(sender As Object, e As EventArgs) Handles ustel.CheckedChanged
        PictureBox2.Image = My.Resources.UstelDenklem
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub


End Class
