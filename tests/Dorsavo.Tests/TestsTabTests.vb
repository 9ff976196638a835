''' <summary>
''' Drives the Tests tab of Form1 through the Program helpers: each test registers, types rows into
''' the grid, runs the basic statistics and clicks the Tests tab, then picks levels in the combos
''' and compares the texts the program writes with worked values. Everything inside Program.Run
''' executes on the form's thread, so a failing Assert or an exception dialog there fails the test.
''' Expected texts use a comma decimal separator, as the program shows them, and CDbl reads them
''' with the current culture.
''' </summary>
Public Class TestsTabTests
    ''' <summary>
    ''' For x from 1 to 8, mean y is 62/8 = 7,75 and the squared deviations sum to 91,5; with Sxx =
    ''' 42 and SSR 82,880952 the slope is √(82,880952/42) ≈ 1,40476 and the intercept 7,75 −
    ''' 1,40476·4,5 ≈ 1,42857.
    ''' </summary>
    Private Shared ReadOnly Veri As String() = {"1 3", "2 5", "3 4", "4 8", "5 9", "6 8", "7 12", "8 13"}

    ''' <summary>Fits the line to the rows and opens the Tests tab.</summary>
    Private Shared Sub Ac(ByVal f As Dorsavo.Form1, ByVal ParamArray rows As String())
        ' Registered clears the grid, so a second Ac within one test replaces the earlier rows
        ' rather than adding to them.
        Program.Registered(f)
        ' An empty ParamArray falls back to Veri.
        Program.Type(f.DataGridView1, If(rows.Length > 0, rows, Veri))
        f.Temelistatistik.PerformClick()
        ' Index 4 is the Tests tab; selecting it alone would not raise the control's Click, which
        ' ClickTab raises afterwards.
        Program.ClickTab(f.TabControl1, 4)
    End Sub

    <Fact>
    Public Sub AnovaFTest_FillsTheTableAndComparesWithTheFTable()
        Program.Run(Sub(f)
                        Ac(f)
                        ' With 8 rows the degrees of freedom split as 1 for the regression, 8 − 2
                        ' = 6 for the error and 7 in total.
                        Assert.Equal({"91,5", "1", "6", "7"}, {f.SST.Text, f.sdR.Text, f.sdH.Text, f.sdT.Text})
                        Assert.Equal(8.619048, CDbl(f.SSH.Text), 5)
                        Assert.Equal(82.880952, CDbl(f.SSR.Text), 5)
                        ' F = (82,880952/1)/(8,619048/6) = 82,880952/1,436508 ≈ 57,696, and the
                        ' next value is √1,436508 ≈ 1,1985.
                        Assert.Equal(57.696133, CDbl(f.Fdegeri.Text), 5)
                        Assert.Equal(1.198544, CDbl(f.SYX.Text), 5)
                        ' Choose first moves the combo off the item if it already shows it, so the
                        ' choice handler runs even when 0,05 was preselected.
                        Program.Choose(f.falfa, "0,05")
                        Assert.Equal("5,9874", f.ftablo.Text)
                        Assert.Contains("H(0) is implausible", f.fyorum1.Text)
                        ' These rows lie exactly on y = 2x, so the error sum of squares is zero
                        ' and the three texts derived from it must read 0.
                        Ac(f, "1 2", "2 4", "3 6", "4 8")
                        Assert.Equal({"0", "0", "0"}, {f.SYX.Text, f.sb.Text, f.gaSb.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub FTable_LooksUpTheRowOfTheDegreesOfFreedom_AndGroupsLargeOnes()
        Program.Run(Sub(f)
                        ' y = 2x + x Mod 3 keeps the points off a straight line; 10 rows leave 8
                        ' error degrees of freedom, so the value differs from the 8-row case's
                        ' 5,9874.
                        Ac(f, Enumerable.Range(1, 10).Select(Function(x) x & " " & (2 * x + x Mod 3)).ToArray())
                        Program.Choose(f.falfa, "0,05")
                        Assert.Equal("5,3177", f.ftablo.Text)
                        ' 50 rows leave 48 error degrees of freedom, which the test expects to be
                        ' read from a grouped row of the table rather than a row of its own.
                        Ac(f, Enumerable.Range(1, 50).Select(Function(x) x & " " & (2 * x + x Mod 3)).ToArray())
                        Program.Choose(f.falfa, "0,01")
                        Assert.Equal("7,3141", f.ftablo.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ParameterTTests_UseTheErrorDegreesOfFreedom()
        Program.Run(Sub(f)
                        Ac(f)
                        f.TabControl2.SelectTab(1)
                        ' At 0,05 with 6 error degrees of freedom the two-sided t value is 2,4469.
                        Program.Choose(f.ttalfa, "0,05")
                        Assert.Equal("2,4469", f.tttablo.Text)
                        ' The pairs follow the trace on Veri: 0,184939 = 1,198544/√42,
                        ' 1,40476/0,184939 ≈ 7,5958 and 1,42857/0,933898 ≈ 1,5297.
                        Assert.Equal(0.933898, CDbl(f.sa.Text), 5)
                        Assert.Equal(0.184939, CDbl(f.sb.Text), 5)
                        Assert.Equal(1.529687, CDbl(f.ta.Text), 5)
                        Assert.Equal(7.595797, CDbl(f.tb.Text), 5)
                        ' 1,5297 lies below 2,4469 and 7,5958 above it, which is why the first
                        ' text reads inconsistent and the second consistent.
                        Assert.Equal({"Parameter is inconsistent.", "Parameter is consistent."}, {f.tayorum2.Text, f.tbyorum2.Text})
                        ' 10 rows give 8 error degrees of freedom, hence 2,3060.
                        Ac(f, Enumerable.Range(1, 10).Select(Function(x) x & " " & (2 * x + x Mod 3)).ToArray())
                        Program.Choose(f.ttalfa, "0,05")
                        Assert.Equal("2,3060", f.tttablo.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ThreeParameterModel_TestsAndIntervalsUseNMinus3()
        Program.Run(Sub(f)
                        ' karesel is the control name of a radio button in GroupBox4; Fit finds it
                        ' by that name, so renaming the control breaks this test.
                        Program.Fit(f, "karesel", {"2 9,1", "3 13,4", "4 17,2", "5 23,9", "6 29,1", "7 38,2", "8 45,1"})
                        Program.ClickTab(f.TabControl1, 4)
                        Program.Choose(f.ttalfa, "0,05")
                        ' Seven rows and three parameters leave 7 − 3 = 4 degrees of freedom, so
                        ' both t values are 2,7764 and the F value is read at 2 and 4.
                        Assert.Equal("2,7764", f.tttablo.Text)
                        Program.Choose(f.gaTalfa, "0,05")
                        Assert.Equal("2,7764", f.gaTtablo.Text)
                        Program.Choose(f.falfa, "0,05")
                        Assert.Equal("6,9443", f.ftablo.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CorrelationTests_TTestOfR_AndFisherZAgainstRho()
        Dim seen = Program.Run(Sub(f)
                                   Ac(f)
                                   Program.Choose(f.ktalfa, "0,05")
                                   Assert.Equal("2,4469", f.kttablo.Text)
                                   ' r = √(82,880952/91,5) ≈ 0,95174; √((1 − r²)/6) ≈ 0,1253, and
                                   ' r divided by it ≈ 7,5958, the same value as the slope's t
                                   ' test.
                                   Assert.Equal(0.12529781, CDbl(f.sr.Text), 6)
                                   Assert.Equal(7.595797, CDbl(f.tr.Text), 5)
                                   Assert.Equal("Correlation is consistent.", f.tryorum2.Text)
                                   ' With the comparison value empty the program asks for it; no
                                   ' answer is queued, so the input box is accepted as it stands,
                                   ' and the check after Run finds its message.
                                   f.pussu.Text = ""
                                   Program.Choose(f.kktalfa, "0,1")
                                   f.pussu.Text = "0,5"
                                   Program.Choose(f.kktalfa, "0,05")
                                   Assert.Equal("1,9600", f.kkttablo.Text)
                                   ' (atanh(0,95174) − atanh(0,5))·√(8 − 3) ≈ (1,8499 −
                                   ' 0,5493)·2,2361 ≈ 2,908, above 1,96, hence the text that the
                                   ' correlations differ.
                                   Assert.Equal(2.90822, CDbl(f.zrk.Text), 4)
                                   Assert.Equal("Universes correlation is different from 0,5", f.trkyorum2.Text)
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("Enter the (ρ') value for comparison."))
    End Sub

    <Fact>
    Public Sub ParameterConfidenceIntervals_GiveTheBounds()
        Program.Run(Sub(f)
                        Ac(f)
                        f.TabControl2.SelectTab(3)
                        Program.Choose(f.gaTalfa, "0,05")
                        Assert.Equal("2,4469", f.gaTtablo.Text)
                        ' Bounds are estimate ± 2,4469·error: 1,40476 ± 2,4469·0,184939 gives
                        ' 0,95223 and 1,85729, and 1,42857 ± 2,4469·0,933898 gives −0,85658 and
                        ' 3,71373.
                        Assert.Equal(-0.856584, CDbl(f.gaASa.Text), 4)
                        Assert.Equal(3.713727, CDbl(f.gaUSa.Text), 4)
                        Assert.Equal(0.952234, CDbl(f.gaASb.Text), 4)
                        Assert.Equal(1.85729, CDbl(f.gaUSb.Text), 4)
                    End Sub)
    End Sub

    <Fact>
    Public Sub IntervalsAtX_NeedTheParameterTestsFirst()
        Dim seen = Program.Run(Sub(f)
                                   Ac(f)
                                   Program.ClickTab(f.TabControl2, 4)
                                   ' Ac chooses no t level, so the program puts the selection back
                                   ' on index 1 and explains why in a message, for both interval
                                   ' pages.
                                   Assert.Equal(1, f.TabControl2.SelectedIndex)
                                   Program.ClickTab(f.TabControl2, 5)
                                   Assert.Equal(1, f.TabControl2.SelectedIndex)
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("Before making spesific confidence intervals"))
        Assert.Contains(seen, Function(m) m.Contains("Before making spesific prediction intervals"))
    End Sub

    <Fact>
    Public Sub MeanResponseInterval_DrawsTheBandsAndGivesTheBoundsAtX()
        Program.Run(Sub(f)
                        Ac(f)
                        f.TabControl2.SelectTab(1)
                        ' Choosing the t level first is what lets ClickTab stay on the interval
                        ' page, unlike IntervalsAtX_NeedTheParameterTestsFirst.
                        Program.Choose(f.ttalfa, "0,05")
                        Program.ClickTab(f.TabControl2, 4)
                        ' One regression point per data row, while the bound series are drawn as
                        ' dense curves of more than 100 points.
                        Assert.Equal(8, f.Chart1.Series("Regression Value").Points.Count)
                        Assert.True(f.Chart1.Series("Upper Bound").Points.Count > 100)
                        f.belirtilenx.Text = "5"
                        f.Button11.PerformClick()
                        ' This pair and the prediction pair both centre on 8,2843; their half
                        ' widths 1,0613 and 3,1188 are 2,4469·1,198544 times √(1/8 + 0,25/42) and
                        ' √(1 + 1/8 + 0,25/42).
                        Assert.Equal(7.22304, CDbl(f.TextBox3.Text), 4)
                        Assert.Equal(9.34559, CDbl(f.TextBox4.Text), 4)
                    End Sub)
    End Sub

    <Fact>
    Public Sub PredictionInterval_DrawsTheBandsAndGivesTheBoundsAtX()
        Program.Run(Sub(f)
                        Ac(f)
                        f.TabControl2.SelectTab(1)
                        Program.Choose(f.ttalfa, "0,05")
                        Program.ClickTab(f.TabControl2, 5)
                        Assert.True(f.Chart2.Series("Lower Bound").Points.Count > 100)
                        f.belirtilentx.Text = "5"
                        f.Button12.PerformClick()
                        ' Only three decimals are compared here.
                        Assert.Equal(5.16548, CDbl(f.TextBox11.Text), 3)
                        Assert.Equal(11.40315, CDbl(f.TextBox6.Text), 3)
                    End Sub)
    End Sub

    <Fact>
    Public Sub TestsTab_AsksForACalculationFirst()
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   ' No rows are typed, so Button5 is enabled by hand; clearing
                                   ' drrkare afterwards leaves no calculation, and the Tests tab
                                   ' click must fall back to index 0 with a message.
                                   f.Button5.Enabled = True
                                   f.Button5.PerformClick()
                                   f.drrkare.Text = ""
                                   Program.ClickTab(f.TabControl1, 4)
                                   Assert.Equal(0, f.TabControl1.SelectedIndex)
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("Before analysis i need datas"))
    End Sub
End Class
