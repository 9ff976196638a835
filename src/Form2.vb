''' <summary>
''' Lets the user change one column of the data entered on Form1 by applying a chosen function, or
''' an operation with a constant 'k' or with another column, and then write the result back to
''' Form1. When the form loads, it reads whether Form1 is in linear or multiple mode and copies that
''' mode's grid twice. DataGridView1 keeps the original values, while duzveri receives every change.
''' The controls unlock in order: choose the column, then the operand, then the operation; the apply
''' button then shows. The apply handler rewrites the chosen column in duzveri, and Kaydet copies
''' duzveri back into Form1's grid and closes.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Number of columns in the Form1 grid for the current mode. It bounds the loops that fill both
    ''' selection lists, so the lists hold exactly one entry per source column.
    ''' </summary>
    Dim verigrubusayisi As Integer
    Dim kdegiskeni As Decimal '(parameter)

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load resets every control, so each time the form opens it starts with nothing selected,
        ' no 'k' value, the operand and operation lists locked, and the apply button hidden.
        DataGridView1.ClearSelection() 'clear selected cells
        duzveri.ClearSelection()
        duzdegisken.Items.Clear()
        islemdegiskeni.Items.Clear()
        kdegiskenitext.Text = ""
        veridegistir.Visible = False
        kdegiskenilabel.Visible = False
        kdegiskenitext.Visible = False
        islemler.Enabled = False
        islemdegiskeni.Enabled = False

        'collect the variable names in the tables
        If Form1.dogrusalvd.Checked = True Then verigrubusayisi = Form1.DataGridView1.ColumnCount
        If Form1.cokluvd.Checked = True Then verigrubusayisi = Form1.DataGridView3.ColumnCount

        ' The column list offers Form1's own header texts. The apply handler compares the selected
        ' text with duzveri's headers, which are relabelled below, so a column is changed only
        ' when its Form1 header matches one of those labels.
        For i = 0 To verigrubusayisi - 1
            If Form1.dogrusalvd.Checked = True Then duzdegisken.Items.Add(Form1.DataGridView1.Columns(i).HeaderText)
            If Form1.cokluvd.Checked = True Then duzdegisken.Items.Add(Form1.DataGridView3.Columns(i).HeaderText)
        Next

        If Form1.dogrusalvd.Checked = True Then 'for linear variation
            ' In linear mode the grids use two fixed labels: column 0 is "X1" and column 1 is "Y".
            ' Setting header 1 requires the source grid to have at least two columns.
            DataGridView1.ColumnCount = Form1.DataGridView1.ColumnCount
            DataGridView1.Columns(1).HeaderText = "Y"
            DataGridView1.Columns(0).HeaderText = "X1"
            DataGridView1.RowCount = Form1.DataGridView1.RowCount
            ' Row loops stop at RowCount - 2, so the final row is never copied, transformed or
            ' written back. Every loop in this form uses the same bound.
            For i = 0 To DataGridView1.RowCount - 2
                For j = 0 To DataGridView1.ColumnCount - 1
                    ' This first copy in DataGridView1 is never written by the apply handler. It
                    ' keeps the original values that serve as the second operand in the
                    ' column-based operations.
                    DataGridView1.Rows(i).Cells(j).Value = Form1.DataGridView1.Rows(i).Cells(j).Value
                Next
            Next
            duzveri.ColumnCount = Form1.DataGridView1.ColumnCount
            duzveri.Columns(1).HeaderText = "Y"
            duzveri.Columns(0).HeaderText = "X1"
            duzveri.RowCount = Form1.DataGridView1.RowCount
            ' duzveri is the working copy. It starts equal to DataGridView1, and each press of the
            ' apply button changes it in place.
            For i = 0 To duzveri.RowCount - 2
                For j = 0 To duzveri.ColumnCount - 1
                    duzveri.Rows(i).Cells(j).Value = Form1.DataGridView1.Rows(i).Cells(j).Value
                Next
            Next
            ' If the first cell of the source grid is empty, the form hides itself. The rest of
            ' Load still runs and fills the operand list.
            If Convert.ToString(Form1.DataGridView1.Rows(0).Cells(0).Value) = "" Then Me.Hide()
            ' The operand list is "k" at index 0, followed by Form1's headers in column order.
            ' Index p therefore refers to column p - 1 of DataGridView1, which the apply handler
            ' relies on. For example, index 2 refers to column 1.
            islemdegiskeni.Items.Add("k")
            For i = 0 To verigrubusayisi - 1
                islemdegiskeni.Items.Add(Form1.DataGridView1.Columns(i).HeaderText)
            Next
        End If

        If Form1.cokluvd.Checked = True Then 'for multi variation
            DataGridView1.ColumnCount = Form1.DataGridView3.ColumnCount
            ' In multiple mode column 0 is "Y" and columns 1 onward are labelled "X1", "X2" and so
            ' on. With four columns the labels are Y, X1, X2, X3.
            DataGridView1.Columns(0).HeaderText = "Y"
            For i = 1 To DataGridView1.ColumnCount - 1
                DataGridView1.Columns(i).HeaderText = "X" & i
            Next
            DataGridView1.RowCount = Form1.DataGridView3.RowCount
            ' This fills the untouched copy of DataGridView3, in the same way as the linear
            ' branch.
            For i = 0 To DataGridView1.RowCount - 2
                For j = 0 To DataGridView1.ColumnCount - 1
                    DataGridView1.Rows(i).Cells(j).Value = Form1.DataGridView3.Rows(i).Cells(j).Value
                Next
            Next
            duzveri.ColumnCount = Form1.DataGridView3.ColumnCount
            duzveri.Columns(0).HeaderText = "Y"
            For i = 1 To duzveri.ColumnCount - 1
                duzveri.Columns(i).HeaderText = "X" & i
            Next
            duzveri.RowCount = Form1.DataGridView3.RowCount
            For i = 0 To duzveri.RowCount - 2
                For j = 0 To duzveri.ColumnCount - 1
                    duzveri.Rows(i).Cells(j).Value = Form1.DataGridView3.Rows(i).Cells(j).Value
                Next
            Next
            ' An empty first cell hides the form here too, but Load still fills the lists.
            If Convert.ToString(Form1.DataGridView3.Rows(0).Cells(0).Value) = "" Then Me.Hide()
            islemdegiskeni.Items.Add("k")
            For i = 0 To verigrubusayisi - 1
                islemdegiskeni.Items.Add(Form1.DataGridView3.Columns(i).HeaderText)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Picking an operand unlocks the operation list, which is the third step of the selection
    ''' order.
    ''' </summary>
    Private Sub islemdegiskeni_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles islemdegiskeni.SelectedIndexChanged
        islemler.Enabled = True
    End Sub

    ''' <summary>
    ''' Picking the column to change unlocks the operand list, so the operand cannot be chosen
    ''' before the column.
    ''' </summary>
    Private Sub duzdegisken_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles duzdegisken.SelectedIndexChanged
        islemdegiskeni.Enabled = True
    End Sub

    Private Sub islemler_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles islemler.SelectedIndexChanged
        ' The 'k' box is shown only when "k" (index 0) is the operand and the operation takes two
        ' values: index 4 and indexes 15 to 22. One-value functions such as SIN ignore the operand
        ' entirely.
        If islemdegiskeni.SelectedIndex = 0 Then
            If islemler.SelectedIndex = 4 Or islemler.SelectedIndex = 15 Or islemler.SelectedIndex = 16 Or _
                islemler.SelectedIndex = 17 Or islemler.SelectedIndex = 18 Or islemler.SelectedIndex = 19 Or _
                        islemler.SelectedIndex = 20 Or islemler.SelectedIndex = 21 Or islemler.SelectedIndex = 22 Then
                kdegiskenilabel.Visible = True
                kdegiskenitext.Visible = True
            Else
                kdegiskenilabel.Visible = False
                kdegiskenitext.Visible = False
            End If
        Else
            kdegiskenilabel.Visible = False
            kdegiskenitext.Visible = False
        End If
        ' The apply button appears as soon as any operation is chosen, whether or not the 'k' box
        ' is shown.
        veridegistir.Visible = True
    End Sub

    ''' <summary>
    ''' Each branch handles one operation index, and only one index can be selected, so one branch
    ''' runs per click. Inside a branch, only duzveri cells whose column header equals the selected
    ''' column text change. Cell values are converted to numbers as the operation runs. An empty or
    ''' non-numeric cell raises a conversion exception that ends the handler, and rows already
    ''' processed keep their new values. Pressing the button again applies the operation again to
    ''' the already changed values.
    ''' </summary>
    Private Sub veridegistir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles veridegistir.Click

        ' EXP
        If islemler.SelectedIndex = 0 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' Exp takes the cell value as a Double, so 1 becomes 2.71828... and 0
                        ' becomes 1.
                        duzveri.Rows(i).Cells(j).Value = Math.Exp(duzveri.Rows(i).Cells(j).Value)
                    End If
                Next
            Next
        End If

        ' LN 
        If islemler.SelectedIndex = 1 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' Math.Log is the natural logarithm. Zero gives negative infinity, and a
                        ' negative value gives NaN. Neither case raises an exception.
                        duzveri.Rows(i).Cells(j).Value = Math.Log(duzveri.Rows(i).Cells(j).Value)
                    End If
                Next
            Next
        End If

        'LOG
        If islemler.SelectedIndex = 2 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' This is the base-10 logarithm: 100 becomes 2 and 0.01 becomes -2.
                        duzveri.Rows(i).Cells(j).Value = Math.Log10(duzveri.Rows(i).Cells(j).Value)
                    End If
                Next
            Next
        End If

        '10^x
        If islemler.SelectedIndex = 3 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' The VB ^ operator works in Double, so a cell holding 2 becomes 100 and
                        ' -1 becomes 0.1.
                        duzveri.Rows(i).Cells(j).Value = (10 ^ Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                    End If
                Next
            Next
        End If

        ' ( variables ^ Data )
        If islemler.SelectedIndex = 4 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' When "k" is the operand, the text in the box is the base. If the box is
                        ' empty, a message is shown once for each matching row and that row is
                        ' left unchanged.
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' The box text is read as a number for ^. With k = 2 and a cell of
                                ' 3, the result is 8.
                                duzveri.Rows(i).Cells(j).Value = (kdegiskenitext.Text ^ duzveri.Rows(i).Cells(j).Value)
                            End If
                        End If
                        ' Only the p that equals the operand index does anything. The base comes
                        ' from the untouched copy, so a column changed earlier in duzveri still
                        ' supplies its original value. Index 0 matches no p, so this loop does
                        ' nothing when "k" is chosen.
                        For p = 1 To duzveri.ColumnCount
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(DataGridView1.Rows(i).Cells(p - 1).Value) ^ Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                        Next
                    End If
                Next
            Next
        End If

        'SIN
        If islemler.SelectedIndex = 5 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' The cell is taken as degrees and turned into radians before Sin. For
                        ' example, 30 becomes 0.5236 rad, and the result is 0.5.
                        duzveri.Rows(i).Cells(j).Value = Math.Sin(duzveri.Rows(i).Cells(j).Value * (Math.PI / 180))
                    End If
                Next
            Next
        End If

        ' COS
        If islemler.SelectedIndex = 6 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' The cell is also read in degrees here: 60 becomes 1.0472 rad, and the
                        ' result is 0.5.
                        duzveri.Rows(i).Cells(j).Value = Math.Cos(duzveri.Rows(i).Cells(j).Value * (Math.PI / 180))
                    End If
                Next
            Next
        End If

        'TAN
        If islemler.SelectedIndex = 7 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' Tan also takes degrees: 45 gives 1 (up to rounding). At 90 the result is
                        ' a very large finite number rather than an error.
                        duzveri.Rows(i).Cells(j).Value = Math.Tan(duzveri.Rows(i).Cells(j).Value * (Math.PI / 180))
                    End If
                Next
            Next
        End If

        ' ARCSIN
        If islemler.SelectedIndex = 8 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' The result is turned back into degrees: 0.5 gives asin 0.5236 rad, and
                        ' multiplying by 180/π gives 30. Inputs outside -1 to 1 give NaN.
                        duzveri.Rows(i).Cells(j).Value = Math.Asin(duzveri.Rows(i).Cells(j).Value) * 180 / Math.PI
                    End If
                Next
            Next
        End If

        'ARCCOS
        If islemler.SelectedIndex = 9 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' This also returns degrees: 0.5 gives 60, and 0 gives 90. Values outside
                        ' -1 to 1 give NaN.
                        duzveri.Rows(i).Cells(j).Value = Math.Acos(duzveri.Rows(i).Cells(j).Value) * 180 / Math.PI
                    End If
                Next
            Next
        End If

        'ARCTAN
        If islemler.SelectedIndex = 10 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' This returns degrees for any input: 1 gives 45, and very large values
                        ' approach 90.
                        duzveri.Rows(i).Cells(j).Value = Math.Atan(duzveri.Rows(i).Cells(j).Value) * 180 / Math.PI
                    End If
                Next
            Next
        End If

        ' SINH
        If islemler.SelectedIndex = 11 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' Hyperbolic functions take the value as it is, with no degree conversion:
                        ' 0 gives 0.
                        duzveri.Rows(i).Cells(j).Value = Math.Sinh(duzveri.Rows(i).Cells(j).Value)
                    End If
                Next
            Next
        End If

        ' COSH
        If islemler.SelectedIndex = 12 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' Cosh(0) is 1, and it is even, so -2 and 2 give the same result.
                        duzveri.Rows(i).Cells(j).Value = Math.Cosh(duzveri.Rows(i).Cells(j).Value)
                    End If
                Next
            Next
        End If

        'TANH
        If islemler.SelectedIndex = 13 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' Tanh maps every value into the range -1 to 1. For example, 0 gives 0.
                        duzveri.Rows(i).Cells(j).Value = Math.Tanh(duzveri.Rows(i).Cells(j).Value)
                    End If
                Next
            Next
        End If

        ' ABSOLUTE
        If islemler.SelectedIndex = 14 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        ' The sign is removed: -4.5 becomes 4.5, and positive values are
                        ' unchanged.
                        duzveri.Rows(i).Cells(j).Value = Math.Abs(duzveri.Rows(i).Cells(j).Value)
                    End If
                Next
            Next
        End If

        ' ( variables * Data )
        If islemler.SelectedIndex = 15 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' Both sides are converted to Decimal before multiplying. With k =
                                ' 2.5 and a cell of 4, the result is 10. Text in the box that is
                                ' not a number raises a FormatException.
                                duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(kdegiskenitext.Text) * Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' The multiplier is the original value from the operand column in the
                            ' same row of DataGridView1.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(DataGridView1.Rows(i).Cells(p - 1).Value) * Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                        Next
                    End If
                Next
            Next
        End If

        ' ( variables - Data )
        If islemler.SelectedIndex = 16 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' The operand comes first in the subtraction: with k = 3 and a
                                ' cell of 10, the result is 3 - 10 = -7.
                                duzveri.Rows(i).Cells(j).Value = (kdegiskenitext.Text - Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' The operand's original value minus the current cell, row by row.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(DataGridView1.Rows(i).Cells(p - 1).Value) - Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                        Next
                    End If
                Next
            Next
        End If

        ' ( variables + Data )
        If islemler.SelectedIndex = 17 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' The box text is read as a number, so with k = 2 and a cell of 5,
                                ' + gives 7 rather than joined text.
                                duzveri.Rows(i).Cells(j).Value = (kdegiskenitext.Text + Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' The operand's original value is added to the current cell in the
                            ' same row.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(DataGridView1.Rows(i).Cells(p - 1).Value) + Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                        Next
                    End If
                Next
            Next
        End If

        'DIVIDE ( variables / Data )
        If islemler.SelectedIndex = 18 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' The operand is the numerator: k = 10 over a cell of 4 gives 2.5.
                                ' The text operand makes VB divide as Double.
                                duzveri.Rows(i).Cells(j).Value = (kdegiskenitext.Text / Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value))
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' Divided as Double, as with 'k': a zero cell gives infinity, not an
                            ' exception that would stop the rows after it.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(DataGridView1.Rows(i).Cells(p - 1).Value) / Convert.ToDouble(duzveri.Rows(i).Cells(j).Value))
                        Next
                    End If
                Next
            Next
        End If

        'MINUS ( Data - variables )
        If islemler.SelectedIndex = 19 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' The order is reversed from index 16: a cell of 10 with k = 3
                                ' gives 10 - 3 = 7.
                                duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value) - kdegiskenitext.Text)
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' The operand's original value is subtracted from the current cell.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value) - Convert.ToDecimal(DataGridView1.Rows(i).Cells(p - 1).Value))
                        Next
                    End If
                Next
            Next
        End If

        'DIVIDE ( Data / variables )
        If islemler.SelectedIndex = 20 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' The cell is the numerator here: 10 over k = 4 gives 2.5. Because
                                ' k is text, the division is done as Double.
                                duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value) / kdegiskenitext.Text)
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' The divisor is converted to Double, so a zero in the operand column
                            ' gives infinity, or NaN when the cell is also zero, rather than an
                            ' exception.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value) / Convert.ToDouble(DataGridView1.Rows(i).Cells(p - 1).Value))
                        Next
                    End If
                Next
            Next
        End If

        ' POWER ( Data ^ variables )
        If islemler.SelectedIndex = 21 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' The cell is the base and k is the exponent: a cell of 3 with k =
                                ' 2 gives 9.
                                duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value) ^ kdegiskenitext.Text)
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' The operand's original value in the same row is the exponent.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = (Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value) ^ Convert.ToDecimal(DataGridView1.Rows(i).Cells(p - 1).Value))
                        Next
                    End If
                Next
            Next
        End If

        ' ROUND Data (variable)
        If islemler.SelectedIndex = 22 Then
            For i = 0 To duzveri.RowCount - 2 'Selected Data Set
                For j = 0 To duzveri.ColumnCount - 1
                    If duzdegisken.Text = duzveri.Columns(j).HeaderText Then
                        If islemdegiskeni.SelectedIndex = 0 Then
                            If kdegiskenitext.Text = "" Then
                                MsgBox(" Please enter parameter 'k'", MsgBoxStyle.Information, "Incorrect Variable")
                            Else
                                ' k is the number of decimal places: 3.14159 with k = 2 gives
                                ' 3.14. Convert.ToInt16 rejects text with a decimal point. Decimal
                                ' rounding accepts only 0 to 28 places, and other values raise an
                                ' exception.
                                duzveri.Rows(i).Cells(j).Value = Math.Round(Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value), CInt(Convert.ToInt16(kdegiskenitext.Text)))
                            End If
                        End If
                        For p = 1 To duzveri.ColumnCount
                            ' Each row's number of decimal places comes from the operand column's
                            ' original value in that row.
                            If islemdegiskeni.SelectedIndex = p Then duzveri.Rows(i).Cells(j).Value = Math.Round(Convert.ToDecimal(duzveri.Rows(i).Cells(j).Value), CInt(Convert.ToInt16((DataGridView1.Rows(i).Cells(p - 1).Value))))
                        Next
                    End If
                Next
            Next
        End If

    End Sub

    ''' <summary>
    ''' Saves by copying every duzveri cell, except the final row, into the Form1 grid for the
    ''' current mode. It assumes that grid still has the same size it had when this form loaded.
    ''' </summary>
    Private Sub Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kaydet.Click
        If Form1.dogrusalvd.Checked = True Then
            For i = 0 To duzveri.RowCount - 2
                For j = 0 To duzveri.ColumnCount - 1
                    Form1.DataGridView1.Rows(i).Cells(j).Value = duzveri.Rows(i).Cells(j).Value
                Next
            Next
            duzveri.ClearSelection() 'clear selected cells
            DataGridView1.ClearSelection()
            ' Closing comes after the copy, so Form1 already holds the new values when this form
            ' goes away.
            Me.Close()
        End If
        If Form1.cokluvd.Checked = True Then
            For i = 0 To duzveri.RowCount - 2
                For j = 0 To duzveri.ColumnCount - 1
                    ' In multiple mode the changed data replaces DataGridView3 on Form1, cell by
                    ' cell.
                    Form1.DataGridView3.Rows(i).Cells(j).Value = duzveri.Rows(i).Cells(j).Value
                Next
            Next
            duzveri.ClearSelection() 'clear selected cells
            DataGridView1.ClearSelection()
            Me.Close()
        End If
    End Sub
End Class
