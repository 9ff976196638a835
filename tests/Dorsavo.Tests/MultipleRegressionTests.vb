''' <summary>
''' Exercises the multiple-regression tab with two X variables. Hesapla sets the variable count,
''' refills DataGridView3 and calculates. The tests then read coefficients from DataGridView2 and
''' switch to the TabControl3 sub-tabs for the ANOVA F test, a coefficient's t test, its confidence
''' interval and the standardized betas. Significance levels are picked with Program.Choose. With
''' ten rows and two X variables, the table values compared are those for 2 and 7 degrees of
''' freedom.
''' </summary>
Public Class MultipleRegressionTests
    ''' <summary>
    ''' Ten rows of Y, X1, X2, where X1 runs 1 to 10.
    ''' </summary>
    Private Shared ReadOnly Veri As String() = {"10,2 1 3", "11,9 2 1", "17,1 3 4", "16 4 1", "22,8 5 5", "31,1 6 9", "21,9 7 2", "31,2 8 6", "31,8 9 5", "29,1 10 3"}

    ''' <summary>Opens the Multiple Regression tab, asks for two X variables, types the rows and calculates.</summary>
    Private Shared Sub Hesapla(ByVal f As Dorsavo.Form1, ByVal rows As String())
        Program.Registered(f)
        Program.ClickTab(f.TabControl1, 2)
        f.TabControl3.SelectTab(0)
        ' The answer must be queued before Button2; answering 2 yields the columns Y, X1, X2.
        Program.Answers.Enqueue("2")
        f.Button2.PerformClick()
        ' Earlier rows are cleared so a second Hesapla in one test starts from an empty grid.
        f.DataGridView3.Rows.Clear()
        Program.Type(f.DataGridView3, rows)
        f.Button3.PerformClick()
    End Sub

    <Fact>
    Public Sub Coefficients_CorrelationEquationAndPrediction()
        Dim seen = Program.Run(Sub(f)
                                   Hesapla(f, Veri)
                                   Assert.Equal({"Y", "X1", "X2"}, f.DataGridView3.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name))
                                   ' The constant, then the X1 and X2 coefficients, each in its
                                   ' own row of the first column.
                                   Assert.Equal(5.203893, CDbl(f.DataGridView2.Rows(0).Cells(0).Value), 5)
                                   Assert.Equal(2.053624, CDbl(f.DataGridView2.Rows(1).Cells(0).Value), 5)
                                   Assert.Equal(1.490045, CDbl(f.DataGridView2.Rows(2).Cells(0).Value), 5)
                                   Assert.Equal(0.9940251, CDbl(f.crr.Text), 6)
                                   Assert.Equal(0.984682, CDbl(f.crrkare.Text), 5)
                                   Assert.StartsWith("Y= 5,2038", f.crdenklem.Text)
                                   Assert.Contains("*X2", f.crdenklem.Text)
                                   ' Answers go in X1, X2 order: 5,203893 + 2,053624·4 +
                                   ' 1,490045·2 ≈ 16,39848, the result checked after the run.
                                   Program.Answers.Enqueue("4")
                                   Program.Answers.Enqueue("2")
                                   f.crytahmin.PerformClick()
                                   ' A cancelled prediction prompt is tried as well, with nothing
                                   ' asserted about it.
                                   Program.Replies.Enqueue(DialogResult.Cancel)
                                   f.crytahmin.PerformClick()
                                   ' This data set has a negative constant, so the equation shows
                                   ' "-" straight after "Y= " while the later terms keep " + ".
                                   Hesapla(f, {"4,1 1 3", "2,8 2 1", "12,1 3 4", "9 4 1", "19,9 5 5", "31,1 6 9"})
                                   Assert.Matches("^Y= -[0-9,]+ \+ [0-9,]+\*X1 \+ [0-9,]+\*X2$", f.crdenklem.Text)
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("The result is 16,3984787"))
    End Sub

    <Fact>
    Public Sub VariableCountAndRowCount_AreChecked()
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   Program.ClickTab(f.TabControl1, 2)
                                   ' A single X variable must be refused with the
                                   ' multiple-regression-only message.
                                   Program.Answers.Enqueue("1")
                                   f.Button2.PerformClick()
                                   ' Two rows and then three rows are both too few here. The two
                                   ' row-count messages are expected between them.
                                   Hesapla(f, {"1 2 3", "2 3 5"})
                                   Hesapla(f, {"4,1 1 3", "2,8 2 1", "12,1 3 4"})
                                   ' An empty answer must leave the three columns from the last
                                   ' Hesapla.
                                   Program.Answers.Enqueue("")
                                   f.Button2.PerformClick()
                                   Assert.Equal(3, f.DataGridView3.ColumnCount)
                                   f.TabControl3.SelectTab(1)
                                   ' Choosing a level on the ANOVA tab after refused calculations
                                   ' is done with no value checked.
                                   Program.Choose(f.ctfalfa, "0,05")
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("This tab just calculate multiple regression"))
        Assert.Contains(seen, Function(m) m.Contains("Count of row must be higher or equal to independent variable count."))
        Assert.Contains(seen, Function(m) m.Contains("Count of row must be higher or equal to 4"))
    End Sub

    <Fact>
    Public Sub DeleteRowAndClean_EmptyTheResults()
        Dim seen = Program.Run(Sub(f)
                                   Hesapla(f, Veri)
                                   f.DataGridView3.Rows(9).Selected = True
                                   ' Deleting the last of the ten rows after a calculation is
                                   ' expected to bring the recalculate message asserted after the
                                   ' run.
                                   f.Button7.PerformClick()
                                   Assert.Equal(10, f.DataGridView3.RowCount)
                                   f.Button4.PerformClick()
                                   Assert.Equal({"", ""}, {f.crr.Text, f.crrkare.Text})
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("You must recalculate the datas"))
    End Sub

    <Fact>
    Public Sub Anova_UsesTheFTableOfTheVariableCount()
        Program.Run(Sub(f)
                        Hesapla(f, Veri)
                        Program.ClickTab(f.TabControl3, 1)
                        ' k = 2 and n = 10 give 2 degrees of freedom for the regression, n − k − 1
                        ' = 7 for the residual and n − 1 = 9 in total.
                        Assert.Equal({"2", "7", "9"}, {f.ctsdr.Text, f.ctsdh.Text, f.ctsdt.Text})
                        Assert.Equal(7.325349, CDbl(f.ctSSH.Text), 5)
                        Assert.Equal(290.27051, CDbl(f.ctF.Text), 4)
                        Program.Choose(f.ctfalfa, "0,05")
                        ' 4,7374 is the F table value for 2 and 7 degrees of freedom at 0,05. F ≈
                        ' 290,27 exceeds it, so H(0) is rejected and the second comment repeats
                        ' the alternative hypothesis text.
                        Assert.Equal("4,7374", f.ctftablo.Text)
                        Assert.Contains("H(0) is implausible", f.ctfyorum1.Text)
                        Assert.Equal(f.ctHalter.Text, f.ctfyorum2.Text)
                        ' A noisier data set on the same X columns is recalculated and tested at
                        ' 0,01, where F must stay below the table value.
                        Hesapla(f, {"6,5 1 3", "7,3 2 1", "8,3 3 4", "21,2 4 1", "20,8 5 5", "21,9 6 9", "10 7 2", "36,2 8 6", "25,7 9 5", "29,1 10 3"})
                        Program.ClickTab(f.TabControl3, 1)
                        Program.Choose(f.ctfalfa, "0,01")
                        Assert.Contains("H(0) is plausible", f.ctfyorum1.Text)
                        Assert.Equal(f.ctHsifir.Text, f.ctfyorum2.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CoefficientTTest_AndConfidenceInterval()
        Program.Run(Sub(f)
                        Hesapla(f, Veri)
                        Program.ClickTab(f.TabControl3, 2)
                        f.cktkats.SelectedIndex = 1
                        Program.Choose(f.cktalfa, "0,05")
                        ' 2,3646 is the two-sided t value for 7 degrees of freedom at 0,05.
                        Assert.Equal("2,3646", f.cktttablo.Text)
                        Assert.Equal(0.119502, CDbl(f.cktSkats.Text), 5)
                        ' Choice 1 tests the X1 coefficient: T = 2,053624/0,119502 ≈ 17,185, far
                        ' above 2,3646.
                        Assert.Equal(17.18481, CDbl(f.cktTkats.Text), 3)
                        Assert.Equal("Parameter is consistent.", f.cktyorum2.Text)
                        Assert.Contains("is bigger then T[table]", f.cktyorum1.Text)
                        Program.ClickTab(f.TabControl3, 3)
                        f.cgakats.SelectedIndex = 2
                        Program.Choose(f.cgaalfa, "0,05")
                        ' Choice 2 is the X2 coefficient, 1,490045. The bounds sit 0,346401 either
                        ' side of it, which is 2,3646 times a standard error of about 0,1465.
                        Assert.Equal(1.143644, CDbl(f.cgaAS.Text), 4)
                        Assert.Equal(1.836446, CDbl(f.cgaUS.Text), 4)
                        Assert.Equal("Parameter K2  is consistent.", f.cgayorum1.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub StandardizedBetas_NameTheMoreSensitiveVariable()
        Program.Run(Sub(f)
                        Hesapla(f, Veri)
                        Program.ClickTab(f.TabControl3, 4)
                        f.betak1.SelectedIndex = 1
                        f.betak2.SelectedIndex = 0
                        ' Choices 1 and 0 in the two boxes are expected to give these betas and to
                        ' name β1 as the more sensitive variable.
                        Assert.Equal(0.445247, CDbl(f.beta1.Text), 5)
                        Assert.Equal(0.752253, CDbl(f.beta2.Text), 5)
                        Assert.Equal("β1", f.duyarlibeta.Text)
                    End Sub)
    End Sub
End Class
