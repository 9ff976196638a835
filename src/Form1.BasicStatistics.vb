' Computes descriptive statistics for the two numeric columns of DataGridView1, with column 0 as X
' and column 1 as Y, when Temelistatistik is clicked. The licence state decides whether anything
' is computed and how many rows are allowed. Each licence branch writes sums of squares, plain
' sums and cross products into text boxes, then derives means and population and sample standard
' deviations from those texts, and finds each column's maximum and minimum. The text boxes double
' as working variables, so later formulas read back what earlier steps wrote. After the branches
' the handler switches to the first tab and clicks RegDenk once, leaving it disabled and hidden.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level maximum and minimum of X and Y from the most recent calculation. They are reset
    ''' inside each licence branch before use, so nothing carries over between clicks except the
    ''' last values.
    ''' </summary>
    Dim xenb, xenk, yenb, yenk As Decimal

#Region "Basic Statistic Panel"
    Private Sub Temelistatistik_Click(sender As Object, e As EventArgs) Handles Temelistatistik.Click
        ' With this flag set, only the warning is shown and no statistics change, but control
        ' still falls through to the tab switch and RegDenk click at the end of the handler.
        If lisanspatlamadurumu = True Then
            MsgBox("You can't make any calculation, because you don't have licence.", MsgBoxStyle.Critical, "Licence not found!")
        Else
            ' The licence comparisons are exact, case-sensitive string matches. The three If
            ' blocks are independent, so text that matches none of them skips straight to the
            ' trailing block.
            If lisansturu.Text = "Testing Licence" Then
                ' RowCount includes the last grid row, which every loop leaves out as the grid's
                ' new-row entry. So > 6 means more than 5 data rows: with 5 data rows RowCount is
                ' 6 and the calculation runs.
                If DataGridView1.RowCount > 6 Then
                    MsgBox("You can enter just 5 rows with Testing Licence!", MsgBoxStyle.Critical, "Licence is not enough!")
                    ' Disabling RegDenk here has no lasting effect, because the block at the end
                    ' of the handler enables it, clicks it and disables it again.
                    RegDenk.Enabled = False
                Else
                    ' n is the number of data rows, and it is the divisor for the means and
                    ' deviations. The loops below all stop at RowCount - 2, which matches the same
                    ' n rows.
                    n.Text = Val(DataGridView1.RowCount) - 1


                    xkare.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        ' The text box itself is the running total. With Option Strict off, String
                        ' + Double adds numerically and the sum is written back as text, so each
                        ' step round-trips through the current culture's number format. A Nothing
                        ' cell value converts to 0; the grid refuses text that isn't a number.
                        xkare.Text += (Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))) ^ 2
                    Next

                    ykare.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        ykare.Text += (Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))) ^ 2

                    Next


                    sadex.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        sadex.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))
                    Next


                    sadey.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        sadey.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))
                    Next


                    xy.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        ' The product is formed in Decimal before converting to Double, so each
                        ' x*y term is exact before it is added to the running text total.
                        xy.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) * Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))

                    Next

                    ' Means go through Double, and that text is what the standard deviations below
                    ' use. With no data rows n is 0, and 0 / 0 in Double gives NaN instead of
                    ' throwing.
                    xort.Text = Convert.ToDouble(sadex.Text) / Convert.ToDouble(n.Text)
                    yort.Text = Convert.ToDouble(sadey.Text) / Convert.ToDouble(n.Text)

                    ' Population standard deviation by the shortcut formula sqrt((sum of x² -
                    ' n*mean²) / n), with every operand read back from text. For X = 2, 4, 6 the
                    ' sum of squares is 56, n*mean² = 3*16 = 48, 8/3 ≈ 2.667 and the root is ≈
                    ' 1.633.
                    ssapmax.Text = ((xkare.Text - (n.Text * ((xort.Text) ^ 2))) / n.Text) ^ (0.5)
                    ' Sample standard deviation divides by n - 1 instead. With the same data, 8/2
                    ' = 4 and the root is 2. With a single row the divisor is 0, and Double 0 / 0
                    ' gives NaN.
                    ossapmax.Text = ((xkare.Text - (n.Text * ((xort.Text) ^ 2))) / (n.Text - 1)) ^ (0.5)

                    ssapmay.Text = ((ykare.Text - (n.Text * ((yort.Text) ^ 2))) / n.Text) ^ (0.5)
                    ossapmay.Text = ((ykare.Text - (n.Text * ((yort.Text) ^ 2))) / (n.Text - 1)) ^ (0.5)

                    ' Nothing assigned to a Decimal is 0. The i = 0 test makes the first row the
                    ' starting maximum whatever the initial value, so the 0 only shows in TextBox1
                    ' when there are no data rows.
                    xenb = Nothing
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) > xenb Then
                            xenb = Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value)
                        End If
                    Next

                    TextBox1.Text = xenb

                    yenb = Nothing
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) > yenb Then
                            yenb = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                        End If
                    Next

                    TextBox2.Text = yenb

                    ' The starting value only matters with no data rows, where enkx then shows
                    ' 99999999. Otherwise the i = 0 test seeds the minimum from the first row, so
                    ' values above the constant are still handled.
                    xenk = 99999999
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) < xenk Then
                            xenk = Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value)
                        End If

                    Next
                    enkx.Text = xenk

                    yenk = 99999999
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) < yenk Then
                            yenk = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                        End If
                    Next
                    enky.Text = yenk

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        ' An empty cell converts to 0, and comparing a Decimal with Nothing
                        ' compares it with 0. So both empty and zero cells trigger the notice,
                        ' once per such cell. The button the user presses is not read.
                        If Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) = Nothing Then
                            MsgBox("There is an empty or zero value in X column, if its an error, you can change it, but i read that as a zero.", vbOKCancel + vbInformation, "Look there is a Zero!")
                        End If
                    Next

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) = Nothing Then
                            MsgBox("There is an empty or zero value in Y column, if its an error, you can change it, but i read that as a zero.", vbOKCancel + vbInformation, "Look there is a Zero!")
                        End If
                    Next

                    ' When RegDenk is disabled, it and rh are only enabled. Otherwise both are
                    ' clicked so their handlers run against the new totals.
                    If RegDenk.Enabled = False Then
                        RegDenk.Enabled = True
                        rh.Enabled = True
                    Else
                        RegDenk.PerformClick()
                        rh.PerformClick()
                    End If
                End If


            End If
            If lisansturu.Text = "Academy Licence" Then
                ' Same rule as the testing branch with a larger cap: more than 11 grid rows means
                ' more than 10 data rows.
                If DataGridView1.RowCount > 11 Then
                    MsgBox("You can enter just 10 rows with Academy Licence!", MsgBoxStyle.Critical, "Licence is not enough!")
                    RegDenk.Enabled = False
                Else
                    ' From here on the steps repeat the testing branch exactly, writing the same
                    ' text boxes in the same order, so a change to one formula has to be made in
                    ' each licence branch.
                    n.Text = Val(DataGridView1.RowCount) - 1


                    xkare.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        xkare.Text += (Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))) ^ 2
                    Next

                    ykare.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        ykare.Text += (Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))) ^ 2

                    Next


                    sadex.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        sadex.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))
                    Next


                    sadey.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        sadey.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))
                    Next


                    xy.Text = 0

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        xy.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) * Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))

                    Next

                    ' Means again go through Double, and the deviation lines read these texts.
                    ' Zero data rows gives NaN here too.
                    xort.Text = Convert.ToDouble(sadex.Text) / Convert.ToDouble(n.Text)
                    yort.Text = Convert.ToDouble(sadey.Text) / Convert.ToDouble(n.Text)

                    ssapmax.Text = ((xkare.Text - (n.Text * ((xort.Text) ^ 2))) / n.Text) ^ (0.5)
                    ossapmax.Text = ((xkare.Text - (n.Text * ((xort.Text) ^ 2))) / (n.Text - 1)) ^ (0.5)

                    ssapmay.Text = ((ykare.Text - (n.Text * ((yort.Text) ^ 2))) / n.Text) ^ (0.5)
                    ossapmay.Text = ((ykare.Text - (n.Text * ((yort.Text) ^ 2))) / (n.Text - 1)) ^ (0.5)

                    ' Maximum and minimum scans follow the same i = 0 seeding rule as above.
                    xenb = Nothing
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) > xenb Then
                            xenb = Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value)
                        End If
                    Next

                    TextBox1.Text = xenb

                    yenb = Nothing
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) > yenb Then
                            yenb = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                        End If
                    Next

                    TextBox2.Text = yenb

                    xenk = 99999999
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) < xenk Then
                            xenk = Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value)
                        End If

                    Next
                    enkx.Text = xenk

                    yenk = 99999999
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) < yenk Then
                            yenk = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                        End If
                    Next
                    enky.Text = yenk

                    ' Zero notices fire per empty or zero cell, after all results are already
                    ' shown.
                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) = Nothing Then
                            MsgBox("There is an empty or zero value in X column, if its an error, you can change it, but i read that as a zero.", vbOKCancel + vbInformation, "Look there is a Zero!")
                        End If
                    Next

                    For i = 0 To Val(DataGridView1.RowCount) - 2
                        If Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) = Nothing Then
                            MsgBox("There is an empty or zero value in Y column, if its an error, you can change it, but i read that as a zero.", vbOKCancel + vbInformation, "Look there is a Zero!")
                        End If
                    Next

                    ' Same enable-or-click choice for RegDenk and rh as in the testing branch.
                    If RegDenk.Enabled = False Then
                        RegDenk.Enabled = True
                        rh.Enabled = True
                    Else
                        RegDenk.PerformClick()
                        rh.PerformClick()
                    End If
                End If
            End If
            ' This branch has no row cap, so any number of data rows is processed with the same
            ' sequence of steps.
            If lisansturu.Text = "Prefect Licence" Then
                n.Text = Val(DataGridView1.RowCount) - 1


                xkare.Text = 0

                For i = 0 To Val(DataGridView1.RowCount) - 2
                    xkare.Text += (Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))) ^ 2
                Next

                ykare.Text = 0

                For i = 0 To Val(DataGridView1.RowCount) - 2
                    ykare.Text += (Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))) ^ 2

                Next


                sadex.Text = 0

                For i = 0 To Val(DataGridView1.RowCount) - 2
                    sadex.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value))
                Next


                sadey.Text = 0

                For i = 0 To Val(DataGridView1.RowCount) - 2
                    sadey.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))
                Next


                xy.Text = 0

                For i = 0 To Val(DataGridView1.RowCount) - 2
                    xy.Text += Convert.ToDouble(Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) * Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value))

                Next

                xort.Text = Convert.ToDouble(sadex.Text) / Convert.ToDouble(n.Text)
                yort.Text = Convert.ToDouble(sadey.Text) / Convert.ToDouble(n.Text)

                ' Deviations follow the same shortcut formulas. Large values with a small spread
                ' can make the subtraction go slightly negative through rounding, and a negative
                ' base raised to 0.5 gives NaN.
                ssapmax.Text = ((xkare.Text - (n.Text * ((xort.Text) ^ 2))) / n.Text) ^ (0.5)
                ossapmax.Text = ((xkare.Text - (n.Text * ((xort.Text) ^ 2))) / (n.Text - 1)) ^ (0.5)

                ssapmay.Text = ((ykare.Text - (n.Text * ((yort.Text) ^ 2))) / n.Text) ^ (0.5)
                ossapmay.Text = ((ykare.Text - (n.Text * ((yort.Text) ^ 2))) / (n.Text - 1)) ^ (0.5)

                xenb = Nothing
                For i = 0 To Val(DataGridView1.RowCount) - 2
                    If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) > xenb Then
                        xenb = Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value)
                    End If
                Next

                TextBox1.Text = xenb

                yenb = Nothing
                For i = 0 To Val(DataGridView1.RowCount) - 2
                    If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) > yenb Then
                        yenb = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                    End If
                Next

                TextBox2.Text = yenb

                xenk = 99999999
                For i = 0 To Val(DataGridView1.RowCount) - 2
                    If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) < xenk Then
                        xenk = Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value)
                    End If

                Next
                enkx.Text = xenk

                yenk = 99999999
                For i = 0 To Val(DataGridView1.RowCount) - 2
                    If i = 0 OrElse Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) < yenk Then
                        yenk = Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value)
                    End If
                Next
                enky.Text = yenk

                ' Zero notices fire per empty or zero cell, as in the other branches.
                For i = 0 To Val(DataGridView1.RowCount) - 2
                    If Convert.ToDecimal(DataGridView1.Rows(i).Cells(0).Value) = Nothing Then
                        MsgBox("There is an empty or zero value in X column, if its an error, you can change it, but i read that as a zero.", vbOKCancel + vbInformation, "Look there is a Zero!")
                    End If
                Next

                For i = 0 To Val(DataGridView1.RowCount) - 2
                    If Convert.ToDecimal(DataGridView1.Rows(i).Cells(1).Value) = Nothing Then
                        MsgBox("There is an empty or zero value in Y column, if its an error, you can change it, but i read that as a zero.", vbOKCancel + vbInformation, "Look there is a Zero!")
                    End If
                Next

                ' Same enable-or-click choice as the other branches.
                If RegDenk.Enabled = False Then
                    RegDenk.Enabled = True
                    rh.Enabled = True
                Else
                    RegDenk.PerformClick()
                    rh.PerformClick()
                End If
            End If
        End If


        ' This block runs on every path, including the no-licence path. Button.PerformClick raises
        ' Click only when the button can be selected, so RegDenk is enabled and shown first,
        ' clicked, then disabled and hidden again. As a result, the next call finds RegDenk
        ' disabled at the enable-or-click step unless other code changes it in between. rh keeps
        ' whatever state the branches gave it.
        Me.TabControl1.SelectTab(0)
        RegDenk.Enabled = True
        RegDenk.Visible = True
        RegDenk.PerformClick()
        RegDenk.Enabled = False
        RegDenk.Visible = False
    End Sub
#End Region

End Class
