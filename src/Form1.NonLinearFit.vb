' Fits a chosen curve model to the X and Y columns of DataGridView1 when rh is clicked. It
' rewrites the data so the model becomes a straight line, or a linear model in two regressors, and
' then turns the fitted coefficients back into the curve's own form. Nine models are solved here
' from least-squares sums kept in the shared Double fields. Six three-term models are written as
' Y', X1, X2 into DataGridView3 and handed to the Button3 and Button4 clicks. Six more rewrite
' DataGridView1 in place, run the Temelistatistik and RegDenk clicks, then restore the grid. Each
' path writes coefficients, r, r² and an equation string to the result Text properties, and eniyi
' re-enters rh_Click once per model and reruns the best one.
Imports System.Windows.Forms.DataVisualization
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Running sums for the inline two-term fits, always taken in transformed space: xx and yy are
    ''' Σx' and Σy', xx2 and yy2 are Σx'² and Σy'², xxyy is Σx'y', and xxo and yyo are their means.
    ''' They are form-level, so after a run they hold the sums of the last inline model that was
    ''' checked, and the later blocks read them back.
    ''' </summary>
    Dim xx, xx2, yy, yy2, xxyy, xxo, yyo As Double
    ''' <summary>
    ''' Decimal scratch state. xxgicik and yygicik hold the centred sums of squares Sxx and Syy,
    ''' rbninisareti holds the sign (+1 or −1) given to r, and the cok* values carry coefficients
    ''' and r/r² read back from other result controls. rvsc, rvsx1y and rvsx2y take
    ''' third-coefficient and cross-product sums for the three-term models, and enbbul holds the
    ''' largest r² seen while searching.
    ''' </summary>
    Dim xxgicik, yygicik, rbninisareti, coka, cokb, cokc, cokr, cokrkare, rvsc, rvsx1y, rvsx2y, enbbul As Decimal
    ''' <summary>
    ''' Equation text copied from drdenklem or crdenklem during a fit; each path resets it to ""
    ''' once its results are displayed.
    ''' </summary>
    Dim cokdenk As String
    ''' <summary>
    ''' Error flag for the zero checks in the mmk, loj, buyuyen and sreg blocks: True skips the
    ''' transform-and-fit part of that block, and each of those blocks sets it back to False at its
    ''' end, so one blocked run does not block the next.
    ''' </summary>
    Dim cokhata As Boolean
    ''' <summary>
    ''' Index (0–21) of the model that won the r² search in the eniyi block; it keeps its previous
    ''' value if no entry beats 0.
    ''' </summary>
    Dim enbdenklem As Integer

    ''' <summary>
    ''' Click handler that does all the fitting. A model is chosen by whichever option's Checked is
    ''' True, and each model block is a separate If, not ElseIf, so the code tests them in order and
    ''' runs every block whose option is checked. The eniyi block calls this same handler again
    ''' through rh.PerformClick, so the handler is re-entrant.
    ''' </summary>
    Private Sub rh_Click(sender As System.Object, e As System.EventArgs) Handles rh.Click

        ' License gate: when lisanspatlamadurumu is True, only the message box is shown and no
        ' result control or grid is touched.
        If lisanspatlamadurumu = True Then
            MsgBox("You can't make any calculation, because you don't have licence.", MsgBoxStyle.Critical, "Licence not found!")
        Else

            ' Loop counters for the sums are declared Double, which For accepts; each block reuses
            ' some of them, so they carry no meaning between blocks.
            Dim t, u, v, z, k1, k2, s1, s2, s3, s4, s5, s6, s7, s8, s9, s10, zz, tt, h1, h2, h3, h4, h1000, m, p, q, r As Double
            ' Everything below runs only when cokhat is False; otherwise the click does nothing
            ' visible.
            If cokhat = False Then

                ' Button9 and ryt are enabled on every fit, before the model is known.
                Button9.Enabled = True
                ryt.Enabled = True
                ' rxt is disabled for buhar, karesel, geo, tgeo, hoerl, thoerl, karskare and isik,
                ' and enabled for every other choice, including eniyi and the remaining two-term
                ' models.
                If buhar.Checked = True Or karesel.Checked = True Or geo.Checked = True Or tgeo.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
                    rxt.Enabled = False
                Else
                    rxt.Enabled = True
                End If
                Dim i As Double

                'Power Linearization...
                If kuv.Checked = True Then
                    ' Power model Y = a·X^b: both columns go through the natural log, so ln Y = ln
                    ' a + b·ln X is a straight line. Every X and Y must be above 0. A zero gives
                    ' −Infinity and a negative gives NaN, and converting such a sum with
                    ' Convert.ToDecimal further down throws an OverflowException.
                    xx2 = 0
                    ' Rows 0 to RowCount − 2 are summed, leaving out the grid's last row; in a
                    ' DataGridView that allows adding rows, that row is the empty new-row entry.
                    ' The same bound is used in every block, so the last row is never part of any
                    ' fit.
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))) ^ 2.0
                    Next
                    yy2 = 0
                    For z = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(z).Cells(1).Value))) ^ 2.0
                    Next
                    xx = 0
                    For k1 = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + Math.Log(Convert.ToDecimal(DataGridView1.Rows(k1).Cells(0).Value))
                    Next
                    yy = 0
                    For k2 = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + Math.Log(Convert.ToDecimal(DataGridView1.Rows(k2).Cells(1).Value))
                    Next
                    xxyy = 0
                    For s1 = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + Math.Log(Convert.ToDecimal(DataGridView1.Rows(s1).Cells(0).Value)) * Math.Log(Convert.ToDecimal(DataGridView1.Rows(s1).Cells(1).Value))
                    Next
                    ' The means divide by the number in n.Text, not by the rows summed. n.Text has
                    ' to equal the count of data rows for the slope, intercept and r² to agree
                    ' with the sums. With 5 data rows and n.Text set to 4, x̄ becomes Σx/4.
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)
                    ' Least-squares slope b = (nΣx'y' − Σx'Σy') / (nΣx'² − (Σx')²). Example with
                    ' (1,2) and (2,8): x' = 0 and 0.693, y' = 0.693 and 2.079, so Σx' = 0.693, Σy'
                    ' = 2.773, Σx'² = 0.480 and Σx'y' = 1.441. This gives b = (2.882 − 1.922) /
                    ' (0.961 − 0.480) = 2.0. If every X is equal, the denominator is 0 and the
                    ' next Convert.ToDecimal(rb.Text) throws.
                    rb.Text = (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2)
                    ' Intercept in log space is ȳ' − b·x̄'. The code raises e to it to get a. In
                    ' the example: e^(1.386 − 2·0.347) = e^0.693 = 2, so Y = 2·X^2, which passes
                    ' through both points. b is read back from rb.Text, so it carries the
                    ' displayed string's precision.
                    ra.Text = Math.Exp(Convert.ToDecimal(yyo) - Convert.ToDecimal(rb.Text) * Convert.ToDecimal(xxo))

                    ' Two-term models have no third coefficient, so rc shows a dash line instead
                    ' of a leftover value from an earlier three-term run.
                    rc.Text = "-----------------------"
                    ' The sign of r follows the sign of the slope, because r² alone cannot carry
                    ' it.
                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    ' Centred sums Sxx = Σx'² − n·x̄'² and Syy = Σy'² − n·ȳ'², the spreads that r²
                    ' is divided by.
                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    ' r² = (Σx'y' − n·x̄'·ȳ')² / (Sxx·Syy), the squared correlation of the
                    ' transformed columns, not of the raw X and Y. For the two-point example it is
                    ' 1, since two points always lie on a line.
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    ' r is the square root of r², given the slope's sign. A falling fit with r² =
                    ' 0.81 shows r = −0.9.
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti
                    ' The equation shows the two coefficients as text.
                    rd.Text = "Y= " & ra.Text & " * X^" & rb.Text

                    ' rrkare.Text is turned into a number by the multiplication, so an r² of 0.9
                    ' reads as %90. The same sentence is rebuilt at the end of every model block.
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    ' The rvs values receive this fit's transformed-space sums and count, so
                    ' anything read from them after the click matches the model just fitted.
                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|===> These are for Simple Regression...
                    rvsy = yy       '|
                    rvsxy = xxyy    '/

                    ' rvsa stores ln a, which recovers the straight-line intercept in log space;
                    ' rvsb stores the slope as is. The rvs and xga values therefore describe the
                    ' line ln Y = A + b·ln X, not the curve.
                    rvsa = Math.Log(ra.Text)
                    rvsb = rb.Text
                    rvsx2 = xx2
                    rvsxort = xxo

                    ' The xga values receive the same count, sums, mean and line coefficients as
                    ' the rvs values, taken from the same fields.
                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Temsil Power Linearization...
                If tkuv.Checked = True Then
                    ' Y = a·b^X: only Y is logged (x' = X, y' = ln Y), because ln Y = ln a + X·ln
                    ' b is linear in raw X. Every Y must be above 0, while X may be zero or
                    ' negative.
                    xx2 = 0
                    For h1 = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (Convert.ToDecimal(DataGridView1.Rows(h1).Cells(0).Value)) ^ 2.0
                    Next
                    yy2 = 0
                    For h2 = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(h2).Cells(1).Value))) ^ 2.0
                    Next
                    xx = 0
                    For h3 = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + (Convert.ToDecimal(DataGridView1.Rows(h3).Cells(0).Value))
                    Next
                    yy = 0
                    For h4 = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(h4).Cells(1).Value)))
                    Next
                    xxyy = 0
                    For h1000 = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + Convert.ToDecimal(DataGridView1.Rows(h1000).Cells(0).Value) * Math.Log(Convert.ToDecimal(DataGridView1.Rows(h1000).Cells(1).Value))
                    Next

                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    ' Raising e to the slope gives b itself, as the base of b^X. Because b is then
                    ' always positive, rbninisareti is always 1 and rr is never negative in this
                    ' block, even when Y falls with X.
                    rb.Text = Math.Exp((Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2))

                    ' Math.Log(rb.Text) undoes the exponentiation to get the slope back for the
                    ' intercept, so a = e^(ȳ' − ln b·x̄'). Example: slope 0.5 gives b = e^0.5 ≈
                    ' 1.649, and ln b returns 0.5.
                    ra.Text = Math.Exp(Convert.ToDecimal(yyo) - Math.Log(Convert.ToDecimal(rb.Text)) * Convert.ToDecimal(xxo))

                    rc.Text = "-----------------------"
                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    ' The displayed form is Y = a·b^x, with the base in rb.
                    rd.Text = "Y= " & ra.Text & " * " & rb.Text & "^x"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|===> These are for Simple Regression...
                    rvsy = yy       '|
                    rvsxy = xxyy    '/

                    rvsa = Math.Log(ra.Text)
                    ' ln b stores the line slope, so rvsa and rvsb describe ln Y = A + B·X, as in
                    ' the power block.
                    rvsb = Math.Log(rb.Text)
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Exponential Linearization...
                If ustel.Checked = True Then
                    ' Y = a·e^(bX). The sums match the tkuv block exactly (x' = X, y' = ln Y), but
                    ' here the slope is kept as b instead of being exponentiated. Y must be above
                    ' 0.
                    xx2 = 0
                    For zz = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + Math.Pow(Convert.ToDecimal(DataGridView1.Rows(zz).Cells(0).Value), 2.0)
                    Next
                    yy2 = 0
                    For tt = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(tt).Cells(1).Value))) ^ 2.0
                    Next
                    xx = 0
                    For t = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + (Convert.ToDecimal(DataGridView1.Rows(t).Cells(0).Value))
                    Next
                    yy = 0
                    For u = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + Math.Log(Convert.ToDecimal(DataGridView1.Rows(u).Cells(1).Value))
                    Next
                    xxyy = 0
                    For v = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + Convert.ToDecimal(DataGridView1.Rows(v).Cells(0).Value) * Math.Log(Convert.ToDecimal(DataGridView1.Rows(v).Cells(1).Value))
                    Next
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    ' The slope stays in the exponent, so rb holds b of e^(bX) and can be
                    ' negative, which lets r take a negative sign.
                    rb.Text = (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2)

                    ra.Text = Math.Exp(Convert.ToDecimal(yyo) - Convert.ToDecimal(rb.Text) * Convert.ToDecimal(xxo))

                    rc.Text = "-----------------------"

                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    ' The displayed form is Y = a·e^(x·b); a is already e raised to the intercept.
                    rd.Text = "Y= " & ra.Text & " * e^(x*" & rb.Text & ")"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|===> These are for Simple Regression...
                    rvsy = yy       '|
                    rvsxy = xxyy    '/

                    rvsa = Math.Log(ra.Text)
                    rvsb = rb.Text
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Temsil Exponential Linearization...
                If tustel.Checked = True Then
                    ' Y = a·e^(b/X) with x' = 1/X and y' = ln Y. 1/X is Decimal division, so a
                    ' zero X throws a DivideByZeroException, and Y must be above 0 for the log.
                    xx2 = 0
                    For h1 = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (1 / (Convert.ToDecimal(DataGridView1.Rows(h1).Cells(0).Value)) ^ 2.0)
                    Next
                    yy2 = 0
                    For h2 = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(h2).Cells(1).Value))) ^ 2.0
                    Next
                    xx = 0
                    For h3 = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + (1 / Convert.ToDecimal(DataGridView1.Rows(h3).Cells(0).Value))
                    Next
                    yy = 0
                    For h4 = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(h4).Cells(1).Value)))
                    Next
                    xxyy = 0
                    For h1000 = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + (1 / Convert.ToDecimal(DataGridView1.Rows(h1000).Cells(0).Value)) * Math.Log(Convert.ToDecimal(DataGridView1.Rows(h1000).Cells(1).Value))
                    Next
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    ' Slope over the reciprocal X; it becomes b in e^(b/X).
                    rb.Text = (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2)

                    ra.Text = Math.Exp(Convert.ToDecimal(yyo) - Convert.ToDecimal(rb.Text) * Convert.ToDecimal(xxo))

                    rc.Text = "-----------------------"

                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    ' The displayed form is Y = a·e^(b/X).
                    rd.Text = "Y= " & ra.Text & " * e^(" & rb.Text & "/X)"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|===> These are for Simple Regression...
                    rvsy = yy       '|
                    rvsxy = xxyy    '/

                    rvsa = Math.Log(ra.Text)
                    rvsb = rb.Text
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Logarithmic Linearization...
                If log.Checked = True Then
                    ' Y = a + b·ln X: only X is logged (x' = ln X, y' = Y), so X must be above 0
                    ' while Y may be anything.
                    xx2 = 0
                    For zz = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(zz).Cells(0).Value))) ^ 2.0
                    Next
                    yy2 = 0
                    For tt = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (Convert.ToDecimal(DataGridView1.Rows(tt).Cells(1).Value)) ^ 2.0
                    Next
                    xx = 0
                    For t = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(t).Cells(0).Value)))
                    Next
                    yy = 0
                    For u = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + (Convert.ToDecimal(DataGridView1.Rows(u).Cells(1).Value))
                    Next
                    xxyy = 0
                    For v = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + Math.Log(Convert.ToDecimal(DataGridView1.Rows(v).Cells(0).Value)) * Convert.ToDecimal(DataGridView1.Rows(v).Cells(1).Value)
                    Next
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    rb.Text = (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2)

                    ' Y was not transformed, so the intercept is used directly, with no e raised
                    ' to it. Example: ȳ = 10, b = 3 and x̄' = 1 give a = 7.
                    ra.Text = Convert.ToDecimal(yyo) - Convert.ToDecimal(rb.Text) * Convert.ToDecimal(xxo)

                    rc.Text = "-----------------------"

                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    ' The displayed form is Y = a + b·ln(X).
                    rd.Text = "Y= " & ra.Text & " + " & rb.Text & "*ln(X)"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|
                    rvsy = yy       '|=> These are for Simple Regression...
                    rvsxy = xxyy    '/

                    ' The coefficients are already those of the straight line, so they are stored
                    ' without a log.
                    rvsa = ra.Text
                    rvsb = rb.Text
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Temsil Logarithmic Linearization...
                If tlog.Checked = True Then
                    ' Y = 1/(a + b·ln X) with x' = ln X and y' = 1/Y. X must be above 0, and a
                    ' zero Y throws in the 1/Y Decimal division.
                    xx2 = 0
                    For h1 = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(h1).Cells(0).Value))) ^ 2.0
                    Next
                    yy2 = 0
                    For h2 = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (1 / Convert.ToDecimal(DataGridView1.Rows(h2).Cells(1).Value)) ^ 2.0
                    Next
                    xx = 0
                    For h3 = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(h3).Cells(0).Value)))
                    Next
                    yy = 0
                    For h4 = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + (1 / Convert.ToDecimal(DataGridView1.Rows(h4).Cells(1).Value))
                    Next
                    xxyy = 0
                    For h1000 = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + Math.Log(Convert.ToDecimal(DataGridView1.Rows(h1000).Cells(0).Value)) * (1 / Convert.ToDecimal(DataGridView1.Rows(h1000).Cells(1).Value))
                    Next
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    rb.Text = (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2)

                    ra.Text = Convert.ToDecimal(yyo) - Convert.ToDecimal(rb.Text) * Convert.ToDecimal(xxo)

                    rc.Text = "-----------------------"

                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    ' The reciprocal form Y = 1/(a + b·ln X) uses the line's intercept and slope
                    ' directly.
                    rd.Text = "Y= 1/(" & ra.Text & " + " & rb.Text & "*ln(X))"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."


                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|
                    rvsy = yy       '|=> These are for Simple Regression...
                    rvsxy = xxyy    '/

                    rvsa = ra.Text
                    rvsb = rb.Text
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb

                End If

                'Root from Y Variable Linearization...
                If kok.Checked = True Then
                    ' The sums match the tustel block (x' = 1/X, y' = ln Y). The slope is then
                    ' exponentiated to give Y = a·b^(1/X), because ln Y = ln a + (1/X)·ln b.
                    xx2 = 0
                    For m = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (1 / Convert.ToDecimal(DataGridView1.Rows(m).Cells(0).Value)) ^ 2.0
                    Next
                    yy2 = 0
                    For p = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(p).Cells(1).Value))) ^ 2.0
                    Next
                    xx = 0
                    For q = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + (1 / Convert.ToDecimal(DataGridView1.Rows(q).Cells(0).Value))
                    Next
                    yy = 0
                    For r = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + (Math.Log(Convert.ToDecimal(DataGridView1.Rows(r).Cells(1).Value)))
                    Next
                    xxyy = 0
                    For s2 = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + (1 / Convert.ToDecimal(DataGridView1.Rows(s2).Cells(0).Value)) * Math.Log(Convert.ToDecimal(DataGridView1.Rows(s2).Cells(1).Value))
                    Next
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    ' e raised to the slope is always positive, so rbninisareti is always 1 and rr
                    ' is never negative here.
                    rb.Text = Math.Exp((Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2))
                    ra.Text = Math.Exp(Convert.ToDecimal(yyo) - Math.Log(Convert.ToDecimal(rb.Text)) * Convert.ToDecimal(xxo))

                    rc.Text = "-----------------------"

                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    ' The displayed form is Y = a·b^(1/x).
                    rd.Text = "Y= " & ra.Text & "*" & rb.Text & "^(1/x)"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|
                    rvsy = yy       '|=> These are for Simple Regression...
                    rvsxy = xxyy    '/

                    rvsa = Math.Log(ra.Text)
                    rvsb = Math.Log(rb.Text)
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Reciporical Linearization...
                If kars.Checked = True Then
                    ' Y = 1/(a + bX) with x' = X and y' = 1/Y; a zero Y throws in the Decimal
                    ' division.
                    xx2 = 0
                    For zz = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (Convert.ToDecimal(DataGridView1.Rows(zz).Cells(0).Value)) ^ 2.0
                    Next
                    yy2 = 0
                    For tt = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (1 / (Convert.ToDecimal(DataGridView1.Rows(tt).Cells(1).Value))) ^ 2.0
                    Next
                    xx = 0
                    For t = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + Convert.ToDecimal(DataGridView1.Rows(t).Cells(0).Value)
                    Next
                    yy = 0
                    For u = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + (1 / Convert.ToDecimal(DataGridView1.Rows(u).Cells(1).Value))
                    Next
                    xxyy = 0
                    For v = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + Convert.ToDecimal(DataGridView1.Rows(v).Cells(0).Value) * (1 / Convert.ToDecimal(DataGridView1.Rows(v).Cells(1).Value))
                    Next
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    rb.Text = (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2)

                    ra.Text = Convert.ToDecimal(yyo) - Convert.ToDecimal(rb.Text) * Convert.ToDecimal(xxo)

                    rc.Text = "-----------------------"

                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    rd.Text = "Y= 1/(" & ra.Text & " + " & rb.Text & "*X)"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|
                    rvsy = yy       '|=> These are for Simple Regression...
                    rvsxy = xxyy    '/

                    rvsa = ra.Text
                    rvsb = rb.Text
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Hyperbolic Linearization...
                If hiper.Checked = True Then
                    ' Y = a + b/X with x' = 1/X and y' = Y; a zero X throws in the Decimal
                    ' division.
                    xx2 = 0
                    For zz = 0 To Val(DataGridView1.RowCount) - 2
                        xx2 = xx2 + (1 / Convert.ToDecimal(DataGridView1.Rows(zz).Cells(0).Value)) ^ 2.0
                    Next
                    yy2 = 0
                    For tt = 0 To Val(DataGridView1.RowCount) - 2
                        yy2 = yy2 + (Convert.ToDecimal(DataGridView1.Rows(tt).Cells(1).Value)) ^ 2.0
                    Next
                    xx = 0
                    For t = 0 To Val(DataGridView1.RowCount) - 2
                        xx = xx + (1 / (Convert.ToDecimal(DataGridView1.Rows(t).Cells(0).Value)))
                    Next
                    yy = 0
                    For u = 0 To Val(DataGridView1.RowCount) - 2
                        yy = yy + Convert.ToDecimal(DataGridView1.Rows(u).Cells(1).Value)
                    Next
                    xxyy = 0
                    For v = 0 To Val(DataGridView1.RowCount) - 2
                        xxyy = xxyy + (1 / Convert.ToDecimal(DataGridView1.Rows(v).Cells(0).Value)) * Convert.ToDecimal(DataGridView1.Rows(v).Cells(1).Value)
                    Next
                    xxo = xx / Convert.ToSingle(n.Text)
                    yyo = yy / Convert.ToSingle(n.Text)

                    rb.Text = (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxyy) - Convert.ToDecimal(xx) * Convert.ToDecimal(yy)) / (Convert.ToDecimal(n.Text) * Convert.ToDecimal(xx2) - Convert.ToDecimal(xx) ^ 2)

                    ra.Text = Convert.ToDecimal(yyo) - Convert.ToDecimal(rb.Text) * Convert.ToDecimal(xxo)

                    rc.Text = "-----------------------"

                    If Convert.ToDecimal(rb.Text) < 0 Then
                        rbninisareti = -1
                    Else
                        rbninisareti = 1
                    End If

                    xxgicik = Convert.ToDecimal(xx2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) ^ 2
                    yygicik = Convert.ToDecimal(yy2) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(yyo) ^ 2
                    rrkare.Text = ((Convert.ToDecimal(xxyy) - Convert.ToDecimal(n.Text) * Convert.ToDecimal(xxo) * Convert.ToDecimal(yyo)) ^ 2) / (xxgicik * yygicik)
                    rr.Text = (Convert.ToDecimal(rrkare.Text) ^ 0.5) * rbninisareti

                    ' The displayed form is Y = a + b·(1/X), using the line coefficients directly.
                    rd.Text = "Y= " & ra.Text & " + " & rb.Text & "*(1/X)"
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                    rvsy2 = yy2  '\
                    rvsn = n.Text   '|
                    rvsyort = yyo   '|
                    rvsy = yy       '|=> These are for Simple Regression...
                    rvsxy = xxyy    '/

                    rvsa = ra.Text
                    rvsb = rb.Text
                    rvsx2 = xx2
                    rvsxort = xxo

                    xgan = n.Text
                    xgay = yy
                    xgaxy = xxyy
                    xgax2 = xx2
                    xgaxort = xxo

                    xgaa = rvsa
                    xgab = rvsb
                End If

                'Buhar Regresyonu ( Vapour Regression )
                If buhar.Checked = True Then
                    ' Y = e^(a + b/x + c·ln x). ln Y is regressed on two transformed regressors,
                    ' 1/x and ln x, through the multiple-regression part of the form, instead of
                    ' through the inline sums.
                    Dim satir As Integer
                    c.Visible = True
                    rc.Visible = True
                    ' DataGridView3 is given three columns (Y', X1, X2) and the same row count as
                    ' DataGridView1. Only rows up to RowCount − 2 are filled, so its last row is
                    ' left empty, matching the source grid.
                    DataGridView3.ColumnCount = 3
                    DataGridView3.RowCount = DataGridView1.RowCount
                    For satir = 0 To DataGridView1.RowCount - 2
                        ' Column 0 takes ln Y, column 1 takes 1/x and column 2 takes ln x. A zero
                        ' x throws in the reciprocal, and x or Y at or below 0 breaks the logs.
                        DataGridView3.Rows(satir).Cells(0).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(1).Value))
                        DataGridView3.Rows(satir).Cells(1).Value = 1 / Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value)
                        DataGridView3.Rows(satir).Cells(2).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value))
                    Next
                    ' The column names record each transform, e.g. "X1=1/x".
                    DataGridView3.Columns(0).Name = "Y'=ln Y"
                    DataGridView3.Columns(1).Name = "X1=1/x"
                    DataGridView3.Columns(2).Name = "X2=ln x"
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button7.Enabled = True
                    crytahmin.Enabled = True
                    ' bagimsiz is set to 2 and tab 2 is selected before Button3 is clicked. The
                    ' coefficients are then read from DataGridView2 rows 0, 1 and 2 and from crr,
                    ' crrkare and crdenklem, in that order, so they must already be filled when
                    ' PerformClick returns.
                    bagimsiz = 2
                    TabControl1.SelectTab(2)
                    Button3.PerformClick()
                    ' Row 0 of DataGridView2 is taken as the constant, row 1 as the 1/x
                    ' coefficient and row 2 as the ln x coefficient. Assigning the cell Object to
                    ' a Decimal converts it implicitly.
                    coka = DataGridView2.Rows(0).Cells(0).Value
                    cokb = DataGridView2.Rows(1).Cells(0).Value
                    cokc = DataGridView2.Rows(2).Cells(0).Value
                    cokr = Convert.ToDecimal(crr.Text)
                    cokrkare = Convert.ToDecimal(crrkare.Text)
                    cokdenk = crdenklem.Text
                    ' The coefficients are shown raw, not back-transformed, because the equation
                    ' keeps them inside the exponent.
                    ra.Text = coka
                    rb.Text = cokb
                    rc.Text = cokc
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form is Y = e^(a + b/x + c·ln x).
                    rd.Text = "Y = e^(" & coka & " + " & cokb & "/x + " & cokc & "*ln x)"

                    Dim satir2 As Integer
                    ' Σ(Y')² is rebuilt from column 0 of DataGridView3, so it is in the
                    ' transformed scale, ln Y here.
                    rvsy2 = 0
                    For satir2 = 0 To DataGridView1.RowCount - 2
                        rvsy2 += DataGridView3.Rows(satir2).Cells(0).Value ^ 2
                    Next
                    ' Count, sums, cross-products and coefficients are copied from cn, cy, cx1y,
                    ' cx2y, cka, ckb and ckc into the rvs values. Because this happens before the
                    ' Button4 click, that click sees this fit's numbers. The mean is computed as
                    ' cy / cn.
                    rvsn = cn
                    rvsyort = cy / cn
                    rvsy = cy
                    rvsx1y = cx1y
                    rvsx2y = cx2y
                    rvsa = cka
                    rvsb = ckb
                    rvsc = ckc

                    ' Button4 is clicked after the rvs values are set. The cok scratch values are
                    ' then cleared and tab 1 is selected, so the results tab is in front when the
                    ' handler returns.
                    Button4.PerformClick()
                    coka = Nothing
                    cokb = Nothing
                    cokc = Nothing
                    cokr = Nothing
                    cokrkare = Nothing
                    cokdenk = ""
                    TabControl1.SelectTab(1)
                    ' The percentage is built from rrkare.Text, which now holds crrkare's value
                    ' copied above.
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                End If

                'Karesel Regresyon ( Parabolic Regression )
                If karesel.Checked = True Then
                    ' Y = a + b·x + c·x², fitted as a two-regressor model with Y untransformed, X1
                    ' = x and X2 = x². No transform here rejects zero or negative values.
                    Dim satir As Integer
                    c.Visible = True
                    rc.Visible = True
                    DataGridView3.ColumnCount = 3
                    DataGridView3.RowCount = DataGridView1.RowCount
                    For satir = 0 To DataGridView1.RowCount - 2
                        DataGridView3.Rows(satir).Cells(0).Value = Convert.ToDecimal(DataGridView1.Rows(satir).Cells(1).Value)
                        DataGridView3.Rows(satir).Cells(1).Value = Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value)
                        DataGridView3.Rows(satir).Cells(2).Value = Math.Pow(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value), 2)
                    Next
                    DataGridView3.Columns(0).Name = "Y"
                    DataGridView3.Columns(1).Name = "X1=x"
                    DataGridView3.Columns(2).Name = "X2=x^2"
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button7.Enabled = True
                    crytahmin.Enabled = True
                    bagimsiz = 2
                    TabControl1.SelectTab(2)
                    Button3.PerformClick()
                    coka = DataGridView2.Rows(0).Cells(0).Value
                    cokb = DataGridView2.Rows(1).Cells(0).Value
                    cokc = DataGridView2.Rows(2).Cells(0).Value
                    cokr = Convert.ToDecimal(crr.Text)
                    cokrkare = Convert.ToDecimal(crrkare.Text)
                    cokdenk = crdenklem.Text
                    ra.Text = coka
                    rb.Text = cokb
                    rc.Text = cokc
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form shows the raw coefficients in quadratic order.
                    rd.Text = "Y = " & coka & " + " & cokb & "*x +" & cokc & "*x^2"

                    Dim satir2 As Integer
                    rvsy2 = 0
                    For satir2 = 0 To DataGridView1.RowCount - 2
                        rvsy2 += DataGridView3.Rows(satir2).Cells(0).Value ^ 2
                    Next
                    rvsn = cn
                    rvsyort = cy / cn
                    rvsy = cy
                    rvsx1y = cx1y
                    rvsx2y = cx2y
                    rvsa = cka
                    rvsb = ckb
                    rvsc = ckc

                    ' Here cokr and cokrkare are cleared after the percentage text, unlike the
                    ' other blocks. The text reads rrkare.Text, not cokrkare, so this ordering
                    ' does not change the result.
                    Button4.PerformClick()
                    coka = Nothing
                    cokb = Nothing
                    cokc = Nothing
                    cokdenk = ""
                    TabControl1.SelectTab(1)
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."
                    cokr = Nothing
                    cokrkare = Nothing
                End If

                'Geometrik Regresyon ( Geometric Regression )
                Dim seker, seker2 As Integer
                ' Y = a·x^(b·x): ln Y = ln a + b·(x·ln x). The transformed values are written into
                ' DataGridView1 itself, so that the single-regression clicks see them. The
                ' original grid must therefore be copied first and put back afterwards.
                If geo.Checked = True Then
                    ' Snapshot of columns 0 and 1 for every data row as Decimal. If it were
                    ' missing, the transformed values would stay in the grid and be transformed
                    ' again by the next fit.
                    Dim dizim(DataGridView1.RowCount - 2, 1) As Decimal
                    For seker = 0 To DataGridView1.RowCount - 2
                        For seker2 = 0 To 1
                            dizim(seker, seker2) = CDec(DataGridView1.Rows(seker).Cells(seker2).Value)
                        Next
                    Next seker
                    For seker = 0 To DataGridView1.RowCount - 2
                        ' Y is replaced by ln Y, and X by x·ln x. Each assignment reads only its
                        ' own cell, so the order of the two lines does not matter. x must be above
                        ' 0, because ln 0 is −Infinity.
                        DataGridView1.Rows(seker).Cells(1).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(seker).Cells(1).Value))
                        DataGridView1.Rows(seker).Cells(0).Value = Convert.ToDecimal(DataGridView1.Rows(seker).Cells(0).Value) * Math.Log(Convert.ToDecimal(DataGridView1.Rows(seker).Cells(0).Value))
                    Next
                    ' Tab 0 is selected, then Temelistatistik and then RegDenk are clicked. dra,
                    ' drb, drr and drrkare are read after both clicks, so they reflect the
                    ' transformed grid.
                    TabControl1.SelectTab(0)
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()
                    coka = Convert.ToDecimal(dra.Text)
                    cokb = Convert.ToDecimal(drb.Text)
                    cokr = Convert.ToDecimal(drr.Text)
                    cokrkare = Convert.ToDecimal(drrkare.Text)
                    cokdenk = drdenklem.Text
                    ' The intercept of the line is ln a, so e is raised to it for display. The
                    ' slope b is used as is.
                    ra.Text = Math.Exp(coka)
                    rb.Text = cokb
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form is Y = a·x^(b·x).
                    rd.Text = "Y = " & ra.Text & "*x^(" & rb.Text & "*x)"

                    ' The rvs values are read from the statistics Text properties while the grid
                    ' is still transformed, so they hold transformed-space sums. The string values
                    ' are converted implicitly on assignment.
                    rvsy2 = ykare.Text
                    rvsn = n.Text
                    rvsyort = yort.Text
                    rvsy = sadey.Text
                    rvsxy = xy.Text
                    rvsa = dra.Text
                    rvsb = drb.Text
                    rvsx2 = xkare.Text
                    rvsxort = xort.Text

                    xgan = n.Text
                    xgay = rvsy
                    xgaxy = rvsxy
                    xgax2 = rvsx2
                    xgaxort = rvsxort
                    xgaa = rvsa
                    xgab = rvsb

                    coka = Nothing
                    cokb = Nothing
                    cokr = Nothing
                    cokrkare = Nothing
                    cokdenk = ""
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."
                    ' Writes the snapshot back cell by cell, restoring the user's raw data.
                    For seker = 0 To DataGridView1.RowCount - 2
                        For seker2 = 0 To 1
                            DataGridView1.Rows(seker).Cells(seker2).Value = dizim(seker, seker2)
                        Next
                    Next seker
                    ' Temelistatistik and RegDenk are clicked again on the restored grid, so the
                    ' basic statistics tab shows raw-data values rather than the transformed ones
                    ' read above.
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()
                    ' The flag is reset even though this block never sets it.
                    cokhata = False
                    TabControl1.SelectTab(1)
                End If

                'Temsil Geometrik Regresyon ( Representative Geometric Regression )
                Dim seker6, seker7 As Integer

                ' Y = a·x^(b/x): ln Y = ln a + b·(ln x / x). It uses the same snapshot, transform,
                ' fit and restore sequence as the geo block, with its own array.
                If tgeo.Checked = True Then
                    Dim dizim2(DataGridView1.RowCount - 2, 1) As Decimal
                    For seker6 = 0 To DataGridView1.RowCount - 2
                        For seker7 = 0 To 1
                            dizim2(seker6, seker7) = CDec(DataGridView1.Rows(seker6).Cells(seker7).Value)
                        Next
                    Next seker6
                    For seker6 = 0 To DataGridView1.RowCount - 2
                        DataGridView1.Rows(seker6).Cells(1).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(seker6).Cells(1).Value))
                        ' X is replaced by ln x divided by x; x must be above 0. A zero x fails in
                        ' the log before the Decimal division is reached.
                        DataGridView1.Rows(seker6).Cells(0).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(seker6).Cells(0).Value)) / Convert.ToDecimal(DataGridView1.Rows(seker6).Cells(0).Value)
                    Next
                    TabControl1.SelectTab(0)
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()
                    coka = Convert.ToDecimal(dra.Text)
                    cokb = Convert.ToDecimal(drb.Text)
                    cokr = Convert.ToDecimal(drr.Text)
                    cokrkare = Convert.ToDecimal(drrkare.Text)
                    cokdenk = drdenklem.Text
                    ra.Text = Math.Exp(coka)
                    rb.Text = cokb
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form is Y = a·x^(b/x), with a = e raised to the fitted
                    ' intercept.
                    rd.Text = "Y = " & ra.Text & "*x^(" & rb.Text & "/x)"

                    rvsy2 = ykare.Text
                    rvsn = n.Text
                    rvsyort = yort.Text
                    rvsy = sadey.Text
                    rvsxy = xy.Text
                    rvsa = dra.Text
                    rvsb = drb.Text
                    rvsx2 = xkare.Text
                    rvsxort = xort.Text

                    xgan = n.Text
                    xgay = rvsy
                    xgaxy = rvsxy
                    xgax2 = rvsx2
                    xgaxort = rvsxort
                    xgaa = rvsa
                    xgab = rvsb

                    coka = Nothing
                    cokb = Nothing
                    cokr = Nothing
                    cokrkare = Nothing
                    cokdenk = ""
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."
                    For seker6 = 0 To DataGridView1.RowCount - 2
                        For seker7 = 0 To 1
                            DataGridView1.Rows(seker6).Cells(seker7).Value = dizim2(seker6, seker7)
                        Next
                    Next seker6
                    cokhata = False
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()

                    TabControl1.SelectTab(1)
                End If

                'Hoerl Regresyonu ( Hoerl Regression )
                If hoerl.Checked = True Then
                    ' Y = A·B^x·x^c: ln Y = ln A + x·ln B + c·ln x, fitted as ln Y on X1 = x and
                    ' X2 = ln x.
                    Dim satir As Integer
                    c.Visible = True
                    rc.Visible = True
                    DataGridView3.ColumnCount = 3
                    DataGridView3.RowCount = DataGridView1.RowCount
                    For satir = 0 To DataGridView1.RowCount - 2
                        DataGridView3.Rows(satir).Cells(0).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(1).Value))
                        DataGridView3.Rows(satir).Cells(1).Value = Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value)
                        DataGridView3.Rows(satir).Cells(2).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value))
                    Next
                    DataGridView3.Columns(0).Name = "Y'=ln Y"
                    DataGridView3.Columns(1).Name = "X1=x"
                    DataGridView3.Columns(2).Name = "X2=ln x"
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button7.Enabled = True
                    crytahmin.Enabled = True
                    bagimsiz = 2
                    TabControl1.SelectTab(2)
                    Button3.PerformClick()
                    coka = DataGridView2.Rows(0).Cells(0).Value
                    cokb = DataGridView2.Rows(1).Cells(0).Value
                    cokc = DataGridView2.Rows(2).Cells(0).Value
                    cokr = Convert.ToDecimal(crr.Text)
                    cokrkare = Convert.ToDecimal(crrkare.Text)
                    cokdenk = crdenklem.Text
                    ' e is raised to the constant and to the x coefficient to give A and B. c
                    ' stays as the power of x. Example: coefficients 0.693, 0.1 and 2 give A = 2,
                    ' B ≈ 1.105 and c = 2.
                    ra.Text = Math.Exp(coka)
                    rb.Text = Math.Exp(cokb)
                    rc.Text = cokc
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form is Y = A·(B^x)·x^c, built from the already
                    ' back-transformed Text values.
                    rd.Text = "Y = " & ra.Text & "*(" & rb.Text & "^x)*x^" & rc.Text

                    Dim satir2 As Integer
                    rvsy2 = 0
                    For satir2 = 0 To DataGridView1.RowCount - 2
                        rvsy2 += DataGridView3.Rows(satir2).Cells(0).Value ^ 2
                    Next
                    rvsn = cn
                    rvsyort = cy / cn
                    rvsy = cy
                    rvsx1y = cx1y
                    rvsx2y = cx2y
                    rvsa = cka
                    rvsb = ckb
                    rvsc = ckc

                    Button4.PerformClick()
                    coka = Nothing
                    cokb = Nothing
                    cokc = Nothing
                    cokr = Nothing
                    cokrkare = Nothing
                    cokdenk = ""
                    TabControl1.SelectTab(1)
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                End If

                'Temsil Hoerl Regresyonu ( Representative Hoerl Regression )
                If thoerl.Checked = True Then
                    ' Y = A·B^(1/x)·x^c. It matches the hoerl block except that X1 is 1/x, so a
                    ' zero x throws in the reciprocal.
                    Dim satir As Integer
                    c.Visible = True
                    rc.Visible = True
                    DataGridView3.ColumnCount = 3
                    DataGridView3.RowCount = DataGridView1.RowCount
                    For satir = 0 To DataGridView1.RowCount - 2
                        DataGridView3.Rows(satir).Cells(0).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(1).Value))
                        DataGridView3.Rows(satir).Cells(1).Value = 1 / Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value)
                        DataGridView3.Rows(satir).Cells(2).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value))
                    Next
                    DataGridView3.Columns(0).Name = "Y'=ln Y"
                    DataGridView3.Columns(1).Name = "X1=1/x"
                    DataGridView3.Columns(2).Name = "X2=ln x"
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button7.Enabled = True
                    crytahmin.Enabled = True
                    bagimsiz = 2
                    TabControl1.SelectTab(2)
                    Button3.PerformClick()
                    coka = DataGridView2.Rows(0).Cells(0).Value
                    cokb = DataGridView2.Rows(1).Cells(0).Value
                    cokc = DataGridView2.Rows(2).Cells(0).Value
                    cokr = Convert.ToDecimal(crr.Text)
                    cokrkare = Convert.ToDecimal(crrkare.Text)
                    cokdenk = crdenklem.Text
                    ra.Text = Math.Exp(coka)
                    rb.Text = Math.Exp(cokb)
                    rc.Text = cokc
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form is Y = A·(B^(1/x))·x^c.
                    rd.Text = "Y = " & ra.Text & "*(" & rb.Text & "^(1/x))*x^" & rc.Text
                    Dim satir2 As Integer
                    rvsy2 = 0
                    For satir2 = 0 To DataGridView1.RowCount - 2
                        rvsy2 += DataGridView3.Rows(satir2).Cells(0).Value ^ 2
                    Next
                    rvsn = cn
                    rvsyort = cy / cn
                    rvsy = cy
                    rvsx1y = cx1y
                    rvsx2y = cx2y
                    rvsa = cka
                    rvsb = ckb
                    rvsc = ckc

                    Button4.PerformClick()
                    coka = Nothing
                    cokb = Nothing
                    cokc = Nothing
                    cokr = Nothing
                    cokrkare = Nothing
                    cokdenk = ""
                    TabControl1.SelectTab(1)
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                End If

                'Reciprocal Quadratic Regression
                If karskare.Checked = True Then
                    ' Y = 1/(a + b·x + c·x²), fitted as 1/Y on x and x². Only Y is reciprocated,
                    ' so a zero Y throws and X may be anything.
                    Dim satir As Integer
                    c.Visible = True
                    rc.Visible = True
                    DataGridView3.ColumnCount = 3
                    DataGridView3.RowCount = DataGridView1.RowCount
                    For satir = 0 To DataGridView1.RowCount - 2
                        ' Column 0 takes 1/Y. The rvsy2 loop below therefore sums (1/Y)², not Y².
                        DataGridView3.Rows(satir).Cells(0).Value = 1 / Convert.ToDecimal(DataGridView1.Rows(satir).Cells(1).Value)
                        DataGridView3.Rows(satir).Cells(1).Value = Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value)
                        DataGridView3.Rows(satir).Cells(2).Value = Math.Pow(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value), 2)
                    Next
                    DataGridView3.Columns(0).Name = "Y'=1/Y"
                    DataGridView3.Columns(1).Name = "X1=x"
                    DataGridView3.Columns(2).Name = "X2=x^2"
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button7.Enabled = True
                    crytahmin.Enabled = True
                    bagimsiz = 2
                    TabControl1.SelectTab(2)
                    Button3.PerformClick()
                    coka = DataGridView2.Rows(0).Cells(0).Value
                    cokb = DataGridView2.Rows(1).Cells(0).Value
                    cokc = DataGridView2.Rows(2).Cells(0).Value
                    cokr = Convert.ToDecimal(crr.Text)
                    cokrkare = Convert.ToDecimal(crrkare.Text)
                    cokdenk = crdenklem.Text
                    ra.Text = coka
                    rb.Text = cokb
                    rc.Text = cokc
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form inverts the fitted quadratic, with the coefficients used
                    ' directly.
                    rd.Text = "Y = 1/(" & coka & " + " & cokb & "*x + " & cokc & "*x^2)"

                    Dim satir2 As Integer
                    rvsy2 = 0
                    For satir2 = 0 To DataGridView1.RowCount - 2
                        rvsy2 += DataGridView3.Rows(satir2).Cells(0).Value ^ 2
                    Next
                    rvsn = cn
                    rvsyort = cy / cn
                    rvsy = cy
                    rvsx1y = cx1y
                    rvsx2y = cx2y
                    rvsa = cka
                    rvsb = ckb
                    rvsc = ckc

                    Button4.PerformClick()
                    coka = Nothing
                    cokb = Nothing
                    cokc = Nothing
                    cokr = Nothing
                    cokrkare = Nothing
                    cokdenk = ""
                    TabControl1.SelectTab(1)
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                End If

                'Temsil Kök Regresyonu ( Representative Root Regression )
                If isik.Checked = True Then
                    ' Y = a + b·x + c/x², fitted as Y on x and 1/x², so a zero x throws in the
                    ' reciprocal.
                    Dim satir As Integer
                    c.Visible = True
                    rc.Visible = True
                    DataGridView3.ColumnCount = 3
                    DataGridView3.RowCount = DataGridView1.RowCount
                    For satir = 0 To DataGridView1.RowCount - 2
                        DataGridView3.Rows(satir).Cells(0).Value = Convert.ToDecimal(DataGridView1.Rows(satir).Cells(1).Value)
                        DataGridView3.Rows(satir).Cells(1).Value = Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value)
                        ' Math.Pow returns a Double, so 1 / x² is a Double division here. A zero x
                        ' gives Infinity, and the cell's value then cannot be converted to Decimal
                        ' where the grid is read.
                        DataGridView3.Rows(satir).Cells(2).Value = 1 / Math.Pow(Convert.ToDecimal(DataGridView1.Rows(satir).Cells(0).Value), 2)
                    Next
                    DataGridView3.Columns(0).Name = "Y"
                    DataGridView3.Columns(1).Name = "X1=x"
                    DataGridView3.Columns(2).Name = "X2=1/(x^2)"
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button7.Enabled = True
                    crytahmin.Enabled = True
                    bagimsiz = 2
                    TabControl1.SelectTab(2)
                    Button3.PerformClick()
                    coka = DataGridView2.Rows(0).Cells(0).Value
                    cokb = DataGridView2.Rows(1).Cells(0).Value
                    cokc = DataGridView2.Rows(2).Cells(0).Value
                    cokr = Convert.ToDecimal(crr.Text)
                    cokrkare = Convert.ToDecimal(crrkare.Text)
                    cokdenk = crdenklem.Text
                    ra.Text = coka
                    rb.Text = cokb
                    rc.Text = cokc
                    rr.Text = cokr
                    rrkare.Text = cokrkare
                    ' The displayed form is Y = a + b·x + c/(x²), with the coefficients used
                    ' directly.
                    rd.Text = "Y = " & coka & " + " & cokb & "*x + " & cokc & "/(x^2)"

                    Dim satir2 As Integer
                    rvsy2 = 0
                    For satir2 = 0 To DataGridView1.RowCount - 2
                        rvsy2 += DataGridView3.Rows(satir2).Cells(0).Value ^ 2
                    Next
                    rvsn = cn
                    rvsyort = cy / cn
                    rvsy = cy
                    rvsx1y = cx1y
                    rvsx2y = cx2y
                    rvsa = cka
                    rvsb = ckb
                    rvsc = ckc

                    Button4.PerformClick()
                    coka = Nothing
                    cokb = Nothing
                    cokc = Nothing
                    cokr = Nothing
                    cokrkare = Nothing
                    cokdenk = ""
                    TabControl1.SelectTab(1)
                    rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                End If

                'Saturation Regression ( Y = a*x / (b + x) )
                If mmk.Checked = True Then
                    ' Y = A·x/(B + x): 1/Y = 1/A + (B/A)·(1/x) is a line in the reciprocals. Both
                    ' columns are checked for zeros before any transform. Every row is checked,
                    ' and each zero found shows its own message.
                    For s3 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s3).Cells(0).Value) = 0 Then
                            ' The OkCancel choice is not read. Whichever button is pressed, only
                            ' cokhata decides whether the fit runs.
                            MsgBox("There is a 0 value in X Column, within the linearization operation, i can't use that.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                            cokhata = True
                        End If
                    Next
                    For s4 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s4).Cells(1).Value) = 0 Then
                            MsgBox("There is a 0 value in Y Column, within the linearization operation, i can't use that", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                            cokhata = True
                        End If
                    Next
                    ' With any zero found, the snapshot, transform and fit are skipped. The
                    ' statistics clicks after this If still run on the unchanged grid.
                    If cokhata = False Then
                        ' The snapshot is taken before the grid is overwritten with reciprocals,
                        ' so it holds the raw values.
                        Dim dizim0(DataGridView1.RowCount - 2, 1) As Decimal
                        Dim satirx, satiry As Integer
                        For satirx = 0 To DataGridView1.RowCount - 2
                            For satiry = 0 To 1
                                dizim0(satirx, satiry) = CDec(DataGridView1.Rows(satirx).Cells(satiry).Value)
                            Next
                        Next
                        Dim s As Integer
                        For s = 0 To DataGridView1.RowCount - 2
                            ' Both columns are replaced by their reciprocals, 1/Y and 1/x, in
                            ' place.
                            DataGridView1.Rows(s).Cells(1).Value = 1 / Convert.ToDecimal(DataGridView1.Rows(s).Cells(1).Value)
                            DataGridView1.Rows(s).Cells(0).Value = 1 / Convert.ToDecimal(DataGridView1.Rows(s).Cells(0).Value)
                        Next

                        TabControl1.SelectTab(0)
                        Temelistatistik.PerformClick()
                        RegDenk.PerformClick()
                        coka = Convert.ToDecimal(dra.Text)
                        cokb = Convert.ToDecimal(drb.Text)
                        cokr = Convert.ToDecimal(drr.Text)
                        cokrkare = Convert.ToDecimal(drrkare.Text)
                        cokdenk = drdenklem.Text
                        ' The fitted line is 1/Y = a' + b'·(1/x), so A = 1/a' and B = b'·A =
                        ' b'/a'. Example: a' = 0.5 and b' = 1 give A = 2 and B = 2, so Y = 2x/(2 +
                        ' x), and 1/Y = 0.5 + 1/x agrees. An intercept of 0 would throw in 1/coka.
                        ra.Text = 1 / coka
                        rb.Text = cokb * Convert.ToDecimal(ra.Text)
                        rr.Text = cokr
                        rrkare.Text = cokrkare
                        ' The displayed form is Y = (A·x)/(B + x), using the back-transformed
                        ' values.
                        rd.Text = "Y = (" & ra.Text & " * x ) / (" & rb.Text & " + x )"

                        ' As in geo, the rvs and xga values take the reciprocal-space statistics,
                        ' read before the grid is restored.
                        rvsy2 = ykare.Text
                        rvsn = n.Text
                        rvsyort = yort.Text
                        rvsy = sadey.Text
                        rvsxy = xy.Text
                        rvsa = dra.Text
                        rvsb = drb.Text
                        rvsx2 = xkare.Text
                        rvsxort = xort.Text

                        xgan = n.Text
                        xgay = rvsy
                        xgaxy = rvsxy
                        xgax2 = rvsx2
                        xgaxort = rvsxort
                        xgaa = rvsa
                        xgab = rvsb

                        coka = Nothing
                        cokb = Nothing
                        cokr = Nothing
                        cokrkare = Nothing
                        cokdenk = ""
                        rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                        ' Restores the raw cells from dizim0.
                        Dim satirk, satirl As Integer
                        For satirk = 0 To DataGridView1.RowCount - 2
                            For satirl = 0 To 1
                                DataGridView1.Rows(satirk).Cells(satirl).Value = dizim0(satirk, satirl)
                            Next
                        Next
                    End If
                    ' These clicks and the flag reset run whether or not the fit did, so a zero in
                    ' the data still leaves the statistics and the flag refreshed for the next
                    ' run.
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()
                    cokhata = False
                    TabControl1.SelectTab(1)
                End If

                'Lojistik Regresyon ( Logistic Regression )
                If loj.Checked = True Then
                    ' Logistic form Y = K/(1 + e^(a + b·x)) with K = the largest Y + 100. Zeros in
                    ' either column stop the fit, even though X is not transformed.
                    For s7 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s7).Cells(0).Value) = 0 Then
                            MsgBox("There is a 0 value in X Column, within the linearization operation, i can't use that.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                            cokhata = True
                        End If
                    Next
                    For s5 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s5).Cells(1).Value) = 0 Then
                            MsgBox("There is a 0 value in Y Column, within the linearization operation, i can't use that.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                            cokhata = True
                        End If
                    Next
                    If cokhata = False Then
                        ' The snapshot of raw values is taken before Y is replaced below.
                        Dim dizim1(DataGridView1.RowCount - 2, 1) As Decimal
                        Dim satir, satir2 As Integer
                        For satir = 0 To DataGridView1.RowCount - 2
                            For satir2 = 0 To 1
                                dizim1(satir, satir2) = CDec(DataGridView1.Rows(satir).Cells(satir2).Value)
                            Next
                        Next
                        Dim satirx As Integer
                        ' LojL becomes the largest Y, starting from 0, so if every Y is at or
                        ' below 0 it stays 0.
                        LojL = 0
                        For satirx = 0 To DataGridView1.RowCount - 2
                            If LojL < DataGridView1.Rows(satirx).Cells(1).Value Then
                                LojL = DataGridView1.Rows(satirx).Cells(1).Value
                            End If
                        Next
                        Dim satir4 As Integer
                        For satir4 = 0 To DataGridView1.RowCount - 2
                            ' The log argument stays above 0 for each Y with 0 < Y < LojL + 100.
                            ' Example: LojL = 20 and Y = 10 give ln(120/10 - 1) = ln 11 = 2.398.
                            DataGridView1.Rows(satir4).Cells(1).Value = Math.Log((LojL + 100) / Convert.ToDecimal(DataGridView1.Rows(satir4).Cells(1).Value) - 1)
                            ' X is written back unchanged, as a Decimal, so only Y is transformed
                            ' for the regression.
                            DataGridView1.Rows(satir4).Cells(0).Value = Convert.ToDecimal(DataGridView1.Rows(satir4).Cells(0).Value)
                        Next
                        TabControl1.SelectTab(0)
                        Temelistatistik.PerformClick()
                        RegDenk.PerformClick()
                        coka = Convert.ToDecimal(dra.Text)
                        cokb = Convert.ToDecimal(drb.Text)
                        cokr = Convert.ToDecimal(drr.Text)
                        cokrkare = Convert.ToDecimal(drrkare.Text)
                        cokdenk = drdenklem.Text
                        ra.Text = coka
                        rb.Text = cokb
                        rr.Text = cokr
                        rrkare.Text = cokrkare
                        ' The displayed ceiling is LojL + 100, the same K used in the transform,
                        ' so the shown curve inverts the fitted line.
                        rd.Text = "Y = " & (LojL + 100) & " / ( 1 + e^( " & ra.Text & " + " & rb.Text & " * x ) )"

                        rvsy2 = ykare.Text
                        rvsn = n.Text
                        rvsyort = yort.Text
                        rvsy = sadey.Text
                        rvsxy = xy.Text
                        rvsa = dra.Text
                        rvsb = drb.Text
                        rvsx2 = xkare.Text
                        rvsxort = xort.Text

                        xgan = n.Text
                        xgay = rvsy
                        xgaxy = rvsxy
                        xgax2 = rvsx2
                        xgaxort = rvsxort
                        xgaa = rvsa
                        xgab = rvsb

                        coka = Nothing
                        cokb = Nothing
                        cokr = Nothing
                        cokrkare = Nothing
                        cokdenk = ""
                        rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                        For satir = 0 To DataGridView1.RowCount - 2
                            For satir2 = 0 To 1
                                DataGridView1.Rows(satir).Cells(satir2).Value = dizim1(satir, satir2)
                            Next
                        Next
                    End If
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()
                    cokhata = False
                    TabControl1.SelectTab(1)
                End If

                'Büyüyen Regresyon ( Growing Regression )
                If buyuyen.Checked = True Then
                    ' Y = e^(a + b·x). A zero X only shows the message and does not set cokhata,
                    ' since X is used untransformed. A zero Y does block the fit, because ln Y is
                    ' taken.
                    For s8 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s8).Cells(0).Value) = 0 Then
                            MsgBox("There is a 0 value in X Column, within the linearization operation, i can't use that.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                        End If
                    Next
                    For s6 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s6).Cells(1).Value) = 0 Then
                            MsgBox("There is a 0 value in Y Column, within the linearization operation, i can't use that.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                            cokhata = True
                        End If
                    Next
                    ' When no zero was found in Y, the grid is snapshotted, Y is replaced with ln
                    ' Y, and the line ln Y = a + b·x is fitted.
                    If cokhata = False Then
                        Dim dizim2(DataGridView1.RowCount - 2, 1) As Decimal
                        Dim satir, satir2 As Integer
                        For satir = 0 To DataGridView1.RowCount - 2
                            For satir2 = 0 To 1
                                dizim2(satir, satir2) = CDec(DataGridView1.Rows(satir).Cells(satir2).Value)
                            Next
                        Next
                        Dim satir3 As Integer
                        For satir3 = 0 To DataGridView1.RowCount - 2
                            ' Y must be above 0; X is rewritten unchanged as a Decimal.
                            DataGridView1.Rows(satir3).Cells(1).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(satir3).Cells(1).Value))
                            DataGridView1.Rows(satir3).Cells(0).Value = Convert.ToDecimal(DataGridView1.Rows(satir3).Cells(0).Value)
                        Next
                        TabControl1.SelectTab(0)
                        Temelistatistik.PerformClick()
                        RegDenk.PerformClick()
                        coka = Convert.ToDecimal(dra.Text)
                        cokb = Convert.ToDecimal(drb.Text)
                        cokr = Convert.ToDecimal(drr.Text)
                        cokrkare = Convert.ToDecimal(drrkare.Text)
                        cokdenk = drdenklem.Text
                        ra.Text = coka
                        rb.Text = cokb
                        rr.Text = cokr
                        rrkare.Text = cokrkare
                        ' Both coefficients are shown raw, because the equation keeps them in the
                        ' exponent.
                        rd.Text = "Y = e^(" & ra.Text & " + " & rb.Text & " * x )"

                        rvsy2 = ykare.Text
                        rvsn = n.Text
                        rvsyort = yort.Text
                        rvsy = sadey.Text
                        rvsxy = xy.Text
                        rvsa = dra.Text
                        rvsb = drb.Text
                        rvsx2 = xkare.Text
                        rvsxort = xort.Text

                        xgan = n.Text
                        xgay = rvsy
                        xgaxy = rvsxy
                        xgax2 = rvsx2
                        xgaxort = rvsxort
                        xgaa = rvsa
                        xgab = rvsb

                        coka = Nothing
                        cokb = Nothing
                        cokr = Nothing
                        cokrkare = Nothing
                        cokdenk = ""
                        rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                        For satir = 0 To DataGridView1.RowCount - 2
                            For satir2 = 0 To 1
                                DataGridView1.Rows(satir).Cells(satir2).Value = dizim2(satir, satir2)
                            Next
                        Next
                    End If
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()
                    cokhata = False
                    TabControl1.SelectTab(1)
                End If

                'S-Curve Regression...
                If sreg.Checked = True Then
                    ' Y = e^(a + b/x): ln Y is fitted against 1/x. Zeros in either column block
                    ' the fit.
                    For s9 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s9).Cells(0).Value) = 0 Then
                            MsgBox("There is a 0 value in X Column, within the linearization operation, i can't use that.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                            cokhata = True
                        End If
                    Next
                    For s10 = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(s10).Cells(1).Value) = 0 Then
                            MsgBox("There is a 0 value in Y Column, within the linearization operation, i can't use that.", MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Look there is a zero!")
                            cokhata = True
                        End If
                    Next
                    If cokhata = False Then
                        Dim dizim3(DataGridView1.RowCount - 2, 1) As Decimal
                        Dim satirn, satirn2 As Integer
                        For satirn = 0 To DataGridView1.RowCount - 2
                            For satirn2 = 0 To 1
                                dizim3(satirn, satirn2) = CDec(DataGridView1.Rows(satirn).Cells(satirn2).Value)
                            Next
                        Next
                        Dim sykr As Integer
                        For sykr = 0 To DataGridView1.RowCount - 2
                            DataGridView1.Rows(sykr).Cells(1).Value = Math.Log(Convert.ToDecimal(DataGridView1.Rows(sykr).Cells(1).Value))
                            ' Y becomes ln Y and x becomes 1/x in place; both are undone from the
                            ' snapshot below.
                            DataGridView1.Rows(sykr).Cells(0).Value = 1 / Convert.ToDecimal(DataGridView1.Rows(sykr).Cells(0).Value)
                        Next
                        TabControl1.SelectTab(0)
                        Temelistatistik.PerformClick()
                        RegDenk.PerformClick()
                        coka = Convert.ToDecimal(dra.Text)
                        cokb = Convert.ToDecimal(drb.Text)
                        cokr = Convert.ToDecimal(drr.Text)
                        cokrkare = Convert.ToDecimal(drrkare.Text)
                        cokdenk = drdenklem.Text
                        ra.Text = coka
                        rb.Text = cokb
                        rr.Text = cokr
                        rrkare.Text = cokrkare
                        ' The displayed form is Y = e^(a + b/x).
                        rd.Text = "Y = e^(" & ra.Text & " + " & rb.Text & " / x )"

                        rvsy2 = ykare.Text
                        rvsn = n.Text
                        rvsyort = yort.Text
                        rvsy = sadey.Text
                        rvsxy = xy.Text
                        rvsa = dra.Text
                        rvsb = drb.Text
                        rvsx2 = xkare.Text
                        rvsxort = xort.Text

                        xgan = n.Text
                        xgay = rvsy
                        xgaxy = rvsxy
                        xgax2 = rvsx2
                        xgaxort = rvsxort
                        xgaa = rvsa
                        xgab = rvsb

                        coka = Nothing
                        cokb = Nothing
                        cokr = Nothing
                        cokrkare = Nothing
                        cokdenk = ""
                        rrkareyorum.Text = "Variation in Dependent variable (" & DataGridView1.Columns(1).HeaderText & ") is explained by the variation of independent variable (" & DataGridView1.Columns(0).HeaderText & ") with %" & (100 * rrkare.Text) & " precision."

                        Dim satirn1, satirn3 As Integer
                        For satirn1 = 0 To DataGridView1.RowCount - 2
                            For satirn3 = 0 To 1
                                DataGridView1.Rows(satirn1).Cells(satirn3).Value = dizim3(satirn1, satirn3)
                            Next
                        Next
                    End If
                    Temelistatistik.PerformClick()
                    RegDenk.PerformClick()
                    cokhata = False
                    TabControl1.SelectTab(1)
                End If

                'Find the Best Equation...
                If eniyi.Checked = True Then
                    ' One r² per candidate: indices 0–20 are the twenty-one curve models in the
                    ' order they are tried below, and index 21 is the plain linear fit of the
                    ' untransformed data.
                    Dim korelasyon(21) As Decimal
                    Dim sira As Integer
                    ' Each model is chosen by checking its option and clicking rh again, which
                    ' re-enters this handler. A nested click only avoids re-entering this block if
                    ' eniyi is no longer checked by then, and eniyi is checked again only after
                    ' the last model has run.
                    kuv.Checked = True
                    rh.PerformClick()
                    ' rrkare.Text is read right after each nested click, so each entry is the r²
                    ' that model left on screen. For the grid-transform models, this is the r² of
                    ' the transformed data.
                    korelasyon(0) = rrkare.Text
                    tkuv.Checked = True
                    rh.PerformClick()
                    korelasyon(1) = rrkare.Text
                    ustel.Checked = True
                    rh.PerformClick()
                    korelasyon(2) = rrkare.Text
                    tustel.Checked = True
                    rh.PerformClick()
                    korelasyon(3) = rrkare.Text
                    log.Checked = True
                    rh.PerformClick()
                    korelasyon(4) = rrkare.Text
                    tlog.Checked = True
                    rh.PerformClick()
                    korelasyon(5) = rrkare.Text
                    buhar.Checked = True
                    rh.PerformClick()
                    korelasyon(6) = rrkare.Text
                    ' The indices follow this calling order, not the order of the blocks above:
                    ' mmk is 7 and karesel is 8. The rerun chain below uses the same numbering, so
                    ' both must change together.
                    mmk.Checked = True
                    rh.PerformClick()
                    korelasyon(7) = rrkare.Text
                    karesel.Checked = True
                    rh.PerformClick()
                    korelasyon(8) = rrkare.Text
                    geo.Checked = True
                    rh.PerformClick()
                    korelasyon(9) = rrkare.Text
                    tgeo.Checked = True
                    rh.PerformClick()
                    korelasyon(10) = rrkare.Text
                    kok.Checked = True
                    rh.PerformClick()
                    korelasyon(11) = rrkare.Text
                    hoerl.Checked = True
                    rh.PerformClick()
                    korelasyon(12) = rrkare.Text
                    thoerl.Checked = True
                    rh.PerformClick()
                    korelasyon(13) = rrkare.Text
                    kars.Checked = True
                    rh.PerformClick()
                    korelasyon(14) = rrkare.Text
                    karskare.Checked = True
                    rh.PerformClick()
                    korelasyon(15) = rrkare.Text
                    hiper.Checked = True
                    rh.PerformClick()
                    korelasyon(16) = rrkare.Text
                    isik.Checked = True
                    rh.PerformClick()
                    korelasyon(17) = rrkare.Text
                    loj.Checked = True
                    rh.PerformClick()
                    korelasyon(18) = rrkare.Text
                    buyuyen.Checked = True
                    rh.PerformClick()
                    korelasyon(19) = rrkare.Text
                    sreg.Checked = True
                    rh.PerformClick()
                    korelasyon(20) = rrkare.Text
                    ' eniyi is checked again so the option shown matches the search once it
                    ' finishes.
                    eniyi.Checked = True
                    TabControl1.SelectTab(0)
                    ' Index 21 is read after only the Temelistatistik click on tab 0, so it is
                    ' drrkare as it stands after that click on the restored raw data.
                    Temelistatistik.PerformClick()
                    korelasyon(21) = drrkare.Text
                    ' Keeps the first strictly largest r², so ties go to the lower index. Example:
                    ' entries 2 and 8 both at 0.95 select 2. If no entry is above 0, enbdenklem
                    ' keeps its value from before this search.
                    enbbul = 0
                    For sira = 0 To 21
                        If korelasyon(sira) > enbbul Then
                            enbbul = korelasyon(sira)
                            enbdenklem = sira
                        End If
                    Next
                    ' Tab 1 is selected before the winner is rerun, so the rerun's results are the
                    ' last ones shown.
                    TabControl1.SelectTab(1)

                    ' The winning model is rerun so that every result control, the rvs values and
                    ' the grids end up holding that model's output rather than the last model
                    ' tried, which was sreg.
                    If enbdenklem = 0 Then
                        kuv.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 1 Then
                        tkuv.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 2 Then
                        ustel.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 3 Then
                        tustel.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 4 Then
                        log.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 5 Then
                        tlog.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 6 Then
                        buhar.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 7 Then
                        mmk.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 8 Then
                        karesel.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 9 Then
                        geo.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 10 Then
                        tgeo.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 11 Then
                        kok.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 12 Then
                        hoerl.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 13 Then
                        thoerl.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 14 Then
                        kars.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 15 Then
                        karskare.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 16 Then
                        hiper.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 17 Then
                        isik.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 18 Then
                        loj.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 19 Then
                        buyuyen.Checked = True
                        rh.PerformClick()
                    End If

                    If enbdenklem = 20 Then
                        sreg.Checked = True
                        rh.PerformClick()
                    End If

                    ' When the plain linear fit wins, every curve option is unchecked, so no model
                    ' block runs on a later click until one is chosen again.
                    If enbdenklem = 21 Then
                        kuv.Checked = False
                        tkuv.Checked = False
                        ustel.Checked = False
                        tustel.Checked = False
                        log.Checked = False
                        tlog.Checked = False
                        buhar.Checked = False
                        mmk.Checked = False
                        karesel.Checked = False
                        geo.Checked = False
                        tgeo.Checked = False
                        kok.Checked = False
                        hoerl.Checked = False
                        thoerl.Checked = False
                        kars.Checked = False
                        karskare.Checked = False
                        hiper.Checked = False
                        isik.Checked = False
                        loj.Checked = False
                        buyuyen.Checked = False
                        sreg.Checked = False

                        ' The linear fit is shown on tab 0 by clicking Temelistatistik and then
                        ' RegDenk on the untransformed grid.
                        TabControl1.SelectTab(0)
                        Temelistatistik.PerformClick()
                        RegDenk.PerformClick()
                    End If

                End If


            End If

        End If
    End Sub
End Class
