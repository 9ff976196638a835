' Computes t-based tests and confidence intervals for regression coefficients shown on the form,
' and compares two coefficients by absolute size. Each alpha handler follows the same steps. It
' finds the column in ttdgv whose row-0 cell equals alpha/2, and the row whose first cell equals
' the degrees of freedom, using row 41 for 31 and above. It reads the critical value there and
' builds bounds as estimate minus and plus that value times the standard error. The handlers share
' sutun, satir, cn, bagimsiz, rvsn and grids filled elsewhere. Choosing a coefficient in cgakats
' or betak1 enables the second combo box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Degrees of freedom for the parameter intervals, reset at the start of every gaTalfa
    ''' selection and used only to pick the table row.
    ''' </summary>
    Dim gasd As Decimal

    ''' <summary>
    ''' GroupBox18 is made visible only when one of the six three-parameter model options is
    ''' checked; the other controls below hold the bounds and verdicts.
    ''' </summary>
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents gaTtablo As System.Windows.Forms.TextBox
    Friend WithEvents gaYa As System.Windows.Forms.TextBox
    Friend WithEvents gaSa As System.Windows.Forms.TextBox
    Friend WithEvents gaTalfa As System.Windows.Forms.ComboBox
    Friend WithEvents gaUSb As System.Windows.Forms.TextBox
    Friend WithEvents gaASb As System.Windows.Forms.TextBox
    Friend WithEvents gaYb As System.Windows.Forms.TextBox
    Friend WithEvents gaSb As System.Windows.Forms.TextBox
    Friend WithEvents gaUSc As System.Windows.Forms.TextBox
    Friend WithEvents gaASc As System.Windows.Forms.TextBox
    Friend WithEvents gaYc As System.Windows.Forms.TextBox
    Friend WithEvents gaSc As System.Windows.Forms.TextBox
    Friend WithEvents gaUSa As System.Windows.Forms.TextBox
    Friend WithEvents gaASa As System.Windows.Forms.TextBox
    Friend WithEvents gaB As System.Windows.Forms.TextBox
    Friend WithEvents gaC As System.Windows.Forms.TextBox
    Friend WithEvents gaA As System.Windows.Forms.TextBox
    Friend WithEvents gaY2b As System.Windows.Forms.TextBox
    Friend WithEvents gaY2c As System.Windows.Forms.TextBox
    Friend WithEvents gaY2a As System.Windows.Forms.TextBox
    Friend WithEvents cgatablo As System.Windows.Forms.TextBox
    Friend WithEvents cgaalfa As System.Windows.Forms.ComboBox
    Friend WithEvents cgayorum2 As System.Windows.Forms.TextBox
    Friend WithEvents cgaK As System.Windows.Forms.TextBox
    Friend WithEvents cgayorum1 As System.Windows.Forms.TextBox
    Friend WithEvents cgaSkats As System.Windows.Forms.TextBox
    Friend WithEvents cgaUS As System.Windows.Forms.TextBox
    Friend WithEvents cgaAS As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Tests one coefficient against the t table. The coefficient index is the second character of
    ''' cktkats, so "K2..." reads row 2 of DataGridView6 and DataGridView7.
    ''' </summary>
    Private Sub cktalfa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cktalfa.SelectedIndexChanged
        ' The alpha/2 value must match a header cell exactly: 0.05 becomes 0.025. If nothing
        ' matches, sutun keeps the value left by an earlier handler.
        For h = 0 To 7
            If (Convert.ToDecimal(cktalfa.Text) / 2 = ttdgv.Rows(0).Cells(h).Value) Then
                sutun = h
            End If
        Next
        ' Example: cn = 20 and bagimsiz = 3 give 16, so the row whose first cell is 16 is used.
        ' Values above 30 share the fixed row 41.
        If cn - bagimsiz - 1 <= 30 Then
            For h As Integer = 0 To 30
                If ttdgv.Rows(h).Cells(0).Value = cn - bagimsiz - 1 Then
                    satir = h
                End If

            Next
        ElseIf cn - bagimsiz - 1 >= 31 Then
            satir = 41
        End If
        cktttablo.Text = Convert.ToDecimal(ttdgv.Rows(satir).Cells(sutun).Value)
        ' Mid takes a single character, so only indexes 0 to 9 are read correctly here and in the
        ' grid lookups below.
        ckthsifir.Text = "K" & Mid(cktkats.Text, 2, 1) &
            " = 0"
        ckthalter.Text = "K" & Mid(cktkats.Text, 2, 1) &
            " ≠ 0"
        cktSkats.Text = DataGridView6.Rows(Convert.ToInt32(Mid(cktkats.Text, 2, 1))).Cells(0).Value()
        cktTkats.Text = DataGridView7.Rows(Convert.ToInt32(Mid(cktkats.Text, 2, 1))).Cells(0).Value()
        ' The two nested tests together check -t ≤ T ≤ t. With t = 2.12, T = 1.5 passes both, so
        ' H(0) is kept. T = -3 fails the outer test and is reported as significant.
        If (-1 * Convert.ToDecimal(cktttablo.Text) <= Convert.ToDecimal(cktTkats.Text)) Then
            If Convert.ToDecimal(cktTkats.Text) <= Convert.ToDecimal(cktttablo.Text) Then
                cktyorum1.Text = "Absolute T[" & "K" & Mid(cktkats.Text, 2, 1) &
                    "] is lower or equal to T[table] value, therefore with " & cktalfa.Text & " mean level, H(0) is plausible."
                cktyorum2.Text = "Parameter is inconsistent."
            Else
                cktyorum1.Text = "Absolute T[" & "K" & Mid(cktkats.Text, 2, 1) &
                    "] is bigger then T[table] value, therefore with " & cktalfa.Text & " mean level, H(0) is implausible."
                cktyorum2.Text = "Parameter is consistent."
            End If
        Else
            cktyorum1.Text = "Absolute T[" & "K" & Mid(cktkats.Text, 2, 1) &
                "] is bigger then T[table] value, therefore with " & cktalfa.Text & " mean level, H(0) is implausible."
            cktyorum2.Text = "Parameter is consistent."
        End If
    End Sub

    ''' <summary>
    ''' Builds confidence intervals for the fitted parameters A, B and, for three-parameter models,
    ''' C, then labels each from the signs of its bounds.
    ''' </summary>
    Private Sub gaTalfa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles gaTalfa.SelectedIndexChanged

        ' The six three-parameter models use cn - 3 degrees of freedom. Every other case uses rvsn - 2.
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            gasd = cn - 3
        Else
            gasd = rvsn - 2
        End If
        ' This uses the same column lookup as the other alpha handlers, keyed on this combo box's
        ' alpha/2.
        For h As Integer = 0 To 7
            If (Convert.ToDecimal(gaTalfa.Text) / 2 = ttdgv.Rows(0).Cells(h).Value) Then
                sutun = h
            End If
        Next
        ' This row lookup uses gasd rather than cn - bagimsiz - 1, so it follows the model's own
        ' parameter count.
        If gasd <= 30 Then
            For h As Integer = 0 To 30
                If ttdgv.Rows(h).Cells(0).Value = gasd Then
                    satir = h
                End If
            Next
        ElseIf gasd >= 31 Then
            satir = 41
        End If
        ' The critical value is stored as text and parsed back from gaTtablo in every bound
        ' calculation below.
        gaTtablo.Text = Convert.ToDecimal(ttdgv.Rows(satir).Cells(sutun).Value)
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            ' Example: A = 5, t = 2.0 and Sa = 1.2 give a lower bound of 2.6 and an upper bound of
            ' 7.4.
            GroupBox18.Visible = True
            gaASa.Text = Convert.ToDecimal(gaA.Text) - Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSa.Text)
            gaASb.Text = Convert.ToDecimal(gaB.Text) - Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSb.Text)
            gaASc.Text = Convert.ToDecimal(gaC.Text) - Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSc.Text)
            gaUSa.Text = Convert.ToDecimal(gaA.Text) + Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSa.Text)
            gaUSb.Text = Convert.ToDecimal(gaB.Text) + Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSb.Text)
            gaUSc.Text = Convert.ToDecimal(gaC.Text) + Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSc.Text)
        Else
            ' Two-parameter models compute bounds for A and B only, so the C fields keep whatever
            ' they held before.
            GroupBox18.Visible = False
            gaASa.Text = Convert.ToDecimal(gaA.Text) - Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSa.Text)
            gaASb.Text = Convert.ToDecimal(gaB.Text) - Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSb.Text)
            gaUSa.Text = Convert.ToDecimal(gaA.Text) + Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSa.Text)
            gaUSb.Text = Convert.ToDecimal(gaB.Text) + Convert.ToDecimal(gaTtablo.Text) * Convert.ToDecimal(gaSb.Text)
        End If

        ' A lower bound below zero with an upper bound above zero means the interval spans zero,
        ' so the result is inconsistent. When both bounds have the same sign, the result is
        ' consistent. A lower bound of exactly zero matches neither branch and leaves both texts
        ' unchanged.
        If Convert.ToDecimal(gaASa.Text) < 0 Then
            If Convert.ToDecimal(gaUSa.Text) > 0 Then
                gaYa.Text = "Parameter A is inconsistent."
                gaY2a.Text = "---"
            Else
                gaYa.Text = "Parameter A is consistent."
                gaY2a.Text = "Universes parameter about parameter A is between the confidence intervals."
            End If
        ElseIf Convert.ToDecimal(gaASa.Text) > 0 Then
            If Convert.ToDecimal(gaUSa.Text) < 0 Then
                gaYa.Text = "Parameter A is inconsistent."
                gaY2a.Text = "---"
            Else
                gaYa.Text = "Parameter A is consistent."
                gaY2a.Text = "Universes parameter about parameter A is between the confidence intervals."
            End If
        End If
        ' This applies the same sign rule to B's bounds.
        If Convert.ToDecimal(gaASb.Text) < 0 Then
            If Convert.ToDecimal(gaUSb.Text) > 0 Then
                gaYb.Text = "Parameter B is inconsistent."
                gaY2b.Text = "---"
            Else
                gaYb.Text = "Parameter B is consistent."
                gaY2b.Text = "Universes parameter about parameter B is between the confidence intervals."
            End If
        ElseIf Convert.ToDecimal(gaASb.Text) > 0 Then
            If Convert.ToDecimal(gaUSb.Text) < 0 Then
                gaYb.Text = "B Katsayısı Tutarsızdır."
                gaY2b.Text = "---"
            Else
                gaYb.Text = "Parameter B is consistent."
                gaY2b.Text = "Universes parameter about parameter B is between the confidence intervals."
            End If
        End If

        ' C is labelled only under the same six-model condition that computed its bounds.
        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
            If Convert.ToDecimal(gaASc.Text) < 0 Then
                If Convert.ToDecimal(gaUSc.Text) > 0 Then
                    gaYc.Text = "Parameter C is inconsistent."
                    gaY2c.Text = "---"
                Else
                    gaYc.Text = "Parameter C is consistent."
                    gaY2c.Text = "Universes parameter about parameter C is between the confidence intervals."
                End If
            ElseIf Convert.ToDecimal(gaASc.Text) > 0 Then
                If Convert.ToDecimal(gaUSc.Text) < 0 Then
                    gaYc.Text = "Parameter A is consistent."
                    gaY2c.Text = "---"
                Else
                    gaYc.Text = "Parameter C is consistent."
                    gaY2c.Text = "Universes parameter about parameter C is between the confidence intervals."
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Picking a new coefficient clears every result field and enables the alpha combo. This stops
    ''' old bounds from showing until an alpha is chosen again.
    ''' </summary>
    Private Sub cgakats_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cgakats.SelectedIndexChanged
        cgaalfa.Enabled = True
        cgatablo.Text = ""
        cgaK.Text = ""
        cgaSkats.Text = ""
        cgayorum1.Text = ""
        cgayorum2.Text = ""
        cgaAS.Text = ""
        cgaUS.Text = ""

    End Sub

    ''' <summary>
    ''' Builds a confidence interval for the one coefficient picked in cgakats, using df = cn -
    ''' bagimsiz - 1.
    ''' </summary>
    Private Sub cgaalfa_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cgaalfa.SelectedIndexChanged

        For h = 0 To 7
            If (Convert.ToDecimal(cgaalfa.Text) / 2 = ttdgv.Rows(0).Cells(h).Value) Then
                sutun = h
            End If
        Next
        If cn - bagimsiz - 1 <= 30 Then
            For h As Integer = 0 To 30
                If ttdgv.Rows(h).Cells(0).Value = cn - bagimsiz - 1 Then
                    satir = h
                End If

            Next
        ElseIf cn - bagimsiz - 1 >= 31 Then
            satir = 41
        End If
        cgatablo.Text = Convert.ToDecimal(ttdgv.Rows(satir).Cells(sutun).Value)

        ' The standard error comes from DataGridView6 and the estimate from DataGridView2, both at
        ' the row given by the second character of cgakats.
        cgaSkats.Text = DataGridView6.Rows(Convert.ToInt32(Mid(cgakats.Text, 2, 1))).Cells(0).Value()
        cgaK.Text = DataGridView2.Rows(Convert.ToInt32(Mid(cgakats.Text, 2, 1))).Cells(0).Value
        ' Example: K = 0.8, t = 2.1 and S = 0.3 give bounds 0.17 and 1.43. Both are positive, so
        ' the coefficient is reported as consistent.
        cgaAS.Text = Convert.ToDecimal(cgaK.Text) - Convert.ToDecimal(cgatablo.Text) * Convert.ToDecimal(cgaSkats.Text)
        cgaUS.Text = Convert.ToDecimal(cgaK.Text) + Convert.ToDecimal(cgatablo.Text) * Convert.ToDecimal(cgaSkats.Text)

        ' The sign rule matches the gaTalfa handler: bounds on opposite sides of zero mean
        ' inconsistent. A lower bound of exactly zero writes nothing.
        If Convert.ToDecimal(cgaAS.Text) < 0 Then
            If Convert.ToDecimal(cgaUS.Text) > 0 Then
                cgayorum1.Text = "Parameter K" & Mid(cgakats.Text, 2, 1) & " is inconsistent."
                cgayorum2.Text = "---"
            Else
                cgayorum1.Text = "Parameter K" & Mid(cgakats.Text, 2, 1) & "  is consistent."
                cgayorum2.Text = " Universes parameter about parameter K" & Mid(cgakats.Text, 2, 1) & " is between the confidence intervals."
            End If
        ElseIf Convert.ToDecimal(cgaAS.Text) > 0 Then
            If Convert.ToDecimal(cgaUS.Text) < 0 Then
                cgayorum1.Text = "Parameter K" & Mid(cgakats.Text, 2, 1) & "  is inconsistent."
                cgayorum2.Text = "---"
            Else
                cgayorum1.Text = "Parameter K" & Mid(cgakats.Text, 2, 1) & "  is consistent."
                cgayorum2.Text = " Universes parameter about parameter K" & Mid(cgakats.Text, 2, 1) & " is between the confidence intervals."
            End If
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds betak2 so it lists every coefficient except the one chosen in betak1. It also
    ''' clears earlier comparison results.
    ''' </summary>
    Private Sub betak1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles betak1.SelectedIndexChanged

        betak2.Enabled = True
        duyarlibeta.Text = ""
        beta1.Text = ""
        beta2.Text = ""
        betak2.Items.Clear()

        ' Each item is built as "β{n} = value" from rows 0 to bagimsiz - 1 of DataGridView8. When
        ' bagimsiz is 0, the list stays empty.
        For h = 0 To bagimsiz - 1
            ' The empty Then branch skips the item equal to the current betak1 text, and every
            ' other item is added.
            If betak1.Text = "β" & h + 1 & " = " & DataGridView8.Rows(h).Cells(0).Value Then
            Else
                betak2.Items.Add("β" & h + 1 & " = " & DataGridView8.Rows(h).Cells(0).Value)
            End If
        Next

    End Sub

    Private Sub betak2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles betak2.SelectedIndexChanged
        ' "β1 = " is five characters, so Mid from position 6 keeps only the number: "β2 = -0.45"
        ' yields "-0.45". This holds only for single-digit indexes.
        beta1.Text = Mid(betak1.Text, 6, Len(betak1.Text))
        beta2.Text = Mid(betak2.Text, 6, Len(betak2.Text))
        ' The coefficient with the larger absolute value is reported by its two-character label
        ' such as "β2". Ties go to the betak2 choice.
        If Math.Abs(Convert.ToDecimal(beta1.Text)) > Math.Abs(Convert.ToDecimal(beta2.Text)) Then
            duyarlibeta.Text = Mid(betak1.Text, 1, 2)
        Else
            duyarlibeta.Text = Mid(betak2.Text, 1, 2)
        End If
    End Sub


End Class
