' Declares the main window's controls and handles editing in its two input grids. Every control is
' declared WithEvents so that Handles clauses can bind its events. Starting an edit in either grid
' enables the buttons that act on that grid's data. Before the user goes further, the handler
' checks the registration text shown in Label38. One validating handler serves both grids and
' refuses cell text that is not a number.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls declared WithEvents can be named in a Handles clause; their layout and properties
    ''' are set elsewhere in the partial class.
    ''' </summary>
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents betak2 As System.Windows.Forms.ComboBox
    Friend WithEvents betak1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents duyarlibeta As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents beta2 As System.Windows.Forms.TextBox
    Friend WithEvents beta1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView8 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents xgamodel As System.Windows.Forms.TextBox
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents belirtilenx As System.Windows.Forms.TextBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents beldenklem As System.Windows.Forms.TextBox
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents beltdenklem As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents belirtilentx As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents xtamodel As System.Windows.Forms.TextBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents veriduzenle As System.Windows.Forms.Button
    Friend WithEvents cokluveriduzenle As System.Windows.Forms.Button
    Friend WithEvents dogrusalvd As System.Windows.Forms.RadioButton
    Friend WithEvents cokluvd As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These two text-box columns are named X and Y, so code can refer to them by name.
    ''' </summary>
    Friend WithEvents X As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Y As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents surumbilgisi As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label

    ''' <summary>
    ''' The buttons enabled here only become usable once the user has started typing into this grid,
    ''' so they are not available while the grid has never been edited.
    ''' </summary>
    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        Button5.Enabled = True
        Button6.Enabled = True
        Temelistatistik.Enabled = True
        ' This is an exact, case-sensitive text match, so any other wording in Label38 lets
        ' editing continue.
        If Label38.Text = "User Not Registered" Then
            MsgBox("There is an error in your licence. If you try to make calculate, i will close. For help, please restart the program and click the 'Contact Form'from 'About' tab. Error Code:589eaW56W2", MsgBoxStyle.Critical, "ERROR")
            ' Me.Close does not leave this handler, so the line that enables veriduzenle still
            ' runs after the form starts closing.
            Me.Close()
        End If
        veriduzenle.Enabled = True
    End Sub

    ''' <summary>
    ''' This handler serves the third grid the way the handler above serves the first, but it
    ''' enables a different pair of buttons and does not touch veriduzenle or Temelistatistik.
    ''' </summary>
    Private Sub DataGridView3_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView3.CellBeginEdit
        Button4.Enabled = True
        Button7.Enabled = True
        If Label38.Text = "User Not Registered" Then
            MsgBox("There is an error in your licence. If you try to make calculate, i will close. For help, please restart the program and click the 'Contact Form'from 'About' tab. Error Code:589eaW56W2", MsgBoxStyle.Critical, "ERROR")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Every calculation converts the cells of both input grids to numbers, so text that is not a
    ''' number is refused when its cell is left. An empty cell still counts as 0.
    ''' </summary>
    Private Sub DataGridView1_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating, DataGridView3.CellValidating
        Dim sayi As Decimal
        ' Decimal.TryParse reads the text with the current culture, so whether "1,5" or "1.5" is
        ' accepted depends on the system settings. For example, "12abc" fails to parse, and
        ' setting e.Cancel keeps the focus in that cell until the text is corrected.
        If e.FormattedValue <> "" AndAlso Not Decimal.TryParse(e.FormattedValue, sayi) Then e.Cancel = True
    End Sub

End Class
