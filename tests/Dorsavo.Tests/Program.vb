Imports System.Threading

''' <summary>
''' Starts the program as Form1.Main does, on its own STA thread, and lets the tests work on the
''' shown default instance of Form1 on that thread. A timer on that thread answers the modal
''' windows (message boxes, input boxes, the exception dialog) and keeps what they said.
''' </summary>
Friend Module Program
    Private anaForm As Dorsavo.Form1
    Private ReadOnly hazir As New ManualResetEventSlim()

    ''' <summary>Texts typed into the next input boxes, in order.</summary>
    Friend ReadOnly Answers As New Queue(Of String)
    ''' <summary>Buttons pressed in the next modal windows; Yes, OK or Ignore when empty.</summary>
    Friend ReadOnly Replies As New Queue(Of DialogResult)
    ''' <summary>The caption and texts of every modal window answered so far.</summary>
    Friend ReadOnly Seen As New List(Of String)

    Friend Function Form1() As Dorsavo.Form1
        If anaForm Is Nothing Then
            Dim ui As New Thread(AddressOf Baslat)
            ui.SetApartmentState(ApartmentState.STA)
            ui.IsBackground = True
            ui.Start()
            If Not hazir.Wait(60000) Then Throw New TimeoutException("Form1 was not shown.")
        End If
        Return anaForm
    End Function

    Private Sub Baslat()
        Dim zamanlayici As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler zamanlayici.Tick, AddressOf Yanitla
        zamanlayici.Start()
        GetType(Dorsavo.Form1).GetMethod("Main").Invoke(Nothing, Nothing)
    End Sub

    ''' <summary>Runs the action on the program's thread and returns the modal texts it raised.</summary>
    Friend Function Run(ByVal action As Action(Of Dorsavo.Form1)) As List(Of String)
        Dim f = Form1()
        Dim ilk = Seen.Count
        f.Invoke(Sub() action(f))
        Dim yeni = Seen.Skip(ilk).ToList()
        ' An exception the window system caught shows the exception dialog: that is a failure too.
        Dim hata = yeni.FirstOrDefault(Function(m) m.Contains("An unhandled exception has occurred"))
        If hata IsNot Nothing Then Throw New Xunit.Sdk.XunitException(hata)
        Return yeni
    End Function

    ''' <summary>Takes the state of a registered copy of the given tier, with no data and no model chosen.</summary>
    Friend Sub Registered(ByVal f As Dorsavo.Form1, Optional ByVal tier As String = "Prefect Licence")
        f.lisansturu.Text = tier
        f.Label38.Text = "Owner: Test Licence Type: " & tier
        f.TabControl1.SelectTab(1)
        f.Button10.PerformClick()
        f.TabControl1.SelectTab(0)
        f.DataGridView1.Rows.Clear()
    End Sub

    ''' <summary>Types the rows into the grid as a user would: the first cell's edit enables the buttons.</summary>
    Friend Sub Type(ByVal grid As DataGridView, ByVal ParamArray rows As String())
        For Each satir In rows
            grid.Rows.Add(satir.Split(" "c))
        Next
        grid.CurrentCell = grid.Rows(0).Cells(0)
        grid.BeginEdit(True)
        grid.EndEdit()
        grid.ClearSelection()
    End Sub

    ''' <summary>Clicks a tab as a user would: selects it, then raises the control's Click.</summary>
    Friend Sub ClickTab(ByVal tabs As TabControl, ByVal index As Integer)
        tabs.SelectTab(index)
        Raise(tabs, "OnClick")
    End Sub

    ''' <summary>Raises a control's event (OnClick, OnEnter …) as the window system would.</summary>
    Friend Sub Raise(ByVal control As Control, ByVal method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Types the rows, calculates the basic statistics and fits the model on the Non-Linear tab.</summary>
    Friend Sub Fit(ByVal f As Dorsavo.Form1, ByVal model As String, ByVal rows As String())
        Registered(f)
        Type(f.DataGridView1, rows)
        f.Temelistatistik.PerformClick()
        f.TabControl1.SelectTab(1)
        Raise(f.GroupBox4, "OnEnter")
        f.Button10.PerformClick()
        f.PictureBox2.Image = Nothing
        CType(f.GroupBox4.Controls(model), RadioButton).Checked = True
        f.rh.PerformClick()
    End Sub

    ''' <summary>Chooses the combo's item so that its choice event runs, as a user's pick does.</summary>
    Friend Sub Choose(ByVal combo As ComboBox, ByVal item As String)
        If combo.Text = item Then combo.SelectedIndex = (combo.SelectedIndex + 1) Mod combo.Items.Count
        combo.SelectedItem = item
    End Sub

    Private Sub Yanitla(ByVal sender As Object, ByVal e As EventArgs)
        For Each pencere As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not pencere.Modal OrElse Not pencere.Visible Then Continue For
            Dim metinler As New List(Of String) From {pencere.Text}
            Dim dugmeler As New List(Of Button)
            Dim kutu As TextBox = Nothing
            Topla(pencere, metinler, dugmeler, kutu)
            ' Mono's message box draws its text itself and keeps it in a field of its own.
            For Each alan In pencere.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                If alan.FieldType Is GetType(String) AndAlso pencere.GetType().Name = "MessageBoxForm" Then metinler.Add(alan.GetValue(pencere))
            Next
            Seen.Add(String.Join(" | ", metinler.Where(Function(m) m <> "")))
            If kutu IsNot Nothing AndAlso Answers.Count > 0 Then kutu.Text = Answers.Dequeue()
            Dim istenen = If(Replies.Count > 0, {Replies.Dequeue()}, {DialogResult.Yes, DialogResult.OK, DialogResult.Ignore})
            Dim dugme = istenen.Select(Function(d) dugmeler.FirstOrDefault(Function(b) b.DialogResult = d)).FirstOrDefault(Function(b) b IsNot Nothing)
            If dugme IsNot Nothing Then dugme.PerformClick() Else pencere.DialogResult = istenen(0)
            Return
        Next
        ' Ready once the window is shown and the start's own messages are answered.
        If anaForm Is Nothing AndAlso Dorsavo.My.MyProject.Forms.Form1.Visible Then
            anaForm = Dorsavo.My.MyProject.Forms.Form1
            hazir.Set()
        End If
    End Sub

    Private Sub Topla(ByVal ana As Control, ByVal metinler As List(Of String), ByVal dugmeler As List(Of Button), ByRef kutu As TextBox)
        For Each c As Control In ana.Controls
            If Not c.Visible Then Continue For
            If TypeOf c Is Button Then
                dugmeler.Add(c)
            ElseIf TypeOf c Is TextBox AndAlso kutu Is Nothing AndAlso Not CType(c, TextBox).ReadOnly Then
                kutu = c
            ElseIf c.Text <> "" Then
                metinler.Add(c.Text)
            End If
            Topla(c, metinler, dugmeler, kutu)
        Next
    End Sub
End Module
