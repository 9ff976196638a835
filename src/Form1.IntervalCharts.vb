' Draws confidence and prediction bands around a fitted straight line Y = a + bX whenever
' TabControl2 is clicked. It works from the intercept and slope in xgaa and xgab and the values
' xgan, xgay, xgaxy, xgax2 and xgaxort, all fields shared with the rest of the form. The interval
' pages are refused, and the user is sent to the testing tab, while tayorum2 holds no test
' verdict; that same empty check later skips all drawing. Where a verdict reads "Parameter is
' inconsistent.", the line is refitted with that parameter forced to zero before the equation text
' and charts are produced. Chart1 gets the band for the mean response and Chart2 the wider band
' for a single new observation, both spanning the X values in DataGridView1.
Imports System.Data.Odbc
Imports System.Text.RegularExpressions.Capture
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click of TabControl2, not only on tabs 4 and 5, so the equation labels and
    ''' both charts are rebuilt on each click while a verdict exists.
    ''' </summary>
    Private Sub TabControl2_Click(sender As Object, e As EventArgs) Handles TabControl2.Click
        ' Shared by both kinds of loop below: it counts grid rows for the point series and walks X
        ' values in 0.001 steps for the bands, which is why it is Double.
        Dim x As Double
        ' An empty tayorum2 means no parameter test verdict yet; the bands below read tttablo and
        ' SYX, so tab 4 is refused and the user is moved to tab 1.
        If TabControl2.SelectedIndex = 4 Then
            If tayorum2.Text = "" Then
                MsgBox("Before making spesific confidence intervals, you must test parameters, i redirected you to that tap.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Test Priority")
                TabControl2.SelectTab(1)
            End If
        End If

        ' Checked after the tab-4 gate, so once that gate has switched to tab 1 this one no longer
        ' matches and only one message box appears.
        If TabControl2.SelectedIndex = 5 Then
            If tayorum2.Text = "" Then
                MsgBox("Before making spesific prediction intervals, you must test parameters, i redirected you to that tap.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Test Priority")
                TabControl2.SelectTab(1)
            End If
        End If

        ' eniyi and the all-unchecked case are tested apart from the ElseIf chain, so with eniyi
        ' and a chain model both checked the refit runs twice; the result is the same because each
        ' refit recomputes from the shared sums.
        If eniyi.Checked Then
            ' Intercept judged inconsistent: refit as a line through the origin with slope xgaxy /
            ' xgax2. Example: xgaxy = 40 and xgax2 = 20 give Y = 0 + 2 * X.
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            ' Slope judged inconsistent: the line becomes flat at xgay / xgan. This check runs
            ' after the intercept one, so if both verdicts say inconsistent the flat line wins
            ' with a = xgay / xgan and b = 0.
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            ' Numbers are joined in the current culture's format, so a negative slope shows as "Y
            ' = 2 + -0.5 * X".
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        End If

        ' With no model checked at all, the plain linear fit is used and the same refit applies.
        If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        End If

        ' Models absent from this chain and from the eniyi test (buhar, karesel, hoerl, thoerl,
        ' karskare, isik) leave beldenklem unchanged.
        If kuv.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tkuv.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf ustel.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tustel.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf log.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tlog.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf kok.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf kars.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf hiper.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf mmk.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf geo.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tgeo.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf loj.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf buyuyen.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf sreg.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beldenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        End If

        ' Shown on every click while one of these models is checked; it does not stop the drawing
        ' below, which still uses the current xgaa and xgab.
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            MsgBox("Current Model isn't avaliale for test", MsgBoxStyle.Information, "Test isn't available")
        End If

        ' Skips Chart1 entirely, leaving its earlier series in place; execution resumes at devame,
        ' which still runs the Chart2 half.
        If tayorum2.Text = "" Then
            GoTo devame
        End If

        ' Clearing first matters because adding a series whose name already exists throws, and
        ' every click adds the same three names again.
        Chart1.Series.Clear()
        Chart1.Series.Add("Regression Value")
        Chart1.Series("Regression Value").ChartType = DataVisualization.Charting.SeriesChartType.Point

        ' RowCount - 2 stops before the grid's last row, which is the empty new-entry row when the
        ' grid allows adding rows; with n data rows the indices run 0 to n - 1.
        For x = 0 To DataGridView1.RowCount - 2
            ' Plots the fitted value a + b·X at each observed X rather than the observed Y, so
            ' these points lie on the line the bands surround.
            Chart1.Series("Regression Value").Points.AddXY(Convert.ToDecimal(DataGridView1.Rows(x).Cells(0).Value), CDec(xgaa + Convert.ToDecimal(DataGridView1.Rows(x).Cells(0).Value) * xgab))
        Next
        Chart1.Series("Regression Value").ChartArea = "ChartArea1"


        Chart1.Series.Add("Upper Bound")
        Chart1.Series("Upper Bound").ChartType = DataVisualization.Charting.SeriesChartType.Line
        ' Only the first and last grid rows set the range, so they should hold the smallest and
        ' largest X; if the first X exceeds the last, the loop runs zero times and no band is
        ' drawn. A range of 1 to 5 adds about 4001 points. With no data row, RowCount - 2 is -1
        ' and the row lookup throws.
        For x = CDbl(Convert.ToDecimal(DataGridView1.Rows(0).Cells(0).Value)) To CDbl(Convert.ToDecimal(DataGridView1.Rows(DataGridView1.RowCount - 2).Cells(0).Value)) Step 0.001
            ' Upper confidence limit for the mean response: a + bX + t·Syx·sqrt(1/n + (X -
            ' xgaxort)² / (xgax2 - n·xgaxort²)). Example: a = 2, b = 0.5, n = 5, xgaxort = 3,
            ' xgax2 = 55, t = 3.182, Syx = 1; at X = 5 the root is sqrt(0.2 + 4/10) = 0.775, so
            ' the limit is 4.5 + 2.465 = 6.965. tttablo and SYX are parsed from text at every
            ' point, so non-numeric text throws on the first point.
            Chart1.Series("Upper Bound").Points.AddXY(x, CDbl(xgaa) + CDbl(xgab) * x + CDbl(tttablo.Text) * CDbl(SYX.Text) * (1 / xgan + (x - CDbl(xgaxort)) ^ 2 / (CDbl(xgax2) - CDbl(xgan) * CDbl(xgaxort) ^ 2)) ^ 0.5)
        Next
        Chart1.Series("Upper Bound").ChartArea = "ChartArea1"

        Chart1.Series.Add("Lower Bound")
        Chart1.Series("Lower Bound").ChartType = DataVisualization.Charting.SeriesChartType.Line
        For x = CDbl(Convert.ToDecimal(DataGridView1.Rows(0).Cells(0).Value)) To CDbl(Convert.ToDecimal(DataGridView1.Rows(DataGridView1.RowCount - 2).Cells(0).Value)) Step 0.001
            ' Mirror of the upper limit with the margin subtracted; in the example above the lower
            ' limit at X = 5 is 4.5 - 2.465 = 2.035. The band is narrowest at X = xgaxort, where
            ' only 1/n remains under the root.
            Chart1.Series("Lower Bound").Points.AddXY(x, CDbl(xgaa) + CDbl(xgab) * x - CDbl(tttablo.Text) * CDbl(SYX.Text) * (1 / xgan + (x - CDbl(xgaxort)) ^ 2 / (CDbl(xgax2) - CDbl(xgan) * CDbl(xgaxort) ^ 2)) ^ 0.5)
        Next
        Chart1.Series("Lower Bound").ChartArea = "ChartArea1"
devame:
        ' Reached whether or not Chart1 was drawn, so the second page's model label stays in step
        ' with the first.
        xtamodel.Text = xgamodel.Text

        ' Same refit as the first half, now writing beltdenklem; xgaa and xgab already hold any
        ' earlier refit, and recomputing from the sums leaves them unchanged.
        If eniyi.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        End If

        If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        End If

        ' Same model list as the first chain; models outside it leave beltdenklem as it was.
        If kuv.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tkuv.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf ustel.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tustel.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf log.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tlog.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf kok.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf kars.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf hiper.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf mmk.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf geo.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf tgeo.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf loj.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf buyuyen.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        ElseIf sreg.Checked Then
            If tayorum2.Text = "Parameter is inconsistent." Then
                xgab = xgaxy / xgax2
                xgaa = 0
            End If
            If tbyorum2.Text = "Parameter is inconsistent." Then
                xgaa = xgay / xgan
                xgab = 0
            End If
            beltdenklem.Text = "Y = " & xgaa & " + " & xgab & " * X"
        End If

        ' The same notice again, so a click with such a model checked shows two message boxes.
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            MsgBox("Current Model isn't avaliale for test", MsgBoxStyle.Information, "Test isn't available")
        End If

        ' Skips Chart2 and ends the handler at devam.
        If tayorum2.Text = "" Then
            GoTo devam
        End If

        ' Only Chart2 is cleared here; Chart1 was already rebuilt in the first half.
        Chart2.Series.Clear()
        Chart2.Series.Add("Regression Value")
        Chart2.Series("Regression Value").ChartType = DataVisualization.Charting.SeriesChartType.Point
        ' Same fitted points as Chart1; Step 1 is the default step.
        For x = 0 To DataGridView1.RowCount - 2 Step 1
            Chart2.Series("Regression Value").Points.AddXY(Convert.ToDecimal(DataGridView1.Rows(x).Cells(0).Value), CDec(xgaa + Convert.ToDecimal(DataGridView1.Rows(x).Cells(0).Value) * xgab))
        Next
        Chart2.Series("Regression Value").ChartArea = "ChartArea1"

        Chart2.Series.Add("Upper Bound")
        Chart2.Series("Upper Bound").ChartType = DataVisualization.Charting.SeriesChartType.Line
        ' Same X range and 0.001 step as Chart1, with the same need for at least one data row.
        For x = CDbl(Convert.ToDecimal(DataGridView1.Rows(0).Cells(0).Value)) To CDbl(Convert.ToDecimal(DataGridView1.Rows(DataGridView1.RowCount - 2).Cells(0).Value)) Step 0.001
            ' Prediction limit for one new observation: the extra + 1 under the root adds the
            ' scatter of a single Y around the line, so for the same t and Syx this band is wider
            ' than Chart1's. With the example numbers at X = 5 the root becomes sqrt(1.6) = 1.265,
            ' the margin 4.025 and the upper limit 8.525.
            Chart2.Series("Upper Bound").Points.AddXY(x, CDbl(xgaa) + CDbl(xgab) * x + CDbl(tttablo.Text) * CDbl(SYX.Text) * (1 / xgan + 1 + (x - CDbl(xgaxort)) ^ 2 / (CDbl(xgax2) - CDbl(xgan) * CDbl(xgaxort) ^ 2)) ^ 0.5)
        Next
        Chart2.Series("Upper Bound").ChartArea = "ChartArea1"

        Chart2.Series.Add("Lower Bound")
        Chart2.Series("Lower Bound").ChartType = DataVisualization.Charting.SeriesChartType.Line
        For x = CDbl(Convert.ToDecimal(DataGridView1.Rows(0).Cells(0).Value)) To CDbl(Convert.ToDecimal(DataGridView1.Rows(DataGridView1.RowCount - 2).Cells(0).Value)) Step 0.001
            ' Lower prediction limit; in the example it is 4.5 - 4.025 = 0.475 at X = 5.
            Chart2.Series("Lower Bound").Points.AddXY(x, CDbl(xgaa) + CDbl(xgab) * x - CDbl(tttablo.Text) * CDbl(SYX.Text) * (1 / xgan + 1 + (x - CDbl(xgaxort)) ^ 2 / (CDbl(xgax2) - CDbl(xgan) * CDbl(xgaxort) ^ 2)) ^ 0.5)
        Next
        Chart2.Series("Lower Bound").ChartArea = "ChartArea1"

' Target of the jump taken when no verdict exists; nothing follows it, so reaching it ends the
' handler.
devam:
    End Sub
End Class
