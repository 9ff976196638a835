' Fits a least-squares line Y = a + b·X from the totals and means shown in text boxes (n, Σx, Σy,
' Σx², Σy², Σxy, x̄, ȳ). It writes the slope, intercept, r², r, the equation and an interpretation
' sentence into labels, then enables the two prediction buttons. Those prediction handlers read
' the slope and intercept back from drb.Text and dra.Text, so RegDenk_Click must run before them.
' The three fields carry intermediate values between steps of RegDenk_Click.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim xgicik As Decimal
    Dim ygicik As Decimal
    Dim drbninisareti As Decimal

    Private Sub RegDenk_Click(sender As Object, e As EventArgs) Handles RegDenk.Click
        ' At least three points are required before any result is computed.
        If n.Text <= 2 Then
            MsgBox("If you want to make a calculate, you must enter more data.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "Data Count is not Enough!")
        Else
            xtahmin.Enabled = True
            ytahmin.Enabled = True
            ' Spread of X, Σx² − n·x̄²; for x = 1, 2, 3 this is 14 − 3·4 = 2.
            xgicik = (Convert.ToDecimal(xkare.Text) - (Convert.ToDecimal(n.Text) * (Convert.ToDecimal(xort.Text) ^ 2)))
            ygicik = (Convert.ToDecimal(ykare.Text) - (Convert.ToDecimal(n.Text) * (Convert.ToDecimal(yort.Text) ^ 2)))
            ' Slope b = (nΣxy − ΣxΣy) / (nΣx² − (Σx)²); for x = 1, 2, 3 and y = 2, 4, 6 this is
            ' (84 − 72) / (42 − 36) = 2.
            drb.Text = ((Convert.ToDecimal(n.Text) * Convert.ToDecimal(xy.Text) - (Convert.ToDecimal(sadex.Text) * Convert.ToDecimal(sadey.Text))) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xkare.Text) - (Convert.ToDecimal(sadex.Text) ^ 2)))
            ' Intercept a = ȳ − b·x̄, here 4 − 2·2 = 0.
            dra.Text = (Convert.ToDecimal(yort.Text) - (Convert.ToDecimal(drb.Text) * Convert.ToDecimal(xort.Text)))
            ' The square root taken for r loses the sign, so the slope's sign is kept here and
            ' reapplied.
            If Convert.ToDecimal(drb.Text) < 0 Then
                drbninisareti = -1
            Else
                drbninisareti = +1
            End If
            ' A zero Y spread would divide by zero below; slope and intercept stay displayed.
            If ygicik = 0 Then
                MsgBox("All Y values are equal, so r² cannot be calculated.", MsgBoxStyle.Exclamation, "Equal Y Values")
                Exit Sub
            End If
            ' r² = Sxy² / (Sxx·Syy); in the example (28 − 24)² / (2·8) = 1.
            drrkare.Text = (((Convert.ToDecimal(xy.Text) - (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xort.Text) * Convert.ToDecimal(yort.Text))) ^ 2) / (xgicik * ygicik))
            drr.Text = (Convert.ToDecimal(drrkare.Text) ^ 0.5) * drbninisareti
            drdenklem.Text = "Y= " & dra.Text & " + " & drb.Text & " * X"
            drrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * drrkare.Text) & " precision."
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DataGridView1.Columns(0).HeaderText = InputBox("New name:", "Independent Variable(X)")
        DataGridView1.Columns(1).HeaderText = InputBox("New name:", "Dependent Variable(Y)")
    End Sub

    Private Sub xtahmin_Click(sender As Object, e As EventArgs) Handles xtahmin.Click
        ' x = (y − a) / b. A zero slope leaves x undefined, so no result is shown.
        Dim girdiY As Double
        If Not Double.TryParse(InputBox("Enter Y:", "Predict X"), girdiY) OrElse Convert.ToDecimal(drb.Text) = 0 Then Exit Sub
        MsgBox("I made a x value predict with your y value. The result is " & ((girdiY - Convert.ToDecimal(dra.Text)) / Convert.ToDecimal(drb.Text)), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Predict X")
    End Sub

    Private Sub ytahmin_Click(sender As Object, e As EventArgs) Handles ytahmin.Click
        Dim girdiX As Double
        If Not Double.TryParse(InputBox("Enter X:", "Predict Y"), girdiX) Then Exit Sub
        MsgBox("I made a y value predict with your x value. The result is " & (girdiX * Convert.ToDecimal(drb.Text) + Convert.ToDecimal(dra.Text)), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Predict Y")
    End Sub
End Class
