Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the table used when bagimsiz is 9. As with every grid in the lookup, row 0 carries the
    ''' alpha labels in cells 0 to 5, column 0 of rows 0 to 30 carries exact df values, and rows 31
    ''' to 34 hold the values for the wider df bands.
    ''' </summary>
    Friend WithEvents fdgv9 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Holds the table read only when bagimsiz is exactly 10.
    ''' </summary>
    Friend WithEvents fdgv10 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' One table serves both bagimsiz = 11 and bagimsiz = 12, so those two counts get the same
    ''' critical value for the same df and alpha.
    ''' </summary>
    Friend WithEvents fdgv12 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shared by bagimsiz 13, 14 and 15.
    ''' </summary>
    Friend WithEvents fdgv15 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shared by bagimsiz 16 through 20. For example, bagimsiz = 18 reads this grid, not one of its
    ''' own.
    ''' </summary>
    Friend WithEvents fdgv20 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shared by bagimsiz 21 through 24.
    ''' </summary>
    Friend WithEvents fdgv24 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shared by bagimsiz 25 through 30.
    ''' </summary>
    Friend WithEvents fdgv30 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shared by bagimsiz 31 through 40.
    ''' </summary>
    Friend WithEvents fdgv40 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Shared by bagimsiz 41 through 60.
    ''' </summary>
    Friend WithEvents fdgv60 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Serves bagimsiz 61 through 120, the highest range the alpha handler reads. A larger bagimsiz
    ''' reaches no grid at all.
    ''' </summary>
    Friend WithEvents fdgv120 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Alpha choice for the t part. It is switched on by the cktkats handler.
    ''' </summary>
    Friend WithEvents cktalfa As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Runs on every alpha choice. It finds the critical F in the grid that matches bagimsiz,
    ''' writes it to ctftablo, then compares ctF against it. ctF and ctftablo must both hold
    ''' decimals in the current culture, or Convert.ToDecimal throws a FormatException.
    ''' </summary>
    Private Sub ctfalfa_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ctfalfa.SelectedIndexChanged

        ' Example: cn = 20 and bagimsiz = 3 give 20 - 3 - 1 = 16, which is then matched in column
        ' 0.
        degiskensayisi = cn - bagimsiz - 1
        ' The message ties cn to the row count: bagimsiz = 3 needs at least 5 rows so that the
        ' result is at least 1. After this message the sub returns without running the
        ' comparison at the end.
        If degiskensayisi <= 0 Then
            ' On this path ctftablo, ctfyorum1 and ctfyorum2 are left untouched, so values from an
            ' earlier pick stay on screen next to the warning. For example, cn = 4 and bagimsiz =
            ' 3 give 4 - 3 - 1 = 0, and the message asks for 5 rows.
            MsgBox("Count of row must be higher or equal to " & bagimsiz + 2, MsgBoxStyle.Exclamation, "Data Count is not enough!")
            Exit Sub
        ElseIf bagimsiz = 2 Then
            ' Matches the combo text against the header strings. The labels in row 0 must read
            ' exactly like the ctfalfa items. If none matches, sutun keeps its old value.
            For sta As Integer = 0 To 5
                ' Only cells 0 to 5 of row 0 are tried. Because column 0 is also the df column,
                ' its header text takes part in the match too. The cell Value is an Object, so the
                ' = here is a late-bound comparison against the combo text.
                If ctfalfa.Text = fdgv2.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            ' From here degiskensayisi is at least 1, because zero and below left the sub above.
            ' Values 1 to 30 are looked up by exact match. Anything larger skips the scan and goes
            ' straight to a fixed band row.
            If degiskensayisi <= 30 Then
                ' Scans rows 0-30 for an exact df value. If several rows match, the last one wins.
                ' If none matches, satir keeps its old value.
                For sat As Integer = 0 To 30
                    ' Rows 0 to 30 must exist in the grid, or Rows(sat) throws. Example:
                    ' degiskensayisi = 16 picks the row whose column 0 equals 16, wherever that
                    ' row sits in 0 to 30.
                    If fdgv2.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                ' Band 31 to 59 maps to row 31 without reading column 0. For example, cn = 50 and
                ' bagimsiz = 2 give 47, which lands here.
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                ' Band 60 to 119 maps to row 32. For example, cn = 70 and bagimsiz = 4 give 65.
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                ' Band 120 to 259 maps to row 33. For example, cn = 200 and bagimsiz = 5 give 194.
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                ' Every df of 260 or more shares row 34, so the grid needs no row beyond 34.
                satir = 34
            End If
            ' The cell goes through Decimal and back into Text. The comparison at the end parses
            ' that Text again with the same culture.
            ctftablo.Text = Convert.ToDecimal(fdgv2.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 3 Then
            ' Same two-step lookup as the bagimsiz = 2 branch, but against fdgv3: first the column
            ' from the alpha label, then the row from df or its band.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv3.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv3.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ' sutun and satir are class fields, not locals. If neither the header scan nor the df
            ' scan finds a match in this grid, the cell read here uses whatever values the
            ' previous call left behind.
            ctftablo.Text = Convert.ToDecimal(fdgv3.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 4 Then
            ' Same lookup against fdgv4. Only the grid differs from the branches before it.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv4.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv4.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ' Convert.ToDecimal turns a cell whose Value is Nothing into 0. Any positive ctF would
            ' then exceed it and take the implausible branch below.
            ctftablo.Text = Convert.ToDecimal(fdgv4.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 5 Then
            ' Same lookup against fdgv5.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv5.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv5.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv5.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 6 Then
            ' Same lookup against fdgv6.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv6.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv6.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv6.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 7 Then
            ' Same lookup against fdgv7.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv7.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv7.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv7.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 8 Then
            ' Same lookup against fdgv8.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv8.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv8.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv8.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 9 Then
            ' Same lookup against fdgv9.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv9.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv9.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv9.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz = 10 Then
            ' Same lookup against fdgv10. This is the last branch that maps a single bagimsiz
            ' value to its own grid.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv10.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv10.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv10.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz >= 11 And bagimsiz <= 12 Then
            ' From here on, each branch covers a range of bagimsiz values that share one grid. The
            ' df still comes from the actual bagimsiz, so two counts in the same range can pick
            ' different rows of the same table.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv12.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv12.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ' Example: cn = 40 and bagimsiz = 11 give 28, found by exact match. cn = 40 and
            ' bagimsiz = 12 give 27. Both are read from fdgv12.
            ctftablo.Text = Convert.ToDecimal(fdgv12.Rows(satir).Cells(sutun).Value)

        ElseIf bagimsiz >= 13 And bagimsiz <= 15 Then
            ' Range 13 to 15 uses fdgv15. The band checks after the scan are identical in every
            ' branch, so the same df always lands on the same row index.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv15.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv15.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv15.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz >= 16 And bagimsiz <= 20 Then
            ' Range 16 to 20 uses fdgv20.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv20.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv20.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv20.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz >= 21 And bagimsiz <= 24 Then
            ' Range 21 to 24 uses fdgv24.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv24.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv24.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv24.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz >= 25 And bagimsiz <= 30 Then
            ' Range 25 to 30 uses fdgv30.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv30.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv30.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv30.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz >= 31 And bagimsiz <= 40 Then
            ' Range 31 to 40 uses fdgv40. With bagimsiz at least 31, the row count must be at
            ' least 33 before this branch can run.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv40.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv40.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv40.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz >= 41 And bagimsiz <= 60 Then
            ' Range 41 to 60 uses fdgv60.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv60.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv60.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ctftablo.Text = Convert.ToDecimal(fdgv60.Rows(satir).Cells(sutun).Value)
        ElseIf bagimsiz >= 61 And bagimsiz <= 120 Then
            ' Range 61 to 120 uses fdgv120. Here degiskensayisi can only reach the exact-match
            ' rows when cn is no more than bagimsiz + 31.
            For sta As Integer = 0 To 5
                If ctfalfa.Text = fdgv120.Rows(0).Cells(sta).Value Then
                    sutun = sta
                End If
            Next
            If degiskensayisi <= 30 Then
                For sat As Integer = 0 To 30
                    If fdgv120.Rows(sat).Cells(0).Value = degiskensayisi Then
                        satir = sat
                    End If
                Next
            ElseIf 60 > degiskensayisi And degiskensayisi >= 31 Then
                satir = 31
            ElseIf 120 > degiskensayisi And degiskensayisi >= 60 Then
                satir = 32
            ElseIf 260 > degiskensayisi And degiskensayisi >= 120 Then
                satir = 33
            ElseIf degiskensayisi >= 260 Then
                satir = 34
            End If
            ' A bagimsiz below 2 or above 120 matches none of the branches. In that case ctftablo
            ' keeps its earlier text, and the comparison below runs against that old value.
            ctftablo.Text = Convert.ToDecimal(fdgv120.Rows(satir).Cells(sutun).Value)

        End If

        ' An F equal to the table value counts as plausible. Only a strictly larger F moves the
        ' comment to the alternative text.
        If Convert.ToDecimal(ctF.Text) <= Convert.ToDecimal(ctftablo.Text) Then
            ' Example: ctF = 3.10 and ctftablo = 3.24 give 3.10 <= 3.24, so this text is shown.
            ' The alpha label is copied in exactly as it appears in the combo.
            ctfyorum1.Text = "F[0] value is lower or equal to F[table] value, therefore with " & ctfalfa.Text & " mean level, H(0) is plausible."
            ' Copies the text of the chosen hypothesis box, so ctHsifir and ctHalter have to be filled
            ' before an alpha is picked.
            ctfyorum2.Text = ctHsifir.Text
        Else
            ' Example: ctF = 4.02 against ctftablo = 3.24 lands here, because 4.02 is strictly
            ' larger.
            ctfyorum1.Text = "F[0] value is bigger then F[table] value, therefore with " & ctfalfa.Text & " mean level, H(0) is implausible."
            ' The alternative hypothesis text goes with the implausible outcome, mirroring how
            ' ctHsifir is used in the other branch.
            ctfyorum2.Text = ctHalter.Text
        End If
    End Sub
    ''' <summary>
    ''' Clears every result box of the t part and enables cktalfa, so stale values are not shown
    ''' next to a new choice and the alpha has to be picked again.
    ''' </summary>
    Private Sub cktkats_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cktkats.SelectedIndexChanged
        ' Switching cktalfa on here means no t alpha can be chosen before a cktkats choice has
        ' been made at least once.
        cktalfa.Enabled = True
        ' Only these text boxes are emptied. cktalfa keeps its current selection, so the alpha
        ' list still shows the earlier choice after the reset.
        cktttablo.Text = ""
        ckthsifir.Text = ""
        ckthalter.Text = ""
        ' cktTkats and cktSkats are cleared alongside the table value and the hypotheses, so no
        ' box from the earlier choice survives into the new one.
        cktTkats.Text = ""
        cktSkats.Text = ""
        ' Both comment lines are blanked, so an old conclusion never sits next to a newly chosen
        ' option.
        cktyorum1.Text = ""
        cktyorum2.Text = ""
    End Sub
End Class
