' Fills in the significance tests of a fitted regression model: each alpha selector looks up a
' critical value in a table grid, compares it with a statistic already on the form and writes a
' verdict text. The F test reads fdgv1, or fdgv2 for the six three-parameter models (buhar,
' karesel, hoerl, thoerl, karskare, isik). The t tests on the parameters and on the correlation,
' and the Fisher's z comparison, read ttdgv. Every lookup stores its column and row in the shared
' sutun and satir fields before reading the cell, and depends on rvsn, cn, rvsrkare and the
' statistic boxes being set before the selector changes. Other handlers swap the model picture,
' clear the model choice and lay out the multiple-regression grid.
Imports System.Windows.Forms.DataVisualization.Charting
Imports Words = System.Collections.Generic.List(Of System.String)

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used as a squared correlation: both correlation tests take its square root as the
    ''' correlation r.
    ''' </summary>
    Private rvsrkare As Decimal
    ''' <summary>
    ''' Column index of the last table lookup; a lookup that finds no matching header leaves the
    ''' previous value in place.
    ''' </summary>
    Private sutun As Integer
    ''' <summary>
    ''' Row index of the last table lookup, shared by every test, so each lookup must set it before
    ''' reading its cell.
    ''' </summary>
    Private satir As Integer
    ''' <summary>
    ''' Sample size for the two-variable tests; subtracting 2 gives their degrees of freedom.
    ''' </summary>
    Private rvsn As Decimal
    ''' <summary>
    ''' Sample size used when a three-parameter model is chosen; the parameter t test subtracts 3
    ''' from it.
    ''' </summary>
    Private cn As Decimal

    ''' <summary>
    ''' CheckedChanged also fires on unchecking, so the picture is reloaded whenever the option
    ''' flips, not only when it is picked.
    ''' </summary>
    Private Sub loj_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles loj.CheckedChanged
        PictureBox2.Image = My.Resources.lojistikdenk
    End Sub

    Private Sub buyuyen_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles buyuyen.CheckedChanged
        PictureBox2.Image = My.Resources.buyuyendenk
    End Sub

    Private Sub sreg_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sreg.CheckedChanged
        PictureBox2.Image = My.Resources.sregdenk
    End Sub
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Degrees of freedom for the F lookup, recomputed from n.Text at each step; text that is not a
    ''' number throws on the implicit conversion.
    ''' </summary>
    Dim degiskensayisi As Decimal

    ''' <summary>
    ''' Up to three lookups run in order, and each later one overwrites ftablo. The two guarded
    ''' blocks and the unconditional block all read fdgv1 at n - 2, so the unconditional block
    ''' settles that value. Only the three-parameter block after it replaces the value with an fdgv2
    ''' lookup at n - 3.
    ''' </summary>
    Private Sub falfa_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles falfa.SelectedIndexChanged

        ' When eniyi is checked, runs the same fdgv1 lookup that the unconditional block below
        ' repeats.
        If eniyi.Checked = True Then
            degiskensayisi = n.Text - 2
            If degiskensayisi <= 0 Then
                MsgBox("Number of data pairs must be 4 or bigger.", MsgBoxStyle.Exclamation, "Data Count is not enough!")
            Else
                Dim sutun As Integer
                Dim satir As Integer

                For sutun = 0 To 5
                    ' Row 0 holds the alpha headers; the selected text is compared with each of
                    ' the six, and the last match wins.
                    If falfa.Text = fdgv1.Rows(0).Cells(sutun).Value Then
                        Me.sutun = sutun
                    End If
                Next

                If degiskensayisi <= 30 Then

                    For satir = 0 To 30
                        If fdgv1.Rows(satir).Cells(0).Value = degiskensayisi Then
                            Me.satir = satir
                        End If
                    Next

                ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                    Me.satir = 31
                ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                    Me.satir = 32
                ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                    Me.satir = 33
                ElseIf degiskensayisi >= 260 Then
                    Me.satir = 34
                End If
                ftablo.Text = Convert.ToDecimal(fdgv1.Rows(Me.satir).Cells(Me.sutun).Value)
            End If
        ElseIf kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then
            ' Reached only when no model option is checked, as after the clear button; again the
            ' same lookup the block below repeats.
            degiskensayisi = n.Text - 2
            If degiskensayisi <= 0 Then
                MsgBox("Number of data pairs must be 4 or bigger.", MsgBoxStyle.Exclamation, "Data Count is not enough!")
            Else
                Dim sutun As Integer
                Dim satir As Integer

                For sutun = 0 To 5
                    If falfa.Text = fdgv1.Rows(0).Cells(sutun).Value Then
                        Me.sutun = sutun
                    End If
                Next

                If degiskensayisi <= 30 Then

                    For satir = 0 To 30
                        If fdgv1.Rows(satir).Cells(0).Value = degiskensayisi Then
                            Me.satir = satir
                        End If
                    Next
                ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                    Me.satir = 31
                ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                    Me.satir = 32
                ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                    Me.satir = 33
                ElseIf degiskensayisi >= 260 Then
                    Me.satir = 34
                End If
                ftablo.Text = Convert.ToDecimal(fdgv1.Rows(Me.satir).Cells(Me.sutun).Value)

            End If
        End If

        ' Runs for every model choice, so once n.Text is above 2, ftablo holds the fdgv1 value at
        ' n - 2 at this point.
        degiskensayisi = n.Text - 2
        If degiskensayisi <= 0 Then
            MsgBox("Number of data pairs must be 4 or bigger.", MsgBoxStyle.Exclamation, "Data Count is not enough!")
        Else
            Dim sutun As Integer
            Dim satir As Integer

            For sutun = 0 To 5
                If falfa.Text = fdgv1.Rows(0).Cells(sutun).Value Then
                    Me.sutun = sutun
                End If
            Next
            ' Up to 30 degrees of freedom the row is found by matching column 0 exactly. Above
            ' that, each band has one row: 31–59 → 31, 60–119 → 32, 120–259 → 33, 260 and up → 34.
            ' Example: n = 12 gives 10 and the row whose first cell is 10; n = 75 gives 73 and row
            ' 32.
            If degiskensayisi <= 30 Then

                For satir = 0 To 30
                    If fdgv1.Rows(satir).Cells(0).Value = degiskensayisi Then
                        Me.satir = satir
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                Me.satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                Me.satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                Me.satir = 33
            ElseIf degiskensayisi >= 260 Then
                Me.satir = 34
            End If
            ftablo.Text = Convert.ToDecimal(fdgv1.Rows(Me.satir).Cells(Me.sutun).Value)
        End If

        ' The six three-parameter models lose one more degree of freedom and use the second table.
        ' Example: n = 50 gives 47, so row 31 of fdgv2 replaces the fdgv1 value read at 48.
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            degiskensayisi = n.Text - 3
            If degiskensayisi <= 0 Then
                MsgBox("Number of data pairs must be 4 or bigger.", MsgBoxStyle.Exclamation, "Data Count is not enough!")
            Else
                Dim sutun As Integer
                Dim satir As Integer

                For sutun = 0 To 5
                    If falfa.Text = fdgv2.Rows(0).Cells(sutun).Value Then
                        Me.sutun = sutun
                    End If
                Next

                If degiskensayisi <= 30 Then

                    For satir = 0 To 30
                        If fdgv2.Rows(satir).Cells(0).Value = degiskensayisi Then
                            Me.satir = satir
                        End If
                    Next

                ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                    Me.satir = 31
                ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                    Me.satir = 32
                ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                    Me.satir = 33
                ElseIf degiskensayisi >= 260 Then
                    Me.satir = 34
                End If
                ftablo.Text = Convert.ToDecimal(fdgv2.Rows(Me.satir).Cells(Me.sutun).Value)
            End If
        End If
        ' An F[0] not above the table value keeps H(0), and fyorum2 copies the text of Hsifir or
        ' Halter to match. Both boxes are parsed as Decimal, so empty text throws here.
        If Convert.ToDecimal(Fdegeri.Text) <= Convert.ToDecimal(ftablo.Text) Then
            fyorum1.Text = "F[0] value is lower or equal to F[table] value, therefore with " & falfa.Text & " mean level, H(0) is plausible."
            fyorum2.Text = Hsifir.Text
        Else
            fyorum1.Text = "F[0] value is bigger then F[table] value, therefore with " & falfa.Text & " mean level, H(0) is implausible."
            fyorum2.Text = Halter.Text
        End If
    End Sub

    ''' <summary>
    ''' Unchecks all 22 model options, which makes the no-model branch of the F lookup apply.
    ''' Unchecking a checked loj, buyuyen or sreg fires its handler, which sets that option's
    ''' picture again rather than clearing it.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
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
        eniyi.Checked = False
    End Sub


    ''' <summary>
    ''' Degrees of freedom for the parameter t tests.
    ''' </summary>
    Dim ttsd As Decimal

    ''' <summary>
    ''' Looks up the two-sided t critical value into tttablo, then grades each parameter among a, b
    ''' and c whose standard error box is filled.
    ''' </summary>
    Private Sub ttalfa_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ttalfa.SelectedIndexChanged
        ' The error degrees of freedom: n - 3 for the three-parameter models, n - 2 for the others.
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            ttsd = cn - 3
        Else
            ttsd = rvsn - 2
        End If
        Dim sutun As Integer
        Dim satir As Integer
        For sutun = 0 To 7
            ' Halving the selected alpha finds the one-tail column for a two-sided test: an alpha
            ' of 0.05 matches the 0.025 header among the eight columns scanned.
            If (Convert.ToDecimal(ttalfa.Text) / 2) = ttdgv.Rows(0).Cells(sutun).Value Then
                Me.sutun = sutun
            End If
        Next
        ' Up to 30 degrees of freedom the row is matched on column 0; 31 or more jumps straight to
        ' row 41.
        If ttsd <= 30 Then

            For satir = 0 To 30
                If ttdgv.Rows(satir).Cells(0).Value = ttsd Then
                    Me.satir = satir
                End If
            Next

        ElseIf ttsd >= 31 Then
            Me.satir = 41
        End If
        tttablo.Text = Convert.ToDecimal(ttdgv.Rows(Me.satir).Cells(Me.sutun).Value)
        ' An empty sa means parameter a is not reported, so its verdict boxes are left as they
        ' were.
        If sa.Text = "" Then
        Else
            ' Together, the two nested comparisons test -T ≤ t ≤ T, that is |t| ≤ T; failing
            ' either bound gives the consistent verdict. Example: T = 2.2 and t = -3.1 fail the
            ' first bound.
            If (-1) * Convert.ToDecimal(tttablo.Text) <= Convert.ToDecimal(ta.Text) Then
                If Convert.ToDecimal(ta.Text) <= Convert.ToDecimal(tttablo.Text) Then
                    tayorum1.Text = "Absolute T[a] is lower or equal to T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) plausible."
                    tayorum2.Text = "Parameter is inconsistent."
                Else
                    tayorum1.Text = "Absolute T[a] is bigger then T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) is implausble."
                    tayorum2.Text = "Parameter is consistent."
                End If
            Else
                tayorum1.Text = "Absolute T[a] is bigger then T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) is implausble."
                tayorum2.Text = "Parameter is consistent."
            End If
        End If
        ' b and c repeat the a test with their own standard error, statistic and verdict boxes.
        If sb.Text = "" Then
        Else
            If (-1) * Convert.ToDecimal(tttablo.Text) <= Convert.ToDecimal(tb.Text) Then
                If Convert.ToDecimal(tb.Text) <= Convert.ToDecimal(tttablo.Text) Then
                    tbyorum1.Text = "Absolute T[b] is lower or equal to T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) plausible."
                    tbyorum2.Text = "Parameter is inconsistent."
                Else
                    tbyorum1.Text = "Absolute T[b] is bigger then T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) implausible."
                    tbyorum2.Text = "Parameter is consistent."
                End If
            Else
                tbyorum1.Text = "Absolute T[b] is bigger then T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) implausible."
                tbyorum2.Text = "Parameter is consistent."
            End If
        End If
        If sc.Text = "" Then
        Else
            If (-1) * Convert.ToDecimal(tttablo.Text) <= Convert.ToDecimal(tc.Text) Then
                If Convert.ToDecimal(tc.Text) <= Convert.ToDecimal(tttablo.Text) Then
                    tcyorum1.Text = "Absolute T[c] is lower or equal to T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) plausible."
                    tcyorum2.Text = "Parameter is inconsistent."
                Else
                    tcyorum1.Text = "Absolute T[c] is bigger then T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) implausible."
                    tcyorum2.Text = "Parameter is consistent."
                End If
            Else
                tcyorum1.Text = "Absolute T[c] is bigger then T[table] value, therefore with " & ttalfa.Text & " mean level, H(0) implausible."
                tcyorum2.Text = "Parameter is consistent."
            End If
        End If
    End Sub
    ''' <summary>
    ''' Degrees of freedom for the correlation tests.
    ''' </summary>
    Dim ktsd As Decimal
    ''' <summary>
    ''' Tests the correlation itself against zero, offered only for the two-variable models.
    ''' </summary>
    Private Sub ktalfa_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ktalfa.SelectedIndexChanged
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            MsgBox("Correlation test just running with dual variable operation. Current model use more then 2 variables while linearization transaction. Test is unavailable.", MsgBoxStyle.Exclamation, "Unavailable Test")
        Else
            ktsd = rvsn - 2

            Dim sutun As Integer
            Dim satir As Integer
            ' Uses ttdgv with the same halved-alpha column and the same row rule as the parameter
            ' test.
            For sutun = 0 To 7
                If (Convert.ToDecimal(ktalfa.Text) / 2) = ttdgv.Rows(0).Cells(sutun).Value Then
                    Me.sutun = sutun
                End If
            Next
            If ktsd <= 30 Then

                For satir = 0 To 30
                    If ttdgv.Rows(satir).Cells(0).Value = ktsd Then
                        Me.satir = satir
                    End If
                Next

            ElseIf ktsd >= 31 Then
                Me.satir = 41
            End If
            kttablo.Text = Convert.ToDecimal(ttdgv.Rows(Me.satir).Cells(Me.sutun).Value)
            ' The standard error of r is √((1 − r²)/(n − 2)), and T[r] = r / sr. Example: r² =
            ' 0.81 and n = 12 give √0.019 ≈ 0.1378 and T[r] ≈ 6.53. An rvsn of 2 makes the Decimal
            ' divisor zero and throws. Since r is the positive root, T[r] is not negative while
            ' rvsrkare lies between 0 and 1.
            sr.Text = ((((1 - rvsrkare) / (rvsn - 2)) ^ 0.5))
            tr.Text = (((rvsrkare ^ 0.5) - (0)) / sr.Text)
            If sr.Text = "" Then
            Else
                If (-1) * Convert.ToDecimal(kttablo.Text) <= Convert.ToDecimal(tr.Text) Then
                    If Convert.ToDecimal(tr.Text) <= Convert.ToDecimal(kttablo.Text) Then
                        tryorum1.Text = "Absolute T[r] is lower or equal to T[table] value, therefore with " & ktalfa.Text & " mean level, H(0) plausible."
                        tryorum2.Text = "Correlation is inconsistent."
                    Else
                        tryorum1.Text = "Absolute T[r] is bigger then T[table] value, therefore with " & ktalfa.Text & " mean level, H(0) implausible."
                        tryorum2.Text = "Correlation is consistent."
                    End If
                Else
                    tryorum1.Text = "Absolute T[r] is bigger then T[table] value, therefore with " & ktalfa.Text & " mean level, H(0) implausible."
                    tryorum2.Text = "Correlation is consistent."
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Compares the sample correlation with the entered ρ' through Fisher's z; an empty ρ' box
    ''' stops it before any lookup.
    ''' </summary>
    Private Sub kktalfa_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles kktalfa.SelectedIndexChanged
        If pussu.Text = "" Then
            MsgBox("Enter the (ρ') value for comparison.", MsgBoxStyle.Exclamation, "Wrong Value")
        Else
            If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
                MsgBox("Correlation comparison test just running with dual variable operation. Current model use more then 2 variables while linearization transaction. Test is unavailable.", MsgBoxStyle.Exclamation, "Unavailable Test")
            Else
                ktsd = rvsn
                Dim sutun As Integer
                For sutun = 0 To 7
                    If (Convert.ToDecimal(kktalfa.Text) / 2) = ttdgv.Rows(0).Cells(sutun).Value Then
                        Me.sutun = sutun
                    End If
                Next
                ' Row 41 is read whatever the sample size; the t tests use the same row beyond 30
                ' degrees of freedom.
                Me.satir = 41
                kkttablo.Text = Convert.ToDecimal(ttdgv.Rows(Me.satir).Cells(Me.sutun).Value)
                ' srk is filled the same way as sr, but Z[r] below does not use it.
                srk.Text = ((((1 - rvsrkare) / (rvsn - 2)) ^ 0.5))
                ' Fisher's z. Example: r² = 0.81 (r = 0.9), ρ' = 0.5 and n = 28 give 0.5·ln(19) -
                ' 0.5·ln(3) = 0.9229, divided by √(1/25) = 0.2, so Z[r] ≈ 4.61. A ρ' of exactly 1
                ' makes the Decimal divisor zero and throws.
                zrk.Text = ((((1 / 2) * Math.Log((1 + (rvsrkare) ^ 0.5) / (1 - (rvsrkare) ^ 0.5))) - ((1 / 2) * Math.Log((1 + Convert.ToDecimal(pussu.Text)) / (1 - (Convert.ToDecimal(pussu.Text)))))) / ((rvsn - 3) ^ (-1)) ^ 0.5)
                ' Same two-bound check as the t tests: |Z[r]| ≤ table value keeps H(0).
                If (-1) * Convert.ToDecimal(kkttablo.Text) <= Convert.ToDecimal(zrk.Text) Then
                    If Convert.ToDecimal(zrk.Text) <= Convert.ToDecimal(kkttablo.Text) Then
                        trkyorum1.Text = "Absolute Z[r] is lower or equal to Z[table] value, therefore with " & kktalfa.Text & " mean level, H(0) plausible."
                        trkyorum2.Text = "Universes correlation is similar with " & pussu.Text
                    Else
                        trkyorum1.Text = "Absolute Z[r] is bigger then Z[table] value, therefore with " & kktalfa.Text & " mean level, H(0) implausible."
                        trkyorum2.Text = "Universes correlation is different from " & pussu.Text
                    End If
                Else
                    trkyorum1.Text = "Absolute Z[r] is bigger then Z[table] value, therefore with " & kktalfa.Text & " mean level, H(0) implausible."
                    trkyorum2.Text = "Universes correlation is different from " & pussu.Text
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Number of independent variables for the multiple-regression grid; it keeps its value after
    ''' the handler ends.
    ''' </summary>
    Dim bagimsiz As Integer
    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' Cancel returns an empty string; that or any text that is not a whole number ends the
        ' handler and leaves the grid and the count as they were.
        Dim girdi As Integer
        If Not Integer.TryParse(InputBox("Enter Independent Variable(X) Count:", "Multiple Regression"), girdi) Then Exit Sub
        bagimsiz = girdi
        ' A count of one or less, zero and negatives included, is refused and the grid is left as
        ' it was.
        If bagimsiz <= 1 Then
            MsgBox("This tab just calculate multiple regression, Please use Data Input tab for 1 independent variable problems.", MsgBoxStyle.Information, "Wrong Tab")
        Else
            ' One Y column plus one column per X: with 3, the headers become Y, X1, X2, X3.
            ' Setting ColumnCount adds or drops trailing columns, so a smaller count removes the
            ' extra X columns.
            DataGridView3.ColumnCount = bagimsiz + 1
            DataGridView3.ColumnHeadersVisible = True
            DataGridView3.Columns(0).Name = "Y"
            Dim sutun As Integer
            For sutun = 1 To bagimsiz
                DataGridView3.Columns(sutun).Name = "X" & sutun
            Next

            ' The grid's action buttons are enabled only once a valid layout exists.
            Button3.Enabled = True
            Button4.Enabled = True
            Button7.Enabled = True
            cokluveriduzenle.Enabled = True

        End If
    End Sub


End Class
