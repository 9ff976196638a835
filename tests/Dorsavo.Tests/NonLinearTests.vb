''' <summary>
''' Fits each nonlinear model on data made exactly from that model and checks that the constants
''' come back. Formula turns a model key and constants a, b, c into a function. Rows samples that
''' function at X = 2 to 7 into typed rows, and Program.Fit hands them to the shared window. The
''' tests then read the fit, the equation text, the prediction buttons, the graph tab and the clean
''' buttons. Starting at 2 keeps out X = 1, which the model tab refuses.
''' </summary>
Public Class NonLinearTests
    ''' <summary>Rows X = 2 … 7 with Y from the model's own formula.</summary>
    Friend Shared Function Rows(ByVal model As Func(Of Double, Double)) As String()
        ' G15 keeps fifteen significant digits so the typed data stay close enough to the model
        ' for four-place checks. The decimal mark follows the current culture, as in the other
        ' typed rows.
        Return Enumerable.Range(2, 6).Select(Function(x) x & " " & model(x).ToString("G15")).ToArray()
    End Function

    Friend Shared Function Formula(ByVal model As String, ByVal a As Double, ByVal b As Double, ByVal c As Double) As Func(Of Double, Double)
        ' buhar, karesel, hoerl, thoerl, karskare and isik are the six keys that use c; for the
        ' others c is ignored, and their test rows pass 0.
        Select Case model
            Case "kuv" : Return Function(x) a * x ^ b
            Case "tkuv" : Return Function(x) a * b ^ x
            Case "ustel" : Return Function(x) a * Math.Exp(b * x)
            Case "tustel" : Return Function(x) a * Math.Exp(b / x)
            Case "log" : Return Function(x) a + b * Math.Log(x)
            Case "tlog" : Return Function(x) 1 / (a + b * Math.Log(x))
            Case "kok" : Return Function(x) a * b ^ (1 / x)
            Case "kars" : Return Function(x) 1 / (a + b * x)
            Case "hiper" : Return Function(x) a + b / x
            Case "buhar" : Return Function(x) Math.Exp(a + b / x + c * Math.Log(x))
            Case "karesel" : Return Function(x) a + b * x + c * x ^ 2
            Case "geo" : Return Function(x) a * x ^ (b * x)
            Case "tgeo" : Return Function(x) a * x ^ (b / x)
            Case "hoerl" : Return Function(x) a * b ^ x * x ^ c
            Case "thoerl" : Return Function(x) a * b ^ (1 / x) * x ^ c
            Case "karskare" : Return Function(x) 1 / (a + b * x + c * x ^ 2)
            Case "isik" : Return Function(x) a + b * x + c / x ^ 2
            Case "mmk" : Return Function(x) a * x / (b + x)
            ' The logistic limit is the largest Y, here at X = 2, plus 100.
            Case "loj" : Return Function(x) 100 * (1 + Math.Exp(-a - 2 * b)) / (1 + Math.Exp(a + b * x))
            Case "buyuyen" : Return Function(x) Math.Exp(a + b * x)
            Case "sreg" : Return Function(x) Math.Exp(a + b / x)
        End Select
        ' Reached when no Case matched the key, so a mistyped key fails loudly instead of yielding
        ' Nothing.
        Throw New ArgumentException(model)
    End Function

    <Theory>
    <InlineData("kuv", 3, 2, 0)>
    <InlineData("tkuv", 2, 1.5, 0)>
    <InlineData("ustel", 2, 0.5, 0)>
    <InlineData("tustel", 2, 3, 0)>
    <InlineData("log", 1, 2, 0)>
    <InlineData("tlog", 1, 2, 0)>
    <InlineData("kok", 2, 3, 0)>
    <InlineData("kars", 1, 2, 0)>
    <InlineData("hiper", 1, 2, 0)>
    <InlineData("buhar", 1, 2, 0.5)>
    <InlineData("karesel", 1, 2, 0.5)>
    <InlineData("geo", 2, 0.5, 0)>
    <InlineData("tgeo", 2, 3, 0)>
    <InlineData("hoerl", 2, 1.5, 0.5)>
    <InlineData("thoerl", 2, 3, 0.5)>
    <InlineData("karskare", 1, 2, 0.5)>
    <InlineData("isik", 1, 2, 3)>
    <InlineData("mmk", 5, 2, 0)>
    <InlineData("loj", -1, 0.3, 0)>
    <InlineData("buyuyen", 1, 0.5, 0)>
    <InlineData("sreg", 1, 2, 0)>
    Public Sub Model_FitsTheConstantsOfExactData(ByVal model As String, ByVal a As Double, ByVal b As Double, ByVal c As Double)
        Program.Run(Sub(f)
                        Program.Fit(f, model, Rows(Formula(model, a, b, c)))
                        ' a and b must come back to four places, c only when nonzero, and r² must
                        ' round to 1 at three places.
                        Assert.Equal(a, CDbl(f.ra.Text), 4)
                        Assert.Equal(b, CDbl(f.rb.Text), 4)
                        If c <> 0 Then Assert.Equal(c, CDbl(f.rc.Text), 4)
                        Assert.Equal(1, CDbl(f.rrkare.Text), 3)
                        ' The equation text must contain the same constant texts that were
                        ' checked.
                        Assert.Contains(f.ra.Text, f.rd.Text)
                        Assert.Contains(f.rb.Text, f.rd.Text)
                        Assert.NotNull(f.PictureBox2.Image)
                    End Sub)
    End Sub

    <Theory>
    <InlineData("log", "Y= {0} + {1}*ln(X)")>
    <InlineData("tlog", "Y= 1/({0} + {1}*ln(X))")>
    <InlineData("kok", "Y= {0}*{1}^(1/x)")>
    <InlineData("loj", "Y = {2} / ( 1 + e^( {0} + {1} * x ) )")>
    Public Sub Equation_ReadsAsTheFittedModel(ByVal model As String, ByVal shape As String)
        Program.Run(Sub(f)
                        ' Constants a = 1 and b = 0,5 are used for every shape. {2} is filled with
                        ' the first Y plus 100, which only the logistic shape uses as its limit.
                        Program.Fit(f, model, Rows(Formula(model, 1, 0.5, 0)))
                        Assert.Equal(String.Format(shape, f.ra.Text, f.rb.Text, CDec(f.DataGridView1.Rows(0).Cells(1).Value) + 100), f.rd.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub BestFit_LeavesAModelAtLeastAsGoodAsTheTrueOne()
        ' A power law with a 1% sine ripple, so no model fits exactly and the best choice must
        ' score at least the power model's r².
        Dim veri = Rows(Function(x) 2 * x ^ 1.5 * (1 + 0.01 * Math.Sin(5 * x)))
        Program.Run(Sub(f)
                        Program.Fit(f, "kuv", veri)
                        Dim guc = CDec(f.rrkare.Text)
                        ' Checking eniyi and recalculating must leave some specific model checked
                        ' in its place.
                        f.eniyi.Checked = True
                        f.rh.PerformClick()
                        Dim secilen = f.GroupBox4.Controls.OfType(Of RadioButton).Single(Function(r) r.Checked)
                        Assert.NotEqual("eniyi", secilen.Name)
                        Assert.True(CDec(f.rrkare.Text) >= guc)
                        Dim enIyi = CDec(f.rrkare.Text)
                        ' Recalculating with that chosen model must reproduce the same r².
                        f.rh.PerformClick()
                        Assert.Equal(enIyi, CDec(f.rrkare.Text))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ModelTab_RefusesZeroOrOneInX()
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   ' The rows follow Y = 3x², but the first has X = 1, the value
                                   ' the model tab refuses.
                                   Program.Type(f.DataGridView1, "1 3", "2 12", "3 27")
                                   f.Temelistatistik.PerformClick()
                                   f.TabControl1.SelectTab(1)
                                   ' Entering the model group box is raised directly; the refusal
                                   ' must send the view back to tab 0.
                                   Program.Raise(f.GroupBox4, "OnEnter")
                                   Assert.Equal(0, f.TabControl1.SelectedIndex)
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("There is a 0 or 1 value in, X or Y Column"))
    End Sub

    <Fact>
    Public Sub CleanButtons_EmptyTheFitAndTheModelChoice()
        Program.Run(Sub(f)
                        Program.Fit(f, "kuv", Rows(Formula("kuv", 3, 2, 0)))
                        ' Button9 must clear the fitted texts and disable ryt, while the model
                        ' choice stays for Button10 to clear.
                        f.Button9.PerformClick()
                        Assert.Equal({"", "", ""}, {f.ra.Text, f.rb.Text, f.rd.Text})
                        Assert.False(f.ryt.Enabled)
                        f.Button10.PerformClick()
                        Assert.DoesNotContain(f.GroupBox4.Controls.OfType(Of RadioButton), Function(r) r.Checked)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Predictions_InvertAndApplyTheFittedModel()
        Dim seen = Program.Run(Sub(f)
                                   ' With a = 3 and b = 2, the answer 10 to ryt gives 3·10² = 300,
                                   ' and 300 to rxt gives √(300/3) = 10. Fitting error shows up as
                                   ' 299,99999 or 9,9999.
                                   Program.Fit(f, "kuv", Rows(Formula("kuv", 3, 2, 0)))
                                   Program.Answers.Enqueue("10")
                                   f.ryt.PerformClick()
                                   Program.Answers.Enqueue("300")
                                   f.rxt.PerformClick()
                               End Sub)
        ' Only one of the two prompts asks for Y, so exactly one "Enter Y:" prompt is seen.
        Assert.Single(seen, Function(m) m.Contains("Enter Y:"))
        Assert.Contains(seen, Function(m) m.Contains("The result is 299,99999"))
        Assert.Contains(seen, Function(m) m.Contains("The result is 10,0000") OrElse m.Contains("The result is 9,9999"))
    End Sub

    <Fact>
    Public Sub Graph_DrawsTheDataAndTheFittedCurve()
        Program.Run(Sub(f)
                        Program.Fit(f, "kuv", Rows(Formula("kuv", 3, 2, 0)))
                        Program.ClickTab(f.TabControl1, 3)
                        Dim noktalar = f.Grafik.Series("X Values").Points
                        Dim egri = f.Grafik.Series("Regression").Points
                        ' The data points run from 3·2² = 12 to 3·7² = 147, six in all.
                        Assert.Equal({12.0, 147.0}, {noktalar.First().YValues(0), noktalar.Last().YValues(0)})
                        Assert.Equal(6, noktalar.Count)
                        ' The curve is sampled densely, with one point at X = 4,5 where Y = 3·4,5²
                        ' = 60,75.
                        Assert.True(egri.Count > 1000)
                        Assert.Equal(3 * 4.5 ^ 2, egri.First(Function(p) Math.Abs(p.XValue - 4.5) < 0.0001).YValues(0), 3)
                        Assert.Equal("Power Regression Model", f.model.Text)
                        ' Rows typed in reverse order must still give a curve from the smallest X,
                        ' 2, to the largest, 7.
                        Program.Fit(f, "kuv", Rows(Formula("kuv", 3, 2, 0)).Reverse().ToArray())
                        Program.ClickTab(f.TabControl1, 3)
                        egri = f.Grafik.Series("Regression").Points
                        Assert.Equal(2.0, egri.First().XValue)
                        Assert.Equal(7.0, egri.Last().XValue, 2)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Graph_AsksForDataFirst()
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   ' Button5 is enabled by hand so the click empties the grid
                                   ' before the graph tab is tried.
                                   f.Button5.Enabled = True
                                   f.Button5.PerformClick()
                                   Program.ClickTab(f.TabControl1, 3)
                                   ' With no data the graph tab is refused and tab 0 stays
                                   ' selected.
                                   Assert.Equal(0, f.TabControl1.SelectedIndex)
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("Data Input cannot be empty!"))
    End Sub
End Class
