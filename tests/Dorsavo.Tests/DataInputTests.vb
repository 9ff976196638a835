''' <summary>
''' Drives the data-input tab of the shared window through Program.Run. Each run registers the copy,
''' types rows into DataGridView1 with Program.Type and presses the buttons. Prompt answers go on
''' Program.Answers and dialog replies on Program.Replies before the click that needs them. The
''' messages the run returns are searched afterwards for the expected wording. Expected texts and
''' the CDbl conversions use a comma as the decimal separator, so they depend on a culture that
''' reads numbers that way.
''' </summary>
Public Class DataInputTests
    ''' <summary>
    ''' Each string is one row, X and Y split by a space. X runs 1 to 6, so every result below can
    ''' be checked by hand: Σx = 21, Σy = 42, Σx² = 91, Σy² = 362,52, Σxy = 181,6.
    ''' </summary>
    Private Shared ReadOnly Veri As String() = {"1 2,1", "2 3,9", "3 6,2", "4 7,8", "5 10,1", "6 11,9"}

    <Fact>
    Public Sub BasicStatistics_GivesSumsMeansDeviationsAndExtremes()
        Dim sonuc As String() = Nothing
        Program.Run(Sub(f)
                        Program.Registered(f)
                        Program.Type(f.DataGridView1, Veri)
                        f.Temelistatistik.PerformClick()
                        ' Texts are copied out inside the run so the array comparison can happen
                        ' after the run returns.
                        sonuc = {f.n.Text, f.xkare.Text, f.ykare.Text, f.xy.Text, f.sadex.Text, f.sadey.Text, f.xort.Text, f.yort.Text,
                                 f.TextBox1.Text, f.TextBox2.Text, f.enkx.Text, f.enky.Text}
                        ' Population deviation of X: √(91/6 − 3,5²) = √2,9167 ≈ 1,7078. The next
                        ' line divides Σ(x−x̄)² = 17,5 by 5 instead of 6, giving √3,5 ≈ 1,8708.
                        Assert.Equal(1.7078, CDbl(f.ssapmax.Text), 4)
                        Assert.Equal(1.8708, CDbl(f.ossapmax.Text), 4)
                        ' The same for Y, with Σ(y−ȳ)² = 362,52 − 42²/6 = 68,52: √(68,52/6) ≈
                        ' 3,3793 and √(68,52/5) ≈ 3,7019.
                        Assert.Equal(3.3793, CDbl(f.ssapmay.Text), 4)
                        Assert.Equal(3.7019, CDbl(f.ossapmay.Text), 4)
                    End Sub)
        ' Expected in order: 6 rows, Σx² 91, Σy² 362,52, Σxy 181,6, Σx 21, Σy 42, means 3,5 and 7,
        ' largest X and Y 6 and 11,9, smallest X and Y 1 and 2,1.
        Assert.Equal({"6", "91", "362,52", "181,6", "21", "42", "3,5", "7", "6", "11,9", "1", "2,1"}, sonuc)
        Program.Run(Sub(f)
                        Program.Registered(f)
                        ' With large negative X values, the largest must be the one nearest zero
                        ' (−100001) and the smallest −100004. The deviation must also survive the
                        ' big offset.
                        Program.Type(f.DataGridView1, "-100004 2", "-100002 4,1", "-100001 5,9")
                        f.Temelistatistik.PerformClick()
                        Assert.Equal({"-100001", "-100004"}, {f.TextBox1.Text, f.enkx.Text})
                        ' Text that is not a number keeps the user in its cell.
                        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(0)
                        f.DataGridView1.BeginEdit(True)
                        f.DataGridView1.EditingControl.Text = "abc"
                        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(1)
                        f.Temelistatistik.PerformClick()
                        ' CancelEdit drops the pending "abc" before the run ends.
                        f.DataGridView1.CancelEdit()
                        ' √(4,667/3) ≈ 1,2472 is the population deviation of the three original X
                        ' values, so "abc" never replaced −100002 in the data.
                        Assert.Equal(1.2472, CDbl(f.ssapmax.Text), 3)
                    End Sub)
    End Sub

    <Theory>
    <InlineData("Testing Licence", 6, "You can enter just 5 rows with Testing Licence!")>
    <InlineData("Academy Licence", 11, "You can enter just 10 rows with Academy Licence!")>
    Public Sub BasicStatistics_RefusesMoreRowsThanTheTierAllows(ByVal tier As String, ByVal rows As Integer, ByVal message As String)
        Dim n As String = Nothing
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   ' A first, allowed calculation on three rows sets results that
                                   ' the refused one must leave alone.
                                   Program.Type(f.DataGridView1, "1 2", "2 4,1", "3 5,9")
                                   f.Temelistatistik.PerformClick()
                                   ' Re-registering with the tier under test, then typing one row
                                   ' more than its limit: 6 for the 5-row tier, 11 for the 10-row
                                   ' tier.
                                   Program.Registered(f, tier)
                                   ' Each row is "i 2i", such as "3 6", so the values are valid
                                   ' and only the count can be refused.
                                   Program.Type(f.DataGridView1, Enumerable.Range(1, rows).Select(Function(i) i & " " & 2 * i).ToArray())
                                   f.Temelistatistik.PerformClick()
                                   n = f.n.Text
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains(message))
        ' The "3" from the first calculation remains, showing that the refused click changed no
        ' result.
        Assert.Equal("3", n)
    End Sub

    <Fact>
    Public Sub LinearRegression_GivesLineCorrelationAndEquation()
        Program.Run(Sub(f)
                        Program.Registered(f)
                        Program.Type(f.DataGridView1, Veri)
                        f.Temelistatistik.PerformClick()
                        ' From Veri: Sxy = 181,6 − 21·42/6 = 34,6 and Sxx = 17,5. So the slope is
                        ' 34,6/17,5 ≈ 1,977143 and the intercept is 7 − 1,977143·3,5 = 0,08. r =
                        ' 34,6/√(17,5·68,52) ≈ 0,999191, and r² ≈ 0,998382.
                        Assert.Equal(0.08, CDbl(f.dra.Text), 6)
                        Assert.Equal(1.977143, CDbl(f.drb.Text), 6)
                        Assert.Equal(0.998382, CDbl(f.drrkare.Text), 6)
                        Assert.Equal(0.999191, CDbl(f.drr.Text), 6)
                        ' The equation is compared with the two shown texts, so it must carry
                        ' exactly their rounding.
                        Assert.Equal("Y= " & f.dra.Text & " + " & f.drb.Text & " * X", f.drdenklem.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub LinearRegression_AsksForMoreThanTwoRowsAndUnequalYs()
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   Program.Type(f.DataGridView1, "1 2", "2 4")
                                   ' Blanking the field first lets the next assert prove that two
                                   ' rows produced no line at all.
                                   f.dra.Text = ""
                                   f.Temelistatistik.PerformClick()
                                   Assert.Equal("", f.dra.Text)
                                   Program.Registered(f)
                                   ' With every Y equal to 3, Σ(y−ȳ)² is 0, which would put zero
                                   ' under the root in r. The run must refuse with a message
                                   ' instead.
                                   Program.Type(f.DataGridView1, "1 3", "2 3", "3 3")
                                   f.Temelistatistik.PerformClick()
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("you must enter more data"))
        Assert.Contains(seen, Function(m) m.Contains("All Y values are equal"))
    End Sub

    <Fact>
    Public Sub PredictionsAndRenaming_UseTheAnswersTyped()
        Dim basliklar As String() = Nothing
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   Program.Type(f.DataGridView1, Veri)
                                   f.Temelistatistik.PerformClick()
                                   ' With slope 1,977143 and intercept 0,08, the answer 10 is
                                   ' taken as Y and solved for X: (10 − 0,08)/1,977143 ≈ 5,01734.
                                   Program.Answers.Enqueue("10")
                                   f.xtahmin.PerformClick()
                                   ' Here 5 is taken as X: 0,08 + 1,977143·5 ≈ 9,96571.
                                   Program.Answers.Enqueue("5")
                                   f.ytahmin.PerformClick()
                                   ' A cancelled prompt is tried as well; nothing is asserted
                                   ' about it beyond the run carrying on.
                                   Program.Replies.Enqueue(DialogResult.Cancel)
                                   f.xtahmin.PerformClick()
                                   ' The two answers become the header texts of the X and Y
                                   ' columns, in that order.
                                   Program.Answers.Enqueue("Boy")
                                   Program.Answers.Enqueue("Kilo")
                                   f.Button1.PerformClick()
                                   basliklar = {f.DataGridView1.Columns(0).HeaderText, f.DataGridView1.Columns(1).HeaderText}
                                   ' The headers are put back because later tests work on the same
                                   ' window.
                                   f.DataGridView1.Columns(0).HeaderText = "X1"
                                   f.DataGridView1.Columns(1).HeaderText = "Y"
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("The result is 5,0173410404624"))
        Assert.Contains(seen, Function(m) m.Contains("The result is 9,9657142857142"))
        Assert.Equal({"Boy", "Kilo"}, basliklar)
    End Sub

    <Fact>
    Public Sub DeleteRow_RemovesTheSelectedRowAfterYes_AndCleanEmptiesAll()
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   Program.Type(f.DataGridView1, Veri)
                                   ' Nothing is selected yet, so this click gives the select-row
                                   ' message only. Six typed rows show a count of 7.
                                   f.Button6.PerformClick()
                                   Assert.Equal(7, f.DataGridView1.RowCount)
                                   f.DataGridView1.Rows(1).Selected = True
                                   ' A No reply keeps the row. The second attempt, with no reply
                                   ' queued, removes row 1 ("2 3,9"), so "3" moves up into row 1.
                                   Program.Replies.Enqueue(DialogResult.No)
                                   f.Button6.PerformClick()
                                   Assert.Equal(7, f.DataGridView1.RowCount)
                                   f.DataGridView1.Rows(1).Selected = True
                                   f.Button6.PerformClick()
                                   Assert.Equal(6, f.DataGridView1.RowCount)
                                   Assert.Equal("3", f.DataGridView1.Rows(1).Cells(0).Value)
                                   f.Temelistatistik.PerformClick()
                                   ' After a calculation, Button5 must empty the grid down to one
                                   ' row, blank the results and disable itself.
                                   f.Button5.PerformClick()
                                   Assert.Equal(1, f.DataGridView1.RowCount)
                                   Assert.Equal({"", "", ""}, {f.n.Text, f.dra.Text, f.drdenklem.Text})
                                   Assert.False(f.Button5.Enabled)
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("Select the row please"))
        Assert.Contains(seen, Function(m) m.Contains("You must recalculate the datas"))
    End Sub

    <Fact>
    Public Sub DataChanging_WritesTheTransformedColumnBack()
        Dim seen = Program.Run(Sub(f)
                                   Program.Registered(f)
                                   Program.Type(f.DataGridView1, "1 2,1", "2 3,9", "3 6,2")
                                   f.veriduzenle.PerformClick()
                                   ' The dialog is read through the project's default-instance
                                   ' property, and d is fetched again each time veriduzenle opens
                                   ' it.
                                   Dim d = Dorsavo.My.MyProject.Forms.Form2
                                   d.duzdegisken.SelectedIndex = 0
                                   d.islemdegiskeni.SelectedIndex = 0
                                   d.islemler.SelectedIndex = 15
                                   ' The first press has no k and must give the 'k' message. With
                                   ' k = 2,5 the second press turns X 1, 2, 3 into 2,5, 5, 7,5.
                                   d.veridegistir.PerformClick()
                                   d.kdegiskenitext.Text = "2,5"
                                   d.veridegistir.PerformClick()
                                   d.Kaydet.PerformClick()
                                   ' Kaydet writes only the changed column back: the X cells now
                                   ' hold decimals, while the Y cell keeps its typed text "2,1".
                                   Assert.Equal({2.5D, 5D, 7.5D}, Enumerable.Range(0, 3).Select(Function(i) CDec(f.DataGridView1.Rows(i).Cells(0).Value)))
                                   Assert.Equal("2,1", f.DataGridView1.Rows(0).Cells(1).Value)
                                   f.veriduzenle.PerformClick()
                                   d = Dorsavo.My.MyProject.Forms.Form2
                                   d.duzdegisken.SelectedIndex = 0
                                   ' Operand choice 1 with the same operation squares the stored
                                   ' X: 2,5², 5², 7,5² = 6,25, 25, 56,25.
                                   d.islemdegiskeni.SelectedIndex = 1
                                   d.islemler.SelectedIndex = 15
                                   d.veridegistir.PerformClick()
                                   d.Kaydet.PerformClick()
                                   Assert.Equal({6.25D, 25D, 56.25D}, Enumerable.Range(0, 3).Select(Function(i) CDec(f.DataGridView1.Rows(i).Cells(0).Value)))
                                   ' A zero Y in row 1 makes the next operation divide by zero.
                                   f.DataGridView1.Rows(1).Cells(1).Value = "0"
                                   f.veriduzenle.PerformClick()
                                   d = Dorsavo.My.MyProject.Forms.Form2
                                   d.duzdegisken.SelectedIndex = 1
                                   d.islemdegiskeni.SelectedIndex = 1
                                   d.islemler.SelectedIndex = 18
                                   d.veridegistir.PerformClick()
                                   ' Operation 18 leaves X/Y in the dialog's Y column: 6,25/2,1 ≈
                                   ' 2,976 and 56,25/6,2 ≈ 9,073. 25/0 is expected as positive
                                   ' infinity, not an error.
                                   Assert.Equal({6.25 / 2.1, Double.PositiveInfinity, 56.25 / 6.2}, Enumerable.Range(0, 3).Select(Function(i) CDbl(d.duzveri.Rows(i).Cells(1).Value)))
                                   ' The dialog is closed without Kaydet; the third change is
                                   ' checked only in the dialog's own grid.
                                   d.Close()
                               End Sub)
        Assert.Contains(seen, Function(m) m.Contains("Please enter parameter 'k'"))
    End Sub
End Class
