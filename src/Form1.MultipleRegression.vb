' Fits a multiple linear regression by least squares to DataGridView3, where column 0 holds Y,
' columns 1 to bagimsiz hold the independent variables, and the grid's last row is left out as
' data. Button3 builds the design matrix, inverts X'X by Gauss-Jordan elimination and derives the
' coefficients, the equation text, R, adjusted R², coefficient standard errors, t values and
' standardized betas, writing them to grids, text boxes and lists. Its second stage runs only if
' the first finished, which the first signals by enabling crytahmin. crytahmin's click then
' predicts Y from the coefficients kept in DataGridView2. Button4 clears data and results, and
' Button7 deletes one data row.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For the variable being standardized, bsigmax holds its sum of squared deviations and bsigmay
    ''' holds that of Y. gecici is the swap slot of the beta ranking sort.
    ''' </summary>
    Dim bsigmax As Decimal
    Dim bsigmay As Decimal
    Dim gecici As Decimal
    ''' <summary>
    ''' Standard error of estimate, sqrt(SSE / (n - bagimsiz - 1)), set in the second stage.
    ''' </summary>
    Dim cktsyx As Decimal
    ''' <summary>
    ''' Sum of squared Y values, reused by the standardized beta step.
    ''' </summary>
    Dim cy2 As Decimal
    ''' <summary>
    ''' cy, cx1y and cx2y are the first three entries of X'Y: the sum of Y, of X1·Y and of X2·Y.
    ''' </summary>
    Dim cy As Decimal
    Dim cx1y As Decimal
    Dim cx2y As Decimal
    ''' <summary>
    ''' cka, ckb and ckc take the first three coefficients. c00, c11 and c22 take the first three
    ''' diagonal entries of (X'X)^-1.
    ''' </summary>
    Dim cka As Decimal
    Dim ckb As Decimal
    Dim ckc As Decimal
    Dim c00 As Decimal
    Dim c11 As Decimal
    Dim c22 As Decimal

    Friend WithEvents cktkats As System.Windows.Forms.ComboBox
    Friend WithEvents cktttablo As System.Windows.Forms.TextBox
    Friend WithEvents cktyorum2 As System.Windows.Forms.TextBox
    Friend WithEvents cktTkats As System.Windows.Forms.TextBox
    Friend WithEvents cktyorum1 As System.Windows.Forms.TextBox
    Friend WithEvents cktSkats As System.Windows.Forms.TextBox
    Friend WithEvents ckthalter As System.Windows.Forms.TextBox
    Friend WithEvents ckthsifir As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView7 As System.Windows.Forms.DataGridView
    Friend WithEvents cgakats As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' When True, Button3 shows a message and computes nothing.
    ''' </summary>
    Dim lisanspatlamadurumu As Boolean
    ''' <summary>
    ''' crytahmn is the running prediction, crythmn one typed X value, crSST and crSSH the total and
    ''' residual sums of squares, crykare the sum of Y², cryort the mean of Y, crtx one variable's
    ''' term of SSE, and pivot the current divisor.
    ''' </summary>
    Dim crythmn, crytahmn, crtx, crSSH, crSST, crykare, pivot, cryort As Decimal

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If lisanspatlamadurumu = True Then
            MsgBox("Your licence is invalid, you cannot use that", MsgBoxStyle.Critical, "Licence is invalid!")
            Exit Sub
        Else
            ' Disabled first, so it ends enabled only when the whole first stage succeeds; the
            ' second stage tests this flag.
            crytahmin.Enabled = False
            Dim matrix(,), bagx(,), s(,), matrix001(,), k(,), devrikbag(,), matrix002(,) As Decimal
            Dim j, z, sayac, m, Sth, csr, csrdeg, s0 As Integer

            ' The data rows are 0 to RowCount-2, so n = RowCount-1. The check requires n ≥
            ' bagimsiz+1; for example, bagimsiz = 2 needs RowCount ≥ 4. This also gives k below at
            ' least bagimsiz+1 rows.
            If (Me.DataGridView3.RowCount - 2 < bagimsiz) Then
                MsgBox("Count of row must be higher or equal to independent variable count.", MsgBoxStyle.Information, "Data Count Error")
            Else
                Try

                    ' Design matrix X has one row per observation, with column 0 set to 1 for the
                    ' intercept. The array has one more row than there are observations, and that
                    ' last row stays zero and is never read.
                    bagx = New Decimal(Me.DataGridView3.RowCount - 1, bagimsiz) {}
                    For m = 0 To Me.DataGridView3.RowCount - 2
                        For sayac = 1 To bagimsiz
                            bagx(m, sayac) = Convert.ToDecimal(Me.DataGridView3.Rows(m).Cells(sayac).Value)
                        Next
                    Next
                    For j = 0 To Me.DataGridView3.RowCount - 2
                        bagx(j, 0) = 1
                    Next
                    ' devrikbag is X transposed, with the intercept row copied separately.
                    devrikbag = New Decimal(bagimsiz, Me.DataGridView3.RowCount - 1) {}
                    For z = 0 To Me.DataGridView3.RowCount - 2
                        For sayac = 1 To bagimsiz
                            devrikbag(sayac, z) = bagx(z, sayac)
                        Next
                    Next
                    For z = 0 To Me.DataGridView3.RowCount - 2
                        devrikbag(0, z) = bagx(z, 0)
                    Next


                    ' Entry (Sth, z) of X'X is the sum of x_Sth·x_z over observations. Each grid
                    ' cell is rewritten on every pass and so ends with the full sum. The beta step
                    ' later reads X'X back from DataGridView4.
                    Me.DataGridView4.ColumnCount = bagimsiz + 1
                    Me.DataGridView4.RowCount = bagimsiz + 1
                    matrix002 = New Decimal(bagimsiz, bagimsiz) {}

                    For z = 0 To bagimsiz
                        For Sth = 0 To bagimsiz
                            For m = 0 To Me.DataGridView3.RowCount - 2
                                matrix002(Sth, z) += (devrikbag(z, m) * bagx(m, Sth))
                                Me.DataGridView4.Rows(Sth).Cells(z).Value = matrix002(Sth, z)
                            Next
                        Next
                    Next
                    ' Entry (0, 0) is the sum of 1·1 over observations, so cn is n.
                    cn = matrix002(0, 0)


                    ' Gauss-Jordan inversion: k is the working copy, and s starts as the identity
                    ' and gets the same row operations, ending as (X'X)^-1. A zero pivot makes the
                    ' Decimal division throw, which the Catch reports as no inverse.
                    k = New Decimal(Me.DataGridView3.RowCount - 2, bagimsiz) {}
                    s = New Decimal(bagimsiz, bagimsiz) {}
                    matrix = New Decimal(bagimsiz, bagimsiz) {}
                    For z = 0 To bagimsiz
                        s(z, z) = 1
                    Next
                    pivot = k(0, 0)
                    ' Row 0 is divided by n, so k(0, 0) becomes 1.
                    For z = 0 To bagimsiz
                        k(0, z) = matrix002(0, z) / matrix002(0, 0)
                        s(0, z) = s(0, z) / matrix002(0, 0)
                    Next
                    ' Removes column 0 from every later row using the normalized row 0.
                    For m = 1 To bagimsiz

                        For sayac = 0 To bagimsiz
                            k(m, sayac) = matrix002(m, sayac) - (matrix002(m, 0) * k(0, sayac))
                            s(m, sayac) = s(m, sayac) - (s(0, sayac) * matrix002(m, 0))
                        Next

                    Next
                    For m = 1 To bagimsiz
                        pivot = k(m, m)
                        For sayac = 0 To bagimsiz
                            k(m, sayac) = k(m, sayac) / pivot
                            s(m, sayac) = s(m, sayac) / pivot
                        Next
                    Next
                    ' Column m is saved into matrix before the rows change, so each multiplier
                    ' comes from values before this elimination step. Rows 1 to bagimsiz are then
                    ' brought back to a unit diagonal.
                    For m = 1 To bagimsiz
                        For sayac = 0 To bagimsiz
                            matrix(sayac, m) = k(sayac, m)
                        Next
                        For sayac = 0 To bagimsiz
                            For csr = 0 To bagimsiz
                                If (sayac <> m) Then
                                    k(sayac, csr) = k(sayac, csr) - (matrix(sayac, m) * k(m, csr))
                                    s(sayac, csr) = s(sayac, csr) - (matrix(sayac, m) * s(m, csr))
                                End If
                            Next
                        Next
                        For csr = 1 To bagimsiz
                            pivot = k(csr, csr)
                            For csrdeg = 0 To bagimsiz
                                k(csr, csrdeg) = k(csr, csrdeg) / pivot
                                s(csr, csrdeg) = s(csr, csrdeg) / pivot
                            Next
                        Next

                    Next

                    ' The diagonal entry C_jj, multiplied by the residual variance, gives the
                    ' variance of coefficient j.
                    c00 = s(0, 0)
                    c11 = s(1, 1)
                    c22 = s(2, 2)

                    Me.DataGridView5.RowCount = bagimsiz + 1
                    Me.DataGridView5.ColumnCount = 1


                    ' DataGridView5 keeps this diagonal for the second stage's standard errors.
                    For sayac = 0 To bagimsiz
                        Me.DataGridView5.Rows(sayac).Cells(0).Value = s(sayac, sayac)
                    Next


                    matrix001 = New Decimal(Me.DataGridView3.RowCount - 2, 1) {}

                    For m = 0 To Me.DataGridView3.RowCount - 2
                        matrix001(m, 0) = Convert.ToDecimal(Me.DataGridView3.Rows(m).Cells(0).Value)
                    Next


                    ' matrix is reused to hold X'Y.
                    matrix = New Decimal(bagimsiz, 1) {}



                    For m = 0 To bagimsiz
                        For sayac = 0 To Me.DataGridView3.RowCount - 2
                            matrix(m, 0) += (devrikbag(m, sayac) * matrix001(sayac, 0))
                        Next
                    Next
                    cy = matrix(0, 0)
                    cx1y = matrix(1, 0)
                    cx2y = matrix(2, 0)

                    ' Coefficients b = (X'X)^-1 · X'Y.
                    matrix002 = New Decimal(bagimsiz + 1, 1) {}
                    For m = 0 To bagimsiz
                        For sayac = 0 To bagimsiz
                            matrix002(m, 0) += (s(m, sayac) * matrix(sayac, 0))
                        Next
                    Next
                    cka = matrix002(0, 0)
                    ckb = matrix002(1, 0)
                    ckc = matrix002(2, 0)


                    ' DataGridView2 holds b0 to b_bagimsiz; the equation text, SSE, the second
                    ' stage and the prediction all read it.
                    Me.DataGridView2.ColumnCount = 1
                    Me.DataGridView2.RowCount = bagimsiz + 1

                    For m = 0 To bagimsiz
                        Me.DataGridView2.Rows(m).Cells(0).Value = matrix002(m, 0)
                    Next

                    ' For b = [2, -0.5, 3] the text becomes "Y= 2 -0.5*X1 + 3*X2".
                    crdenklem.Text = "Y= "
                    ' Negative coefficients carry their own minus sign, so " + " is written only
                    ' before non-negative ones. The intercept is always followed by a single
                    ' space.
                    For m = 0 To Me.DataGridView2.RowCount - 1
                        If Me.DataGridView2.Rows(m).Cells(0).Value < 0 Then
                            If m = 0 Then
                                crdenklem.Text = crdenklem.Text & Me.DataGridView2.Rows(m).Cells(0).Value & " "
                            ElseIf m = 1 Then
                                crdenklem.Text = crdenklem.Text & Me.DataGridView2.Rows(m).Cells(0).Value & "*X" & m
                            ElseIf m = Me.DataGridView2.RowCount - 1 Then
                                crdenklem.Text = crdenklem.Text & " " & Me.DataGridView2.Rows(m).Cells(0).Value & "*X" & m
                            Else
                                crdenklem.Text = crdenklem.Text & " " & Me.DataGridView2.Rows(m).Cells(0).Value & "*X" & m
                            End If
                        Else
                            If m = 0 Then
                                crdenklem.Text = crdenklem.Text & Me.DataGridView2.Rows(m).Cells(0).Value & " "
                            ElseIf m = 1 Then
                                crdenklem.Text = crdenklem.Text & "+ " & Me.DataGridView2.Rows(m).Cells(0).Value & "*X" & m
                            ElseIf m = Me.DataGridView2.RowCount - 1 Then
                                crdenklem.Text = crdenklem.Text & " + " & Me.DataGridView2.Rows(m).Cells(0).Value & "*X" & m
                            Else
                                crdenklem.Text = crdenklem.Text & " + " & Me.DataGridView2.Rows(m).Cells(0).Value & "*X" & m
                            End If
                        End If
                    Next
                    ' Mean of Y over the n data rows.
                    cryort = 0
                    For sayac = 0 To Me.DataGridView3.RowCount - 2
                        cryort += Convert.ToDecimal(Me.DataGridView3.Rows(sayac).Cells(0).Value)
                    Next
                    cryort = cryort / (Me.DataGridView3.RowCount - 1)

                    crykare = 0
                    For sayac = 0 To Me.DataGridView3.RowCount - 2
                        crykare += (Convert.ToDecimal(Me.DataGridView3.Rows(sayac).Cells(0).Value) ^ 2)
                    Next
                    cy2 = crykare
                    ' SST = ΣY² - n·ȳ².
                    crSST = crykare - (Me.DataGridView3.RowCount - 1) * (cryort ^ 2)
                    ' SSE = Y'Y - b'X'Y. The intercept term b0·Σy is written as b0·ȳ·n, and the
                    ' loop then subtracts b_j·Σx_j·y for each grid column after Y.
                    crSSH = crykare - (Convert.ToDecimal(Me.DataGridView2.Rows(0).Cells(0).Value) * cryort * (Me.DataGridView3.RowCount - 1))

                    For sayac = 1 To Me.DataGridView3.ColumnCount - 1
                        crtx = 0
                        For m = 0 To Me.DataGridView3.RowCount - 2
                            crtx += Convert.ToDecimal(Me.DataGridView3.Rows(m).Cells(sayac).Value) * Convert.ToDecimal(Me.DataGridView3.Rows(m).Cells(0).Value)
                        Next
                        crtx = crtx * Convert.ToDecimal(Me.DataGridView2.Rows(sayac).Cells(0).Value)
                        crSSH -= crtx
                    Next
                    ' R is the square root of R², taken before crrkare is overwritten with
                    ' adjusted R² = 1 - (n-1)/(n-p-1)·(1-R²). For n=10, p=2 and R²=0.9 this gives
                    ' about 0.871. When SST is zero or n = p+1, the Decimal division throws, and
                    ' crytahmin stays disabled.
                    crrkare.Text = 1 - (crSSH / crSST)
                    crr.Text = Convert.ToDecimal(crrkare.Text) ^ (1 / 2)
                    crrkare.Text = 1 - ((cn - 1) / (cn - bagimsiz - 1) * (1 - Convert.ToDecimal(crrkare.Text)))
                    rvsrkare = crrkare.Text
                    crytahmin.Enabled = True

                Catch ex As Exception
                    MsgBox("During the matrix operation, an error was encountered. There are no inverse matrix. Please change the data group with 'Data Change' option or manually. Error: " + ex.Message, MsgBoxStyle.Exclamation, "Matrix Operation Error")
                End Try
            End If
            ' These outputs are reset whatever the first stage's outcome.
            Me.cktkats.Items.Clear()
            Me.cgakats.Items.Clear()
            Me.cktttablo.Text = ""
            Me.ckthsifir.Text = ""
            Me.ckthalter.Text = ""
            Me.cktTkats.Text = ""
            Me.cktSkats.Text = ""
            Me.cktyorum1.Text = ""
            Me.cktyorum2.Text = ""
            Me.betak2.Enabled = False
            ' This block runs only when the first Try succeeded, which also enables crytahmin.
            If Not crytahmin.Enabled Then Exit Sub
            Try
                ' With s from this line, se_j = sqrt(C_jj·s²) and t_j = b_j / se_j. For b1=3,
                ' C11=0.04 and s=2, se = 0.4 and t = 7.5.
                cktsyx = (crSSH / ((cn - bagimsiz) - 1)) ^ (1 / 2)
                Dim ckaTablo(), gTablo(), geciciTablo(), jenegecici() As Decimal
                ckaTablo = New Decimal(bagimsiz) {}
                For j = 0 To bagimsiz
                    ckaTablo(j) = (Me.DataGridView5.Rows(j).Cells(0).Value * (cktsyx ^ 2)) ^ (1 / 2)
                Next
                gTablo = New Decimal(bagimsiz) {}
                For j = 0 To bagimsiz
                    gTablo(j) = (Me.DataGridView2.Rows(j).Cells(0).Value / ckaTablo(j))
                Next
                ' Both combo boxes list each coefficient as "K0 = …".
                For m = 0 To bagimsiz
                    cktkats.Items.Add("K" & m & " = " & Me.DataGridView2.Rows(m).Cells(0).Value)
                    cgakats.Items.Add("K" & m & " = " & Me.DataGridView2.Rows(m).Cells(0).Value)
                Next
                Me.DataGridView6.RowCount = bagimsiz + 1
                Me.DataGridView6.ColumnCount = 1
                For j = 0 To bagimsiz
                    Me.DataGridView6.Rows(j).Cells(0).Value = ckaTablo(j)
                Next
                Me.DataGridView7.RowCount = bagimsiz + 1
                Me.DataGridView7.ColumnCount = 1
                For j = 0 To bagimsiz
                    Me.DataGridView7.Rows(j).Cells(0).Value = gTablo(j)
                Next
                Me.ListBox1.Items.Clear()
                Me.ListBox2.Items.Clear()
                ' Standardized beta_j = b_j·sqrt(Sxx/Syy). Sxx = Σx² - n·(Σx/n)² comes from the
                ' X'X diagonal and row 0, and Syy = ΣY² - n·ȳ². For b=2, Sxx=4 and Syy=16, beta =
                ' 1.
                geciciTablo = New Decimal(bagimsiz - 1) {}
                For j = 0 To bagimsiz - 1
                    bsigmax = Me.DataGridView4.Rows(j + 1).Cells(j + 1).Value - (Me.DataGridView4.Rows(0).Cells(0).Value * ((Me.DataGridView4.Rows(0).Cells(j + 1).Value / Me.DataGridView4.Rows(0).Cells(0).Value) ^ 2))
                    bsigmay = cy2 - (Me.DataGridView4.Rows(0).Cells(0).Value * (cryort ^ 2))
                    geciciTablo(j) = Me.DataGridView2.Rows(j + 1).Cells(0).Value * ((bsigmax / bsigmay) ^ (1 / 2))
                Next
                ' The betas are copied so geciciTablo keeps the original order. The copy is then
                ' sorted by swaps into descending absolute value, so [0.2, -0.7, 0.5] becomes
                ' [-0.7, 0.5, 0.2].
                jenegecici = New Decimal(bagimsiz - 1) {}
                For j = 0 To bagimsiz - 1
                    jenegecici(j) = geciciTablo(j)
                Next
                For z = 0 To bagimsiz - 2

                    For sayac = z + 1 To bagimsiz - 1
                        If Math.Abs(jenegecici(sayac)) > Math.Abs(jenegecici(z)) Then
                            gecici = jenegecici(z)
                            jenegecici(z) = jenegecici(sayac)
                            jenegecici(sayac) = gecici
                        End If

                    Next
                Next
                Me.ListBox2.Items.Clear()
                Me.ListBox3.Items.Clear()
                ' Ranked betas are mapped back to their index by exact value. Each index is taken
                ' once, so equal betas are listed once each.
                Dim eslesti(bagimsiz - 1) As Boolean
                ' ListBox2 lists betas in ranked order with their original index, and ListBox3
                ' lists the same variable's raw coefficient. The example above lists β2, β3, β1.
                For s0 = 0 To bagimsiz - 1
                    For z = 0 To bagimsiz - 1
                        If Not eslesti(z) AndAlso geciciTablo(z) = jenegecici(s0) Then
                            eslesti(z) = True
                            Me.ListBox2.Items.Add("β" + CStr(z + 1) + " = " + CStr(jenegecici(s0)))
                            Me.ListBox3.Items.Add("K" & (z + 1) & " = " & Me.DataGridView2.Rows(z + 1).Cells(0).Value)
                            Exit For
                        End If
                    Next
                Next

                ' DataGridView8, ListBox1, betak1 and betak2 get the betas in original order.
                Me.DataGridView8.ColumnCount = 1
                Me.DataGridView8.RowCount = bagimsiz
                For j = 0 To bagimsiz - 1
                    Me.DataGridView8.Rows(j).Cells(0).Value = geciciTablo(j)
                Next

                Me.betak1.Items.Clear()
                Me.betak2.Items.Clear()
                Me.ListBox1.Items.Clear()

                For j = 0 To bagimsiz - 1
                    Me.ListBox1.Items.Add("β" + CStr(j + 1) + " = " + CStr(geciciTablo(j)))
                    Me.betak1.Items.Add("β" + CStr(j + 1) + " = " + CStr(geciciTablo(j)))
                    Me.betak2.Items.Add("β" + CStr(j + 1) + " = " + CStr(geciciTablo(j)))
                Next
            Catch ex As Exception
                MsgBox("Operation has been suspended because matrix transaction is unsuccessful.", MsgBoxStyle.Information, "Calculation Suspeded")
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Empties the data, coefficient and X'X grids and the equation and R fields. It disables this
    ''' button, the calculation, prediction and deletion buttons and cokluveriduzenle, and
    ''' re-enables none of them.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.DataGridView2.Rows.Clear()
        Me.DataGridView2.Columns.Clear()
        Me.DataGridView3.Rows.Clear()
        Me.DataGridView3.Columns.Clear()
        Me.DataGridView4.Rows.Clear()
        Me.DataGridView4.Columns.Clear()
        Me.Button4.Enabled = False
        Me.Button3.Enabled = False
        Me.crytahmin.Enabled = False
        Me.Button7.Enabled = False
        Me.cokluveriduzenle.Enabled = False
        Me.crr.Text = ""
        Me.crrkare.Text = ""
        Me.crdenklem.Text = ""

    End Sub


    ''' <summary>
    ''' Removes only the first selected row. Results already shown stay until Button3 is pressed
    ''' again.
    ''' </summary>
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Me.DataGridView3.SelectedRows.Count > 0 Then
            silmecevabi = MsgBox("May i delete the row?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Permission")

            If silmecevabi = MsgBoxResult.Yes Then
                Me.DataGridView3.Rows.Remove(Me.DataGridView3.SelectedRows(0))
                MsgBox("You must recalculate the datas", MsgBoxStyle.Information, "Information")
            End If
        Else
            MsgBox("Select the row please..", MsgBoxStyle.Information, "Which row?")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Predicts ŷ = b0 + Σ x_j·b_j from the coefficients in DataGridView2. For b = [2, -0.5, 3], x1
    ''' = 4 and x2 = 1, the result is 3.
    ''' </summary>
    Private Sub crytahmin_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crytahmin.Click
        crytahmn = Convert.ToDecimal(Me.DataGridView2.Rows(0).Cells(0).Value)

        For j As Integer = 1 To bagimsiz
            ' InputBox returns text that is converted implicitly to Decimal. An empty entry, which
            ' Cancel also returns, ends the prediction.
            Dim girdi As String = InputBox("Enter X" & j & " :", "Y Prediction")
            If girdi = "" Then Exit Sub
            crythmn = girdi
            crytahmn += crythmn * Convert.ToDecimal(Me.DataGridView2.Rows(j).Cells(0).Value)
        Next
        MsgBox("I made a y value predict with your x value. The result is " + CStr(crytahmn), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Predict Y")
    End Sub

End Class
