' Handles a form's grid of X/Y data rows and the chart drawn from it. Row deletion and a check run
' on entering GroupBox4 guard the input data. The model radio buttons show a picture resource for
' each model and clear the result boxes through Button9. GrafCiz plots the rows and then a curve
' built from the coefficients in ra, rb and rc, or in dra and drb for the linear fallback. Drawing
' reads those boxes as numbers, so they must hold results again after a model change has cleared
' them.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' State shared by handlers: silmecevabi holds the last delete-confirmation answer, cokhat marks
    ''' data the linearization check rejects, and LojL holds the logistic limit used when drawing.
    ''' </summary>
    Dim silmecevabi As MsgBoxResult
    Dim cokhat As Boolean
    Dim LojL As Decimal

    ''' <summary>
    ''' Only SelectedRows(0) is removed, so when several rows are selected, one click deletes one of
    ''' them. The answer is kept in the shared field silmecevabi rather than a local variable.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If (DataGridView1.SelectedRows.Count > 0) Then
            silmecevabi = MsgBox("May i delete the row?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Permission")
            ' Any answer other than Yes leaves the grid unchanged.
            If silmecevabi = MsgBoxResult.Yes Then
                DataGridView1.Rows.Remove(DataGridView1.SelectedRows(0))
                ' Removing a row does not touch the result boxes or the chart, so anything shown
                ' still reflects the old data until it is computed again.
                MsgBox("You must recalculate the datas", MsgBoxStyle.Information, "Information")
            End If
        Else
            MsgBox("Select the row please..", MsgBoxStyle.Information, "Which Row?")
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Any exception raised while showing IletisimFormu is caught and ignored, so the click then
    ''' has no visible effect.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            IletisimFormu.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button becomes checked and when it becomes unchecked, so
    ''' switching between two of these models runs both handlers.
    ''' </summary>
    Private Sub buhar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buhar.CheckedChanged
        PictureBox2.Image = My.Resources.buharbasdenk
        ' PerformClick raises Click only while Button9 is enabled and visible. The results are
        ' therefore cleared only if Button9 is enabled at that moment, and the line after it
        ' leaves Button9 disabled in either case.
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub karesel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles karesel.CheckedChanged
        PictureBox2.Image = My.Resources.kareseldenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub geo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles geo.CheckedChanged
        PictureBox2.Image = My.Resources.geometrikdenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub tgeo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tgeo.CheckedChanged
        PictureBox2.Image = My.Resources.tersgeometrikdenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub hoerl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hoerl.CheckedChanged
        PictureBox2.Image = My.Resources.hoerldenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub thoerl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thoerl.CheckedChanged
        PictureBox2.Image = My.Resources.tershoerldenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub karskare_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles karskare.CheckedChanged
        PictureBox2.Image = My.Resources.karsiliklikareseldenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub isik_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isik.CheckedChanged
        PictureBox2.Image = My.Resources.isikapasitesidenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    Private Sub mmk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mmk.CheckedChanged
        PictureBox2.Image = My.Resources.micmendenk
        Button9.PerformClick()
        Button9.Enabled = False
    End Sub

    ''' <summary>
    ''' Blanks every coefficient and fit-statistic box and hides the third coefficient. GrafCiz
    ''' converts these boxes to numbers, so drawing needs them filled again first.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ra.Text = ""
        rb.Text = ""
        rc.Text = ""
        rd.Text = ""
        rr.Text = ""
        rrkare.Text = ""
        rrkareyorum.Text = ""
        Button9.Enabled = False
        rxt.Enabled = False
        ryt.Enabled = False
        c.Visible = False
        ' Hiding rc does not stop GrafCiz from reading it. The quadratic, Hoerl, vapour pressure
        ' and heat capacity branches still convert rc.Text.
        rc.Visible = False
    End Sub

    ''' <summary>
    ''' Runs each time focus enters GroupBox4. cokhat is reset first, so the flag reflects only the
    ''' current grid contents.
    ''' </summary>
    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter
        cokhat = False
        ' The loop stops at RowCount - 2, so the grid's last row is never checked. The same bound
        ' is used in GrafCiz.
        For i = 0 To Val(DataGridView1.RowCount) - 2
            ' An empty cell converts to 0 and is flagged like a typed 0.
            If Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) = 0 Or Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) = 1 Then
                cokhat = True
            End If
        Next
        For i = 0 To Val(DataGridView1.RowCount) - 2
            ' Only 0 is rejected in the Y column, so Y = 1 passes here even though X = 1 does not.
            If Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) = 0 Then
                cokhat = True
            End If
        Next
        If cokhat = True Then
            MsgBox("There is a 0 or 1 value in, X or Y Column, within the linearization operation, i can't use that. Please change the datas", MsgBoxStyle.Exclamation, "Look there is a 0 or 1")
            ' Switching to the first tab moves the user off the calculation group until the data
            ' is changed.
            TabControl1.SelectTab(0)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other model handlers, this one only changes the picture and leaves the results
    ''' and Button9 as they are.
    ''' </summary>
    Private Sub eniyi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eniyi.CheckedChanged
        PictureBox2.Image = My.Resources.enb
    End Sub

    Private Sub GrafCiz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrafCiz.Click

        ' Clearing first means each click rebuilds both series rather than adding points to an
        ' earlier plot.
        Grafik.Series.Clear()
        Grafik.Series.Add("X Values")
        Grafik.Series("X Values").ChartType = SeriesChartType.Point
        For i As Integer = 0 To DataGridView1.RowCount - 2
            ' Each grid row becomes one scatter point at (column 0, column 1).
            Grafik.Series("X Values").Points.AddXY(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value), Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))
        Next
        Grafik.Series("X Values").ChartArea = "ChartArea1"
        Grafik.Series.Add("Regression")
        Grafik.Series("Regression").ChartType = SeriesChartType.Line
        ' The curve is sampled from the smallest X to the largest in steps of 0.001, whatever the
        ' row order. For X from 1 to 10 this adds about 9001 points.
        Dim enkucukx As Double = Convert.ToDecimal(DataGridView1.Rows(0).Cells(0).Value)
        Dim enbuyukx As Double = enkucukx
        ' Starts at 1 because row 0 has already seeded both the minimum and the maximum.
        For i As Integer = 1 To DataGridView1.RowCount - 2
            enkucukx = Math.Min(enkucukx, Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))
            enbuyukx = Math.Max(enbuyukx, Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))
        Next
        ' The ElseIf chain draws only the first checked model, and linear is the fallback when
        ' none of the listed buttons is checked.
        If kuv.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = a·x^b. With a = 2 and b = 0.5, the point at x = 4 is 4.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * i ^ Convert.ToDecimal(rb.Text))
                model.Text = "Power Regression Model"
            Next
        ElseIf tkuv.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = a·b^x. With a = 2 and b = 3, x = 2 gives 18.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * Convert.ToDecimal(rb.Text) ^ i)
                model.Text = "Modified Power Regression Model"
            Next
        ElseIf ustel.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * Exp(Convert.ToDecimal(rb.Text) * i))
                model.Text = "Exponential Regression Model"
            Next
        ElseIf tustel.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * Exp(Convert.ToDecimal(rb.Text) / i))
                model.Text = "Modified Exponential Regression Model"
            Next
        ElseIf log.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = a + b·ln x, so the curve passes through a at x = 1.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) * Math.Log(i))
                model.Text = "Logarithim Regression Model"
            Next
        ElseIf tlog.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' At x = 1 the logarithm is 0, so this curve passes through 1/a.
                Grafik.Series("Regression").Points.AddXY(i, 1 / (Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) * Math.Log(i)))
                model.Text = "Reciprocal Logarithim Regression Model"
            Next
        ElseIf buhar.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = e^(a + b/x + c·ln x), which uses all three coefficient boxes.
                Grafik.Series("Regression").Points.AddXY(i, Exp(Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) / i + Convert.ToDecimal(rc.Text) * Math.Log(i)))
                model.Text = "Vapour Pressure Regression Model"
            Next
        ElseIf mmk.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = a·x/(b + x). At x = b the curve is a/2, so with a = 10 and b = 2 the point
                ' at x = 2 is 5.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * i / (Convert.ToDecimal(rb.Text) + i))
                model.Text = "Michaelis-Menten Regression Model"
            Next
        ElseIf karesel.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) * i + Convert.ToDecimal(rc.Text) * i ^ 2)
                model.Text = "Quadratic Regression Model"
            Next
        ElseIf geo.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' The exponent grows with x: y = a·x^(b·x), so with a = 1 and b = 1, x = 2 gives
                ' 4.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * i ^ (Convert.ToDecimal(rb.Text) * i))
                model.Text = "Geometric Regression Model"
            Next
        ElseIf tgeo.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * i ^ (Convert.ToDecimal(rb.Text) / i))
                model.Text = "Modified Geometric Regression Model"
            Next
        ElseIf kok.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = a·b^(1/x). With a = 1 and b = 8, x = 3 gives 2.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * Convert.ToDecimal(rb.Text) ^ (1 / i))
                model.Text = "Root Regression Model"
            Next
        ElseIf hoerl.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = a·b^x·x^c, which combines the modified power and power forms.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * Convert.ToDecimal(rb.Text) ^ i * i ^ Convert.ToDecimal(rc.Text))
                model.Text = "Hoerl Regression Model"
            Next
        ElseIf thoerl.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) * Convert.ToDecimal(rb.Text) ^ (1 / i) * i ^ Convert.ToDecimal(rc.Text))
                model.Text = "Modified Hoerl Regression Model"
            Next
        ElseIf kars.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = 1/(a + b·x). With a = 1 and b = 1, x = 3 gives 0.25.
                Grafik.Series("Regression").Points.AddXY(i, 1 / (Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) * i))
                model.Text = "Reciprocal Regression Model"
            Next
        ElseIf karskare.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                Grafik.Series("Regression").Points.AddXY(i, 1 / (Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) * i + Convert.ToDecimal(rc.Text) * i ^ 2))
                model.Text = "Reciprocal Quadratic Regression Model"
            Next
        ElseIf hiper.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) / (i))
                model.Text = "Hyperbolic Regression Model"
            Next
        ElseIf isik.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' ^ binds tighter than /, so the last term is c divided by x squared. With c = 4,
                ' x = 2 adds 1.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(ra.Text) + Convert.ToDecimal(rb.Text) * i + Convert.ToDecimal(rc.Text) / i ^ 2)
                model.Text = "Heat Capacity Regression Model"
            Next
        ElseIf loj.Checked = True Then
            ' LojL is a form field, so the limit computed on this click is the value kept after
            ' drawing.
            LojL = 0
            For i = 0 To DataGridView1.RowCount - 2
                ' LojL ends as the largest Y plus 100 and serves as the upper limit of the
                ' logistic curve. With Y up to 50, LojL is 150 and the curve is 150 / (1 + e^(a +
                ' b·x)). Because it starts from 0, all-negative Y gives a limit of 100.
                If LojL < DataGridView1.Rows(i).Cells(1).Value Then
                    LojL = DataGridView1.Rows(i).Cells(1).Value
                End If
            Next
            LojL = LojL + 100
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' ra.Text and rb.Text are converted to Double implicitly here, unlike the
                ' Convert.ToDecimal calls in the other branches. With LojL = 150, a = -2, b = 0.5
                ' and x = 4, the exponent is 0 and the point is 75.
                Grafik.Series("Regression").Points.AddXY(i, LojL / (1 + Exp(ra.Text + rb.Text * i)))
                model.Text = "Logistic Regression Model"
            Next
        ElseIf buyuyen.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = e^(a + b·x). With a = 0 and b = 1, x = 1 gives e.
                Grafik.Series("Regression").Points.AddXY(i, Exp(ra.Text + rb.Text * i))
                model.Text = "Growth Regression Model"
            Next
        ElseIf sreg.Checked = True Then
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' y = e^(a + b/x), so b scales the reciprocal of x instead of x itself.
                Grafik.Series("Regression").Points.AddXY(i, Exp(ra.Text + rb.Text / (i)))
                model.Text = "S Regression Model"
            Next
        Else
            For i As Double = enkucukx To enbuyukx Step 0.001
                ' The linear fallback reads dra and drb, not ra and rb, so the values Button9
                ' clears do not affect this line.
                Grafik.Series("Regression").Points.AddXY(i, Convert.ToDecimal(dra.Text) + Convert.ToDecimal(drb.Text) * i)
                model.Text = "Linear Regression Model"
            Next
        End If
        Grafik.Series("Regression").ChartArea = "ChartArea1"

    End Sub
End Class
