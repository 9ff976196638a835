' Computes lower and upper interval bounds around a fitted straight line at an entered x, and
' switches between two data-editing modes before showing Form2. Both interval handlers read the
' fields below as already assigned.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' By their use in the formulas, xgaa is the intercept, xgab the slope, xgan the count, xgaxort
    ''' the mean of x and xgax2 the sum of squared x; while xgan is zero, 1 / xgan throws.
    ''' </summary>
    Dim xgan, xgax2, xgaxort, xgaa, xgab As Decimal

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Bound = xgaa + xgab·x ∓ t·SYX·√(1/n + (x−mean)²/(Σx² − n·mean²)). The tttablo and SYX
        ' text is converted implicitly, so non-numeric input throws.
        TextBox3.Text = xgaa + xgab * Convert.ToDecimal(belirtilenx.Text) - tttablo.Text * SYX.Text * Math.Pow(((1 / xgan) + (Convert.ToDecimal(belirtilenx.Text) - xgaxort) ^ 2 / (xgax2 - xgan * xgaxort ^ 2)), 0.5)
        TextBox4.Text = xgaa + xgab * Convert.ToDecimal(belirtilenx.Text) + tttablo.Text * SYX.Text * Math.Pow(((1 / xgan) + (Convert.ToDecimal(belirtilenx.Text) - xgaxort) ^ 2 / (xgax2 - xgan * xgaxort ^ 2)), 0.5)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Adding 1 under the root widens the band: with x at the mean and n = 4, the factor is
        ' √1.25 ≈ 1.118 instead of √0.25 = 0.5.
        TextBox11.Text = xgaa + xgab * Convert.ToDecimal(belirtilentx.Text) - tttablo.Text * SYX.Text * Math.Pow(((1 / xgan) + 1 + (Convert.ToDecimal(belirtilentx.Text) - xgaxort) ^ 2 / (xgax2 - xgan * xgaxort ^ 2)), 0.5)
        TextBox6.Text = xgaa + xgab * Convert.ToDecimal(belirtilentx.Text) + tttablo.Text * SYX.Text * Math.Pow(((1 / xgan) + 1 + (Convert.ToDecimal(belirtilentx.Text) - xgaxort) ^ 2 / (xgax2 - xgan * xgaxort ^ 2)), 0.5)
    End Sub

    Private Sub veriduzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles veriduzenle.Click
        ' The two boxes are set opposite each other before Form2 opens.
        dogrusalvd.Checked = True
        cokluvd.Checked = False
        Form2.Show()
    End Sub

    Private Sub cokluveriduzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cokluveriduzenle.Click
        cokluvd.Checked = True
        dogrusalvd.Checked = False
        Form2.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the address with the system's default handler.
        System.Diagnostics.Process.Start("http://author.example/padasey304n-reg.html")
    End Sub

    Private Sub Label151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label151.Click

    End Sub
End Class
