' Handles clicks on the main tab control of a regression form. It decides which tabs may be
' opened, blanks every result box, and on the testing tab (index 4) recomputes the ANOVA F test,
' the coefficient t statistics, the standard errors and the prediction-model label from numbers
' already shown in other text boxes. Control runs in one pass through TabControl1_Click: an
' optional Button4 round trip, then licence and data checks that can send the user to another tab,
' then calculations gated by testhata. The model check boxes choose the formulas. With none
' checked, or with eniyi, the simple linear sums are used. One group reuses the two-coefficient
' rvs fields, and another group uses three coefficients (cka, ckb, ckc with c00, c11, c22). The
' text boxes act as shared state, so the calculate steps that fill drrkare, rrkare and the sum
' boxes must run before tab 4 yields results.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decimal working values. The rvs fields hold the simple fit's n-independent sums and
    ''' coefficients (y², ȳ, a, b, Σxy, x̄, Σx²). The ts, td and tm fields hold the sums of squares,
    ''' degrees of freedom and mean squares of the ANOVA table, tfdegeri holds the F value and tsyx
    ''' the standard error of estimate. cyo is the mean y of the three-coefficient fit, and xgay and
    ''' xgaxy are copies for the prediction section. Text assigned to them is converted implicitly,
    ''' so a non-numeric box throws at assignment.
    ''' </summary>
    Dim rvsa, rvsb, rvsx2, rvsxort, rvsxy, rvsy, rvsy2, rvsyort, tsst, tssh, tssr, tsdr, tsdh, tsdt, tmsr, tmsh, tfdegeri, tsyx, cyo, xgay, xgaxy As Decimal
    ''' <summary>
    ''' Set to True on tab 4 when a required result box is still empty. When set, it skips every
    ''' calculation section below. It is reset at the start of each tab-4 check.
    ''' </summary>
    Dim testhata As Boolean
    ''' <summary>
    ''' Tab index saved before the Button4 round trip so the user is returned to the tab they
    ''' clicked.
    ''' </summary>
    Dim aciksekme As Integer


#Region "GRAFİKLER"

#End Region

#Region "REGRESYON EĞRİ UYUMLARI"


#End Region

    ''' <summary>
    ''' Runs on each click of TabControl1. At that point SelectedIndex is already the tab that was
    ''' clicked, and every check below reads it. Several checks call SelectTab to bounce the user to
    ''' tab 0 or 1. Later blocks then see the new index, so a bounced click skips the tab-4
    ''' calculations.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

        'Grafik boyutlarıyla oynadığımızda sadece ilk açtığımız sekmeler açılıyor.
        If Button4.Enabled = True Then
            ' SelectedIndex must be captured first, because the SelectTab(2) call on the next line
            ' changes it.
            aciksekme = TabControl1.SelectedIndex
            ' Button4 is pressed while tab 2 and its first inner page are showing, then the saved
            ' tab is restored. This lets Button4 act on those pages before the user sees the tab
            ' they chose.
            TabControl1.SelectTab(2)
            TabControl3.SelectTab(0)
            Button4.PerformClick()
            TabControl1.SelectTab(aciksekme)
        End If

        ' Tab 2 is refused when the licence label holds that exact text, and the user is sent back
        ' to tab 0.
        If TabControl1.SelectedIndex = 2 Then
            ' The comparison is an exact, case-sensitive string match, so any other licence text
            ' lets tab 2 open.
            If lisansturu.Text = "Testing Licence" Then
                MsgBox("Multiple reggression is unavalible with Testing Licence. Use 'Contact Form' for demand Academy or Prefect Licence.", vbCritical, "Licence is nor enough!")
                TabControl1.SelectTab(0)
            End If
        End If


        'Tab değiştirildikçe testbox değerleri sıfırlanır
        Fdegeri.Text = ""
        ' Every result box is blanked on each click. This keeps figures from one model or tab from
        ' lingering when another is shown, and the F and t sections below test Fdegeri and sa for
        ' blank before recomputing.
        SSR.Text = ""
        SSH.Text = ""
        SST.Text = ""
        sdR.Text = ""
        sdH.Text = ""
        sdT.Text = ""
        MSR.Text = ""
        MSH.Text = ""
        sa.Text = ""
        sb.Text = ""
        sc.Text = ""
        ta.Text = ""
        tayorum1.Text = ""
        tayorum2.Text = ""
        tbyorum1.Text = ""
        tbyorum2.Text = ""
        tcyorum1.Text = ""
        tcyorum2.Text = ""
        kttablo.Text = ""
        sr.Text = ""
        tr.Text = ""
        tryorum1.Text = ""
        tryorum2.Text = ""
        srk.Text = ""
        zrk.Text = ""
        trkyorum1.Text = ""
        trkyorum2.Text = ""
        gaTtablo.Text = ""
        gaA.Text = ""
        gaB.Text = ""
        gaC.Text = ""
        gaSa.Text = ""
        gaSb.Text = ""
        gaSc.Text = ""
        gaASa.Text = ""
        gaASb.Text = ""
        gaASc.Text = ""
        gaUSa.Text = ""
        gaUSb.Text = ""
        gaUSc.Text = ""
        gaYa.Text = ""
        gaYb.Text = ""
        gaYc.Text = ""
        gaY2a.Text = ""
        gaY2b.Text = ""
        gaY2c.Text = ""

        'BASİT REGRESYON SEKME SEÇİMİNDE HATA KONTROLÜ
        If TabControl1.SelectedIndex = 3 Then
            ' VB's And does not short-circuit, but both sides are plain reads. The error fires
            ' only when both linear coefficient boxes are empty; one filled box is enough to
            ' continue.
            If dra.Text = "" And drb.Text = "" Then
                MsgBox("Data Input cannot be empty!.", vbExclamation, "Empty Data")
                TabControl1.SelectTab(0)
            Else
                ' True only when no model box and not eniyi is checked, i.e. the plain linear
                ' case. Adding a new model check box means extending this chain and every copy of
                ' it below.
                If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then
                    ' PerformClick raises Click only when the button can be selected, so GrafCiz
                    ' is made visible for the click and hidden again at once.
                    GrafCiz.Visible = True
                    GrafCiz.PerformClick()
                    GrafCiz.Visible = False
                Else
                    ' With a model chosen, that model's fitted coefficients ra and rb must exist.
                    ' If both are empty, the user is sent to tab 1 to calculate them.
                    If ra.Text = "" And rb.Text = "" Then
                        MsgBox("Linear Regression Values cannot be empty!", vbExclamation, "Empty Data")
                        TabControl1.SelectTab(1)
                    Else
                        GrafCiz.Visible = True
                        GrafCiz.PerformClick()
                        GrafCiz.Visible = False
                    End If
                End If
            End If
        End If


        'Çoklu regresyon seçim hata kontrolleri

        If TabControl1.SelectedIndex = 1 Then
            ' Tab 1 needs the linear R² from the basic calculation; an empty drrkare means that
            ' step has not run.
            If ((drrkare.Text = "")) Then
                MsgBox("Before viewing this tab, you must calculate basic statics and linear reggession.", vbExclamation, "Empty Data")
                TabControl1.SelectTab(0)
            End If
        End If


        ' Prerequisite checks for the testing tab. Each failed check sets testhata and moves the
        ' user to the tab where the missing value is produced. Several checks can fire on one
        ' click, and the last SelectTab wins.
        If TabControl1.SelectedIndex = 4 Then

            'Ortak Hata durumlarının kodu
            TabControl2.SelectTab(0)

            ' Cleared here so a failure from an earlier visit does not block this one.
            testhata = False

            'eğer buton eniyiye aitse
            If eniyi.Checked = True Then
                ' eniyi relies on the plain linear results, so it needs drrkare like the no-model
                ' case below.
                If drrkare.Text = "" Then
                    MsgBox("Before analysis i need datas, please press calculate first.", vbExclamation, "Empty Values")
                    testhata = True
                    TabControl1.SelectTab(0)
                End If
            End If

            'Eğer buton basit regresyon ise
            If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then

                ' No model checked uses the same linear results, so drrkare is required.
                If drrkare.Text = "" Then
                    MsgBox("Before analysis i need datas, please press calculate first.", vbExclamation, "Empty Datas")
                    testhata = True
                    TabControl1.SelectTab(0)
                End If
            End If

            'Eğer buton doğrusal modeller grubuna ait ise
            If kuv.Checked = True Or tkuv.Checked = True Or ustel.Checked = True Or tustel.Checked = True Or log.Checked = True Or tlog.Checked = True Or kok.Checked = True Or kars.Checked = True Or hiper.Checked = True Or mmk.Checked = True Or geo.Checked = True Or tgeo.Checked = True Or loj.Checked = True Or buyuyen.Checked = True Or sreg.Checked = True Then
                ' Models in this group take their results from rrkare. An empty rrkare means the
                ' model fit on tab 1 has not been calculated.
                If rrkare.Text = "" Then
                    MsgBox("Before analysis i need datas, please press calculate first.", vbExclamation, "Empty Datas")
                    testhata = True
                    TabControl1.SelectTab(1)
                End If
            End If

            'Eğer buton çoklu model grubuna aitse
            If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
                ' The three-coefficient group also reports its R² in rrkare, so the same check and
                ' redirect apply.
                If rrkare.Text = "" Then
                    MsgBox("Before analysis i need datas, please press calculate first.", vbExclamation, "Empty Datas")
                    testhata = True
                    TabControl1.SelectTab(1)
                End If
            End If

        End If

        ' All four result sections below run only if every prerequisite check passed.
        If testhata = False Then


            'F TESTİ SEKME SEÇİMİNDE HATA KONTROLÜ VE ATAMA İŞLEMLERİ
            If TabControl1.SelectedIndex = 4 Then
                ' Calculations run only when the first cell of DataGridView1 is non-zero.
                ' Comparing its object Value with 0 relies on late-bound conversion of the cell
                ' value.
                If DataGridView1.Rows(0).Cells(0).Value <> 0 Then
                    ' Fdegeri was blanked above on this click, so this gate passes whenever the
                    ' earlier checks allow this section to run.
                    If Fdegeri.Text = "" Then

                        ' An R² of exactly 1 means a perfect fit. The error sum of squares would
                        ' be 0 and F = MSR/MSE would divide by zero, so the test is skipped with a
                        ' message. The text is converted to a number for the comparison.
                        If drrkare.Text = 1 Then
                            MsgBox("Test isn't necessery. Precision is %100", vbExclamation, "Testing is redundant")
                        Else


                            ' When an alpha level is present, the earlier F-table lookup and its
                            ' verdict lines are cleared, because the F value is about to change.
                            If falfa.Text = "" Then
                            Else
                                ftablo.Text = ""
                                fyorum1.Text = ""
                                fyorum2.Text = ""
                            End If


                            ' eniyi and the no-model case below are mutually exclusive, since the
                            ' latter requires eniyi unchecked. Both run the same simple-linear
                            ' ANOVA.
                            If eniyi.Checked = True Then

                                rvsrkare = drrkare.Text

                                ' Total sum of squares SST = Σy² − n·ȳ². Example: Σy² = 100, n =
                                ' 5, ȳ = 4 gives 100 − 5·16 = 20.
                                tsst = ykare.Text - (n.Text * (yort.Text ^ 2))
                                SST.Text = tsst
                                ' Residual sum of squares SSE = Σy² − a·Σy − b·Σxy, using the
                                ' fitted intercept a and slope b. Continuing the example, if this
                                ' gives 2, then SSR = 20 − 2 = 18.
                                tssh = ykare.Text - (dra.Text * sadey.Text) - (drb.Text * xy.Text)
                                SSH.Text = tssh
                                ' Regression sum of squares is what remains of SST after the
                                ' residual part.
                                tssr = Decimal.Subtract(tsst, tssh)
                                SSR.Text = tssr
                                ' One predictor gives 1 regression degree of freedom. n−2 are left
                                ' for error and n−1 are total.
                                tsdr = 1
                                sdR.Text = tsdr
                                ' With n = 2, tsdh is 0, so Decimal.Divide for MSE below throws
                                ' DivideByZeroException.
                                tsdh = n.Text - 2
                                sdH.Text = tsdh
                                tsdt = n.Text - 1
                                sdT.Text = tsdt
                                ' Mean squares are sums of squares over their degrees of freedom.
                                ' With the example, MSR = 18/1 = 18 and MSE = 2/3 ≈ 0.667.
                                tmsr = Decimal.Divide(tssr, tsdr)
                                MSR.Text = tmsr
                                tmsh = Decimal.Divide(tssh, tsdh)
                                MSH.Text = tmsh
                                ' F = MSR / MSE. In the example, 18 / 0.667 = 27.
                                tfdegeri = Decimal.Divide(tmsr, tmsh)
                                Fdegeri.Text = tfdegeri
                                ' Standard error of estimate √MSE. ^ works in Double, so the
                                ' result is converted back to Decimal on assignment. In the
                                ' example it is √0.667 ≈ 0.816.
                                tsyx = (tssh / tsdh) ^ 0.5
                                SYX.Text = tsyx
                            End If

                            ' Second perfect-fit check, guarding the no-model block just as the
                            ' outer check did.
                            If drrkare.Text = 1 Then
                                MsgBox("Test isn't necessery. Precision is %100", vbExclamation, "Testing is redundant")
                            Else
                                ' The no-model case repeats the eniyi calculation exactly, with
                                ' the same formulas and the same source boxes.
                                If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then

                                    rvsrkare = drrkare.Text

                                    tsst = ykare.Text - (n.Text * (yort.Text ^ 2))
                                    SST.Text = tsst
                                    tssh = ykare.Text - (dra.Text * sadey.Text) - (drb.Text * xy.Text)
                                    SSH.Text = tssh
                                    tssr = Decimal.Subtract(tsst, tssh)
                                    SSR.Text = tssr
                                    tsdr = 1
                                    sdR.Text = tsdr
                                    tsdh = n.Text - 2
                                    sdH.Text = tsdh
                                    tsdt = n.Text - 1
                                    sdT.Text = tsdt
                                    tmsr = Decimal.Divide(tssr, tsdr)
                                    MSR.Text = tmsr
                                    tmsh = Decimal.Divide(tssh, tsdh)
                                    MSH.Text = tmsh
                                    tfdegeri = Decimal.Divide(tmsr, tmsh)
                                    Fdegeri.Text = tfdegeri
                                    tsyx = (tssh / tsdh) ^ 0.5
                                    SYX.Text = tsyx
                                End If
                            End If

                            If kuv.Checked = True Or tkuv.Checked = True Or ustel.Checked = True Or tustel.Checked = True Or log.Checked = True Or tlog.Checked = True Or kok.Checked = True Or kars.Checked = True Or hiper.Checked = True Or mmk.Checked = True Or geo.Checked = True Or tgeo.Checked = True Or loj.Checked = True Or buyuyen.Checked = True Or sreg.Checked = True Then
                                If rrkare.Text = 1 Then
                                    MsgBox("Test isn't necessery. Precision is %100", vbExclamation, "Testing is redundant")
                                Else

                                    ' The sums come from the rvs fields, not from text boxes. This
                                    ' method does not assign them on this path, so they carry
                                    ' whatever values the form last stored.
                                    rvsrkare = rrkare.Text
                                    ' Same SST, SSE and F formulas as the linear case, applied to
                                    ' the stored sums of the chosen model.
                                    tsst = rvsy2 - (rvsn * (rvsyort ^ 2))
                                    SST.Text = tsst
                                    tssh = rvsy2 - (rvsa * rvsy) - (rvsb * rvsxy)
                                    SSH.Text = tssh
                                    tssr = Decimal.Subtract(tsst, tssh)
                                    SSR.Text = tssr
                                    tsdr = 1
                                    sdR.Text = tsdr
                                    ' Error degrees of freedom n−2. A stored n of 2 makes MSE
                                    ' divide by zero here too.
                                    tsdh = Decimal.Subtract(rvsn, 2)
                                    sdH.Text = tsdh
                                    tsdt = Decimal.Subtract(rvsn, Decimal.One)
                                    sdT.Text = tsdt
                                    tmsr = Decimal.Divide(tssr, tsdr)
                                    MSR.Text = tmsr
                                    tmsh = Decimal.Divide(tssh, tsdh)
                                    MSH.Text = tmsh
                                    tfdegeri = Decimal.Divide(tmsr, tmsh)
                                    Fdegeri.Text = tfdegeri
                                    tsyx = (tssh / tsdh) ^ 0.5
                                    SYX.Text = tsyx
                                End If

                            End If


                            ' Three-coefficient models: the perfect-fit check uses rrkare, and the
                            ' sums come from the c-prefixed values.
                            If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
                                If rrkare.Text = 1 Then
                                    MsgBox("Test isn't necessery. Precision is %100", vbExclamation, "Testing is redundant")
                                Else

                                    ' Mean of y = Σy / n. A zero cn throws at this division.
                                    cyo = Decimal.Divide(cy, cn)

                                    ' SST = Σy² − n·ȳ², as in the linear case.
                                    tsst = cy2 - (cn * (cyo ^ 2))
                                    SST.Text = tsst
                                    ' SSE subtracts one product for each coefficient: the
                                    ' intercept times Σy and the two slopes times Σx₁y and Σx₂y.
                                    tssh = cy2 - (cka * cy) - (ckb * cx1y) - (ckc * cx2y)
                                    SSH.Text = tssh
                                    tssr = Decimal.Subtract(tsst, tssh)
                                    SSR.Text = tssr
                                    ' Two predictors give 2 regression degrees of freedom and n−3
                                    ' for error. For example, n = 10 gives sdR 2, sdH 7 and sdT 9,
                                    ' and n = 3 makes MSE divide by zero.
                                    tsdr = 2
                                    sdR.Text = tsdr
                                    tsdh = Decimal.Subtract(cn, 3)
                                    sdH.Text = tsdh
                                    tsdt = Decimal.Subtract(cn, Decimal.One)
                                    sdT.Text = tsdt
                                    tmsr = Decimal.Divide(tssr, tsdr)
                                    MSR.Text = tmsr
                                    tmsh = Decimal.Divide(tssh, tsdh)
                                    MSH.Text = tmsh
                                    tfdegeri = Decimal.Divide(tmsr, tmsh)
                                    Fdegeri.Text = tfdegeri
                                    tsyx = (tssh / tsdh) ^ 0.5
                                    SYX.Text = tsyx
                                End If

                            End If
                        End If
                    End If
                End If
            End If





            'T TEST SEKME SEÇİMİNDE HATA KONTROLÜ
            If TabControl1.SelectedIndex = 4 Then
                ' t-test section. Like the F section, it requires a non-zero first grid cell, and
                ' sa was blanked earlier on this click.
                If DataGridView1.Rows(0).Cells(0).Value <> 0 Then
                    If sa.Text = "" Then
                        ' When a t-test alpha is present, the previous standard errors are cleared
                        ' before recomputation.
                        If ttalfa.Text = "" Then
                        Else
                            sa.Text = ""
                            sb.Text = ""
                            sc.Text = ""
                        End If

                        'REGRESYONA AİT STANDART HATALARI BUL
                        If eniyi.Checked = True Then
                            ' GroupBox9 is shown only for three-coefficient models; the
                            ' two-coefficient cases hide it.
                            GroupBox9.Visible = False
                            ' The linear sums are copied into the rvs fields here. Later sections
                            ' reuse these fields, and the F section reads them for the model
                            ' group.
                            rvsn = n.Text
                            rvsy2 = ykare.Text
                            rvsyort = yort.Text
                            rvsa = dra.Text
                            rvsb = drb.Text
                            rvsxy = xy.Text
                            rvsxort = xort.Text
                            rvsx2 = xkare.Text
                            ' A perfect linear fit leaves no residual, so the standard error of
                            ' estimate is 0.
                            If drrkare.Text = 1 Then SYX.Text = 0

                            ' Intercept standard error s_a = SYX·√(1/n + x̄²/Sxx), with Sxx = Σx²
                            ' − n·x̄². Example: n = 4, x̄ = 2.5, Σx² = 30 gives Sxx = 5, and with
                            ' SYX = 1, s_a = √(0.25 + 1.25) ≈ 1.225.
                            sa.Text = Convert.ToDecimal(SYX.Text) * ((1 / rvsn) + ((rvsxort ^ 2) / (rvsx2 - (rvsn * (rvsxort ^ 2))))) ^ 0.5
                            ' Slope standard error s_b = SYX/√Sxx. In the same example, 1/√5 ≈
                            ' 0.447.
                            sb.Text = Convert.ToDecimal(SYX.Text) / ((rvsx2 - (rvsn * (rvsxort ^ 2))) ^ 0.5)

                            ' The t statistic is each coefficient divided by its standard error,
                            ' read back from the text box just written. With a = 3 and s_a ≈
                            ' 1.225, t ≈ 2.45.
                            ta.Text = rvsa / sa.Text
                            tb.Text = rvsb / sb.Text

                        End If

                        If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then
                            GroupBox9.Visible = False
                            ' Same copy and formulas as the eniyi branch for the plain linear
                            ' case.
                            rvsn = n.Text
                            rvsy2 = ykare.Text
                            rvsyort = yort.Text
                            rvsa = dra.Text
                            rvsb = drb.Text
                            rvsxy = xy.Text
                            rvsxort = xort.Text
                            rvsx2 = xkare.Text
                            If drrkare.Text = 1 Then SYX.Text = 0

                            sa.Text = Convert.ToDecimal(SYX.Text) * ((1 / rvsn) + ((rvsxort ^ 2) / (rvsx2 - (rvsn * (rvsxort ^ 2))))) ^ 0.5
                            sb.Text = Convert.ToDecimal(SYX.Text) / ((rvsx2 - (rvsn * (rvsxort ^ 2))) ^ 0.5)

                            ta.Text = rvsa / sa.Text
                            tb.Text = rvsb / sb.Text
                        End If

                        If kuv.Checked = True Or tkuv.Checked = True Or ustel.Checked = True Or tustel.Checked = True Or log.Checked = True Or tlog.Checked = True Or kok.Checked = True Or kars.Checked = True Or hiper.Checked = True Or mmk.Checked = True Or geo.Checked = True Or tgeo.Checked = True Or loj.Checked = True Or buyuyen.Checked = True Or sreg.Checked = True Then
                            GroupBox9.Visible = False
                            ' Model group: SYX is read from the box the F section filled, and n,
                            ' x̄, Σx², a and b come from the rvs fields as last stored.
                            sa.Text = Convert.ToDecimal(SYX.Text) * ((1 / rvsn) + ((rvsxort ^ 2) / (rvsx2 - (rvsn * (rvsxort ^ 2))))) ^ 0.5
                            sb.Text = Convert.ToDecimal(SYX.Text) / ((rvsx2 - (rvsn * (rvsxort ^ 2))) ^ 0.5)
                            ta.Text = rvsa / sa.Text
                            tb.Text = rvsb / sb.Text

                        End If


                        If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
                            GroupBox9.Visible = True
                            ' Each standard error is √(SYX²·c) with its own multiplier c00, c11 or
                            ' c22. For example, SYX = 2 and c11 = 0.25 give √1 = 1.
                            sa.Text = ((Convert.ToDecimal(SYX.Text) ^ 2) * c00) ^ 0.5
                            sb.Text = ((Convert.ToDecimal(SYX.Text) ^ 2) * c11) ^ 0.5
                            sc.Text = ((Convert.ToDecimal(SYX.Text) ^ 2) * c22) ^ 0.5
                            ' One t value per coefficient, filling tc as well, which the
                            ' two-coefficient branches leave untouched.
                            ta.Text = cka / sa.Text
                            tb.Text = ckb / sb.Text
                            tc.Text = ckc / sc.Text
                        End If
                    End If
                End If
            End If


            'GÜVEN ARALIKLARI SEKME SEÇİMİNDE HATA KONTROLÜ VE ATAMA İŞLEMLERİ
            If TabControl1.SelectedIndex = 4 Then
                ' Confidence-interval section. It fills only the coefficients and their standard
                ' errors, while the interval table boxes stay blank from the reset above.
                If DataGridView1.Rows(0).Cells(0).Value <> 0 Then
                    ' A present alpha clears the earlier standard errors, which are rewritten just
                    ' below.
                    If gaTalfa.Text = "" Then
                    Else
                        gaSa.Text = ""
                        gaSb.Text = ""
                        gaSc.Text = ""
                    End If

                    'REGRESYONA AİT GÜVEN ARALIKLARI

                    If eniyi.Checked = True Then

                        ' GroupBox18 holds the third-coefficient row and is hidden for
                        ' two-coefficient models.
                        GroupBox18.Visible = False

                        rvsn = n.Text
                        rvsy2 = ykare.Text
                        rvsyort = yort.Text
                        rvsa = dra.Text
                        rvsb = drb.Text
                        rvsxy = xy.Text
                        rvsxort = xort.Text
                        rvsx2 = xkare.Text

                        ' Coefficients are shown as they are alongside their standard errors.
                        gaA.Text = rvsa
                        gaB.Text = rvsb

                        ' Same s_a and s_b formulas as the t-test section, reading SYX from its
                        ' text box.
                        gaSa.Text = Convert.ToDecimal(SYX.Text) * ((1 / rvsn) + ((rvsxort ^ 2) / (rvsx2 - (rvsn * (rvsxort ^ 2))))) ^ 0.5
                        gaSb.Text = Convert.ToDecimal(SYX.Text) / ((rvsx2 - (rvsn * (rvsxort ^ 2))) ^ 0.5)

                    End If

                    If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then

                        ' Plain linear case, identical to the eniyi branch.
                        GroupBox18.Visible = False

                        rvsn = n.Text
                        rvsy2 = ykare.Text
                        rvsyort = yort.Text
                        rvsa = dra.Text
                        rvsb = drb.Text
                        rvsxy = xy.Text
                        rvsxort = xort.Text
                        rvsx2 = xkare.Text

                        gaA.Text = rvsa
                        gaB.Text = rvsb

                        gaSa.Text = Convert.ToDecimal(SYX.Text) * ((1 / rvsn) + ((rvsxort ^ 2) / (rvsx2 - (rvsn * (rvsxort ^ 2))))) ^ 0.5
                        gaSb.Text = Convert.ToDecimal(SYX.Text) / ((rvsx2 - (rvsn * (rvsxort ^ 2))) ^ 0.5)

                    End If

                    If kuv.Checked = True Or tkuv.Checked = True Or ustel.Checked = True Or tustel.Checked = True Or log.Checked = True Or tlog.Checked = True Or kok.Checked = True Or kars.Checked = True Or hiper.Checked = True Or mmk.Checked = True Or geo.Checked = True Or tgeo.Checked = True Or loj.Checked = True Or buyuyen.Checked = True Or sreg.Checked = True Then

                        GroupBox18.Visible = False

                        ' Model group: standard errors come from the rvs fields left by earlier
                        ' steps, then the stored coefficients are shown.
                        gaSa.Text = Convert.ToDecimal(SYX.Text) * ((1 / rvsn) + ((rvsxort ^ 2) / (rvsx2 - (rvsn * (rvsxort ^ 2))))) ^ 0.5
                        gaSb.Text = Convert.ToDecimal(SYX.Text) / ((rvsx2 - (rvsn * (rvsxort ^ 2))) ^ 0.5)

                        gaA.Text = rvsa
                        gaB.Text = rvsb

                    End If

                    If buhar.Checked = True Or karesel.Checked = True Or hoerl.Checked = True Or thoerl.Checked = True Or karskare.Checked = True Or isik.Checked = True Then
                        ' The third row is shown for models with three coefficients.
                        GroupBox18.Visible = True

                        ' Same √(SYX²·c) standard errors as in the t section.
                        gaSa.Text = ((Convert.ToDecimal(SYX.Text) ^ 2) * c00) ^ 0.5
                        gaSb.Text = ((Convert.ToDecimal(SYX.Text) ^ 2) * c11) ^ 0.5
                        gaSc.Text = ((Convert.ToDecimal(SYX.Text) ^ 2) * c22) ^ 0.5
                        gaA.Text = cka
                        gaB.Text = ckb
                        gaC.Text = ckc

                    End If
                End If
            End If


            'TAHMİN ARALIKLARI SEKME SEÇİMİNDE HATA KONTROLÜ VE ATAMA İŞLEMLERİ
            If TabControl1.SelectedIndex = 4 Then
                ' Prediction section. It records which model's values the prediction step should
                ' use and names that model in xgamodel.
                If DataGridView1.Rows(0).Cells(0).Value <> 0 Then
                    ' Cleared first so the label is blank if no branch below matches.
                    xgamodel.Text = ""


                    ' The linear sums are copied into the xga values that the prediction step
                    ' reads.
                    If eniyi.Checked = True Then
                        xgamodel.Text = "Linear Regression Model"
                        xgan = n.Text
                        xgaa = dra.Text
                        xgab = drb.Text
                        xgay = sadey.Text
                        xgaxy = xy.Text
                        xgaxort = xort.Text
                        xgax2 = xkare.Text
                    End If

                    ' Plain linear case, identical to the eniyi branch.
                    If kuv.Checked = False And tkuv.Checked = False And ustel.Checked = False And tustel.Checked = False And log.Checked = False And tlog.Checked = False And buhar.Checked = False And mmk.Checked = False And karesel.Checked = False And geo.Checked = False And tgeo.Checked = False And kok.Checked = False And hoerl.Checked = False And thoerl.Checked = False And kars.Checked = False And karskare.Checked = False And hiper.Checked = False And isik.Checked = False And loj.Checked = False And buyuyen.Checked = False And sreg.Checked = False And eniyi.Checked = False Then
                        xgamodel.Text = "Linear Regression Model"
                        xgan = n.Text
                        xgaa = dra.Text
                        xgab = drb.Text
                        xgay = sadey.Text
                        xgaxy = xy.Text
                        xgaxort = xort.Text
                        xgax2 = xkare.Text
                    End If

                    ' Only the label is set for this group. In the chain, the first checked box
                    ' wins, so the order decides the name if several are checked.
                    If kuv.Checked = True Then
                        xgamodel.Text = "Power Regression Model"
                    ElseIf tkuv.Checked = True Then : xgamodel.Text = "Modified Power Regression Model"
                    ElseIf ustel.Checked = True Then : xgamodel.Text = "Exponential Regression Model"
                    ElseIf tustel.Checked = True Then : xgamodel.Text = "Modified Exponential Regression Model"
                    ElseIf log.Checked = True Then : xgamodel.Text = "Logarihim Regression Model"
                    ElseIf tlog.Checked = True Then : xgamodel.Text = "Reciprocal Logarithim Regression Model"
                    ElseIf kok.Checked = True Then : xgamodel.Text = "Root Regression Model"
                    ElseIf kars.Checked = True Then : xgamodel.Text = "Reciprocal Regression Model"
                    ElseIf hiper.Checked = True Then : xgamodel.Text = "Hyperbolic Regression Model"
                    ElseIf mmk.Checked = True Then : xgamodel.Text = "Michaelis Menten Regression Model"
                    ElseIf geo.Checked = True Then : xgamodel.Text = "Geometric Regression Model"
                    ElseIf tgeo.Checked = True Then : xgamodel.Text = "Modified Geometric Regression Model"
                    ElseIf loj.Checked = True Then : xgamodel.Text = "Logistic Regression Model"
                    ElseIf buyuyen.Checked = True Then : xgamodel.Text = "Growth Regression Model"
                    ElseIf sreg.Checked = True Then : xgamodel.Text = "S Regression Model"
                    End If


                    ' A separate chain: if a box from this group is also checked, its name
                    ' replaces the one set just above.
                    If buhar.Checked = True Then
                        xgamodel.Text = "Vapour Reggression Model"
                    ElseIf karesel.Checked = True Then : xgamodel.Text = "Quadratic Regression Model"
                    ElseIf hoerl.Checked = True Then : xgamodel.Text = "Hoerl Regression Model"
                    ElseIf thoerl.Checked = True Then : xgamodel.Text = "Modified Regression Model"
                    ElseIf karskare.Checked = True Then : xgamodel.Text = "Reciprocal Quadratic Regression Model"
                    ElseIf isik.Checked = True Then : xgamodel.Text = "Heat Capacity Regression Model"
                    End If
                End If
            End If






        End If
    End Sub

End Class
