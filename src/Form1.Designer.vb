Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label13
        '
        Me.Label13.Size = New System.Drawing.Size(37, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "min(y):"
        '
        'enkx
        '
        Me.enkx.Location = New System.Drawing.Point(204, 205)
        Me.enkx.Name = "enkx"
        Me.enkx.ReadOnly = True
        Me.enkx.Size = New System.Drawing.Size(47, 20)
        Me.enkx.TabIndex = 29
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(159, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "min(x):"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(204, 179)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(47, 20)
        Me.TextBox2.TabIndex = 27
        '
        'enby
        '
        Me.enby.AutoSize = True
        Me.enby.Location = New System.Drawing.Point(159, 182)
        Me.enby.Name = "enby"
        Me.enby.Size = New System.Drawing.Size(40, 13)
        Me.enby.TabIndex = 26
        Me.enby.Text = "max(y):"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(204, 153)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(47, 20)
        Me.TextBox1.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(159, 156)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "max(x):"
        '
        'ossapmay
        '
        Me.ossapmay.Location = New System.Drawing.Point(204, 126)
        Me.ossapmay.Name = "ossapmay"
        Me.ossapmay.ReadOnly = True
        Me.ossapmay.Size = New System.Drawing.Size(47, 20)
        Me.ossapmay.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(159, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "S(y):"
        '
        'ossapmax
        '
        Me.ossapmax.Location = New System.Drawing.Point(204, 100)
        Me.ossapmax.Name = "ossapmax"
        Me.ossapmax.ReadOnly = True
        Me.ossapmax.Size = New System.Drawing.Size(47, 20)
        Me.ossapmax.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(159, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "S(x):"
        '
        'ssapmay
        '
        Me.ssapmay.Location = New System.Drawing.Point(204, 74)
        Me.ssapmay.Name = "ssapmay"
        Me.ssapmay.ReadOnly = True
        Me.ssapmay.Size = New System.Drawing.Size(47, 20)
        Me.ssapmay.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(159, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "σ(y):"
        '
        'ssapmax
        '
        Me.ssapmax.Location = New System.Drawing.Point(204, 48)
        Me.ssapmax.Name = "ssapmax"
        Me.ssapmax.ReadOnly = True
        Me.ssapmax.Size = New System.Drawing.Size(47, 20)
        Me.ssapmax.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(159, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "σ(x):"
        '
        'Temelistatistik
        '
        Me.Temelistatistik.Enabled = False
        Me.Temelistatistik.Location = New System.Drawing.Point(6, 19)
        Me.Temelistatistik.Name = "Temelistatistik"
        Me.Temelistatistik.Size = New System.Drawing.Size(75, 23)
        Me.Temelistatistik.TabIndex = 15
        Me.Temelistatistik.Text = "Calculate"
        Me.Temelistatistik.UseVisualStyleBackColor = True
        '
        'yort
        '
        Me.yort.Location = New System.Drawing.Point(79, 231)
        Me.yort.Name = "yort"
        Me.yort.ReadOnly = True
        Me.yort.Size = New System.Drawing.Size(47, 20)
        Me.yort.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(34, 234)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "y(avg):"
        '
        'xort
        '
        Me.xort.Location = New System.Drawing.Point(79, 205)
        Me.xort.Name = "xort"
        Me.xort.ReadOnly = True
        Me.xort.Size = New System.Drawing.Size(47, 20)
        Me.xort.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(34, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "x(avg) :"
        '
        'sadey
        '
        Me.sadey.Location = New System.Drawing.Point(79, 179)
        Me.sadey.Name = "sadey"
        Me.sadey.ReadOnly = True
        Me.sadey.Size = New System.Drawing.Size(47, 20)
        Me.sadey.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "ƩY :"
        '
        'sadex
        '
        Me.sadex.Location = New System.Drawing.Point(79, 153)
        Me.sadex.Name = "sadex"
        Me.sadex.ReadOnly = True
        Me.sadex.Size = New System.Drawing.Size(47, 20)
        Me.sadex.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "ƩX :"
        '
        'ykare
        '
        Me.ykare.Location = New System.Drawing.Point(79, 100)
        Me.ykare.Name = "ykare"
        Me.ykare.ReadOnly = True
        Me.ykare.Size = New System.Drawing.Size(47, 20)
        Me.ykare.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ƩY² :"
        '
        'n
        '
        Me.n.Location = New System.Drawing.Point(79, 48)
        Me.n.Name = "n"
        Me.n.ReadOnly = True
        Me.n.Size = New System.Drawing.Size(47, 20)
        Me.n.TabIndex = 2
        '
        'xkare
        '
        Me.xkare.Location = New System.Drawing.Point(79, 74)
        Me.xkare.Name = "xkare"
        Me.xkare.ReadOnly = True
        Me.xkare.Size = New System.Drawing.Size(47, 20)
        Me.xkare.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "n:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(34, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "ƩX² :"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.X, Me.Y})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 66)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(244, 294)
        Me.DataGridView1.TabIndex = 0
        '
        'X
        '
        Me.X.HeaderText = "X1"
        Me.X.Name = "X"
        Me.X.ToolTipText = "Bağımlı değişkenin değerlerini giriniz"
        '
        'Y
        '
        Me.Y.HeaderText = "Y"
        Me.Y.Name = "Y"
        Me.Y.ToolTipText = "Bağımlı değişkenin değerlerini giriniz"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(4, 412)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 13)
        Me.Label38.TabIndex = 36
        Me.Label38.Text = "User Not Registered"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(3, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(915, 398)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(907, 372)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Non-Linear Regression"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.sreg)
        Me.GroupBox4.Controls.Add(Me.buyuyen)
        Me.GroupBox4.Controls.Add(Me.loj)
        Me.GroupBox4.Controls.Add(Me.isik)
        Me.GroupBox4.Controls.Add(Me.hiper)
        Me.GroupBox4.Controls.Add(Me.karskare)
        Me.GroupBox4.Controls.Add(Me.kars)
        Me.GroupBox4.Controls.Add(Me.thoerl)
        Me.GroupBox4.Controls.Add(Me.hoerl)
        Me.GroupBox4.Controls.Add(Me.eniyi)
        Me.GroupBox4.Controls.Add(Me.kok)
        Me.GroupBox4.Controls.Add(Me.tgeo)
        Me.GroupBox4.Controls.Add(Me.geo)
        Me.GroupBox4.Controls.Add(Me.tkuv)
        Me.GroupBox4.Controls.Add(Me.buhar)
        Me.GroupBox4.Controls.Add(Me.tlog)
        Me.GroupBox4.Controls.Add(Me.log)
        Me.GroupBox4.Controls.Add(Me.tustel)
        Me.GroupBox4.Controls.Add(Me.karesel)
        Me.GroupBox4.Controls.Add(Me.mmk)
        Me.GroupBox4.Controls.Add(Me.ustel)
        Me.GroupBox4.Controls.Add(Me.kuv)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(335, 351)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Model Type"
        '
        'sreg
        '
        Me.sreg.AutoSize = True
        Me.sreg.Location = New System.Drawing.Point(188, 158)
        Me.sreg.Name = "sreg"
        Me.sreg.Size = New System.Drawing.Size(102, 17)
        Me.sreg.TabIndex = 21
        Me.sreg.TabStop = True
        Me.sreg.Text = "S Regression Fit"
        Me.sreg.UseVisualStyleBackColor = True
        '
        'buyuyen
        '
        Me.buyuyen.AutoSize = True
        Me.buyuyen.Location = New System.Drawing.Point(188, 135)
        Me.buyuyen.Name = "buyuyen"
        Me.buyuyen.Size = New System.Drawing.Size(73, 17)
        Me.buyuyen.TabIndex = 20
        Me.buyuyen.TabStop = True
        Me.buyuyen.Text = "Growth Fit"
        Me.buyuyen.UseVisualStyleBackColor = True
        '
        'loj
        '
        Me.loj.AutoSize = True
        Me.loj.Location = New System.Drawing.Point(188, 112)
        Me.loj.Name = "loj"
        Me.loj.Size = New System.Drawing.Size(75, 17)
        Me.loj.TabIndex = 19
        Me.loj.TabStop = True
        Me.loj.Text = "Logistic Fit"
        Me.loj.UseVisualStyleBackColor = True
        '
        'isik
        '
        Me.isik.AutoSize = True
        Me.isik.Location = New System.Drawing.Point(188, 88)
        Me.isik.Name = "isik"
        Me.isik.Size = New System.Drawing.Size(106, 17)
        Me.isik.TabIndex = 18
        Me.isik.TabStop = True
        Me.isik.Text = "Heat Capacity Fit"
        Me.isik.UseVisualStyleBackColor = True
        '
        'hiper
        '
        Me.hiper.AutoSize = True
        Me.hiper.Location = New System.Drawing.Point(188, 65)
        Me.hiper.Name = "hiper"
        Me.hiper.Size = New System.Drawing.Size(89, 17)
        Me.hiper.TabIndex = 17
        Me.hiper.TabStop = True
        Me.hiper.Text = "Hyperbolic Fit"
        Me.hiper.UseVisualStyleBackColor = True
        '
        'karskare
        '
        Me.karskare.AutoSize = True
        Me.karskare.Location = New System.Drawing.Point(188, 42)
        Me.karskare.Name = "karskare"
        Me.karskare.Size = New System.Drawing.Size(139, 17)
        Me.karskare.TabIndex = 16
        Me.karskare.TabStop = True
        Me.karskare.Text = "Reciprocal Quadratic Fit"
        Me.karskare.UseVisualStyleBackColor = True
        '
        'kars
        '
        Me.kars.AutoSize = True
        Me.kars.Location = New System.Drawing.Point(188, 19)
        Me.kars.Name = "kars"
        Me.kars.Size = New System.Drawing.Size(90, 17)
        Me.kars.TabIndex = 15
        Me.kars.TabStop = True
        Me.kars.Text = "Reciprocal Fit"
        Me.kars.UseVisualStyleBackColor = True
        '
        'thoerl
        '
        Me.thoerl.AutoSize = True
        Me.thoerl.Location = New System.Drawing.Point(7, 318)
        Me.thoerl.Name = "thoerl"
        Me.thoerl.Size = New System.Drawing.Size(107, 17)
        Me.thoerl.TabIndex = 14
        Me.thoerl.TabStop = True
        Me.thoerl.Text = "Modified Hoerl Fit"
        Me.thoerl.UseVisualStyleBackColor = True
        '
        'hoerl
        '
        Me.hoerl.AutoSize = True
        Me.hoerl.Location = New System.Drawing.Point(7, 295)
        Me.hoerl.Name = "hoerl"
        Me.hoerl.Size = New System.Drawing.Size(64, 17)
        Me.hoerl.TabIndex = 13
        Me.hoerl.TabStop = True
        Me.hoerl.Text = "Hoerl Fit"
        Me.hoerl.UseVisualStyleBackColor = True
        '
        'eniyi
        '
        Me.eniyi.AutoSize = True
        Me.eniyi.Location = New System.Drawing.Point(187, 181)
        Me.eniyi.Name = "eniyi"
        Me.eniyi.Size = New System.Drawing.Size(108, 17)
        Me.eniyi.TabIndex = 2
        Me.eniyi.TabStop = True
        Me.eniyi.Text = "Find the Best ( r² )"
        Me.eniyi.UseVisualStyleBackColor = True
        '
        'kok
        '
        Me.kok.AutoSize = True
        Me.kok.Location = New System.Drawing.Point(7, 272)
        Me.kok.Name = "kok"
        Me.kok.Size = New System.Drawing.Size(62, 17)
        Me.kok.TabIndex = 12
        Me.kok.TabStop = True
        Me.kok.Text = "Root Fit"
        Me.kok.UseVisualStyleBackColor = True
        '
        'tgeo
        '
        Me.tgeo.AutoSize = True
        Me.tgeo.Location = New System.Drawing.Point(7, 249)
        Me.tgeo.Name = "tgeo"
        Me.tgeo.Size = New System.Drawing.Size(130, 17)
        Me.tgeo.TabIndex = 11
        Me.tgeo.TabStop = True
        Me.tgeo.Text = "Modified Geometric Fit"
        Me.tgeo.UseVisualStyleBackColor = True
        '
        'geo
        '
        Me.geo.AutoSize = True
        Me.geo.Location = New System.Drawing.Point(7, 226)
        Me.geo.Name = "geo"
        Me.geo.Size = New System.Drawing.Size(87, 17)
        Me.geo.TabIndex = 10
        Me.geo.TabStop = True
        Me.geo.Text = "Geometric Fit"
        Me.geo.UseVisualStyleBackColor = True
        '
        'tkuv
        '
        Me.tkuv.AutoSize = True
        Me.tkuv.Location = New System.Drawing.Point(7, 43)
        Me.tkuv.Name = "tkuv"
        Me.tkuv.Size = New System.Drawing.Size(112, 17)
        Me.tkuv.TabIndex = 9
        Me.tkuv.TabStop = True
        Me.tkuv.Text = "Modified Power Fit"
        Me.tkuv.UseVisualStyleBackColor = True
        '
        'buhar
        '
        Me.buhar.AutoSize = True
        Me.buhar.Location = New System.Drawing.Point(7, 158)
        Me.buhar.Name = "buhar"
        Me.buhar.Size = New System.Drawing.Size(117, 17)
        Me.buhar.TabIndex = 8
        Me.buhar.TabStop = True
        Me.buhar.Text = "Vapour Pressure Fit"
        Me.buhar.UseVisualStyleBackColor = True
        '
        'tlog
        '
        Me.tlog.AutoSize = True
        Me.tlog.Location = New System.Drawing.Point(7, 135)
        Me.tlog.Name = "tlog"
        Me.tlog.Size = New System.Drawing.Size(139, 17)
        Me.tlog.TabIndex = 7
        Me.tlog.TabStop = True
        Me.tlog.Text = "Reciprocal Logarithm Fit"
        Me.tlog.UseVisualStyleBackColor = True
        '
        'log
        '
        Me.log.AutoSize = True
        Me.log.Location = New System.Drawing.Point(7, 112)
        Me.log.Name = "log"
        Me.log.Size = New System.Drawing.Size(87, 17)
        Me.log.TabIndex = 6
        Me.log.TabStop = True
        Me.log.Text = "Logarithim Fit"
        Me.log.UseVisualStyleBackColor = True
        '
        'tustel
        '
        Me.tustel.AutoSize = True
        Me.tustel.Location = New System.Drawing.Point(7, 89)
        Me.tustel.Name = "tustel"
        Me.tustel.Size = New System.Drawing.Size(137, 17)
        Me.tustel.TabIndex = 5
        Me.tustel.TabStop = True
        Me.tustel.Text = "Modified Exponential Fit"
        Me.tustel.UseVisualStyleBackColor = True
        '
        'karesel
        '
        Me.karesel.AutoSize = True
        Me.karesel.Location = New System.Drawing.Point(7, 204)
        Me.karesel.Name = "karesel"
        Me.karesel.Size = New System.Drawing.Size(85, 17)
        Me.karesel.TabIndex = 4
        Me.karesel.TabStop = True
        Me.karesel.Text = "Quadratic Fit"
        Me.karesel.UseVisualStyleBackColor = True
        '
        'mmk
        '
        Me.mmk.AutoSize = True
        Me.mmk.Location = New System.Drawing.Point(7, 181)
        Me.mmk.Name = "mmk"
        Me.mmk.Size = New System.Drawing.Size(162, 17)
        Me.mmk.TabIndex = 3
        Me.mmk.TabStop = True
        Me.mmk.Text = "Michaelis-Menten Cinetics Fit"
        Me.mmk.UseVisualStyleBackColor = True
        '
        'ustel
        '
        Me.ustel.AutoSize = True
        Me.ustel.Location = New System.Drawing.Point(7, 66)
        Me.ustel.Name = "ustel"
        Me.ustel.Size = New System.Drawing.Size(94, 17)
        Me.ustel.TabIndex = 1
        Me.ustel.TabStop = True
        Me.ustel.Text = "Exponential Fit"
        Me.ustel.UseVisualStyleBackColor = True
        '
        'kuv
        '
        Me.kuv.AutoSize = True
        Me.kuv.Location = New System.Drawing.Point(7, 20)
        Me.kuv.Name = "kuv"
        Me.kuv.Size = New System.Drawing.Size(69, 17)
        Me.kuv.TabIndex = 0
        Me.kuv.TabStop = True
        Me.kuv.Text = "Power Fit"
        Me.kuv.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button10)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.rc)
        Me.GroupBox3.Controls.Add(Me.c)
        Me.GroupBox3.Controls.Add(Me.ryt)
        Me.GroupBox3.Controls.Add(Me.rxt)
        Me.GroupBox3.Controls.Add(Me.rrkareyorum)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.rd)
        Me.GroupBox3.Controls.Add(Me.rrkare)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.rr)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.rb)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.rh)
        Me.GroupBox3.Controls.Add(Me.ra)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Location = New System.Drawing.Point(348, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(553, 351)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Regression Equal"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(184, 19)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(165, 23)
        Me.Button10.TabIndex = 51
        Me.Button10.Text = "Clean the Fit Model Selection"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(92, 19)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(86, 23)
        Me.Button9.TabIndex = 50
        Me.Button9.Text = "Clean"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(11, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(536, 104)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 49
        Me.PictureBox2.TabStop = False
        '
        'rc
        '
        Me.rc.Location = New System.Drawing.Point(467, 165)
        Me.rc.Name = "rc"
        Me.rc.ReadOnly = True
        Me.rc.Size = New System.Drawing.Size(74, 20)
        Me.rc.TabIndex = 48
        Me.rc.Visible = False
        '
        'c
        '
        Me.c.AutoSize = True
        Me.c.Location = New System.Drawing.Point(422, 168)
        Me.c.Name = "c"
        Me.c.Size = New System.Drawing.Size(16, 13)
        Me.c.TabIndex = 47
        Me.c.Text = "c:"
        Me.c.Visible = False
        '
        'ryt
        '
        Me.ryt.Enabled = False
        Me.ryt.Location = New System.Drawing.Point(301, 321)
        Me.ryt.Name = "ryt"
        Me.ryt.Size = New System.Drawing.Size(115, 23)
        Me.ryt.TabIndex = 46
        Me.ryt.Text = "Predict Y"
        Me.ryt.UseVisualStyleBackColor = True
        '
        'rxt
        '
        Me.rxt.Enabled = False
        Me.rxt.Location = New System.Drawing.Point(139, 319)
        Me.rxt.Name = "rxt"
        Me.rxt.Size = New System.Drawing.Size(115, 23)
        Me.rxt.TabIndex = 45
        Me.rxt.Text = "Predict X"
        Me.rxt.UseVisualStyleBackColor = True
        '
        'rrkareyorum
        '
        Me.rrkareyorum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rrkareyorum.Location = New System.Drawing.Point(58, 282)
        Me.rrkareyorum.Multiline = True
        Me.rrkareyorum.Name = "rrkareyorum"
        Me.rrkareyorum.Size = New System.Drawing.Size(453, 30)
        Me.rrkareyorum.TabIndex = 44
        Me.rrkareyorum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(126, 220)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "Equation:"
        '
        'rd
        '
        Me.rd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rd.Location = New System.Drawing.Point(58, 239)
        Me.rd.Multiline = True
        Me.rd.Name = "rd"
        Me.rd.ReadOnly = True
        Me.rd.Size = New System.Drawing.Size(453, 37)
        Me.rd.TabIndex = 42
        Me.rd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rrkare
        '
        Me.rrkare.Location = New System.Drawing.Point(342, 191)
        Me.rrkare.Name = "rrkare"
        Me.rrkare.ReadOnly = True
        Me.rrkare.Size = New System.Drawing.Size(74, 20)
        Me.rrkare.TabIndex = 41
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(297, 194)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 13)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "r²:"
        '
        'rr
        '
        Me.rr.Location = New System.Drawing.Point(198, 191)
        Me.rr.Name = "rr"
        Me.rr.ReadOnly = True
        Me.rr.Size = New System.Drawing.Size(74, 20)
        Me.rr.TabIndex = 39
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(153, 194)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 38
        Me.Label22.Text = "r:"
        '
        'rb
        '
        Me.rb.Location = New System.Drawing.Point(342, 165)
        Me.rb.Name = "rb"
        Me.rb.ReadOnly = True
        Me.rb.Size = New System.Drawing.Size(74, 20)
        Me.rb.TabIndex = 37
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(297, 168)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 13)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "b:"
        '
        'rh
        '
        Me.rh.Enabled = False
        Me.rh.Location = New System.Drawing.Point(11, 19)
        Me.rh.Name = "rh"
        Me.rh.Size = New System.Drawing.Size(75, 23)
        Me.rh.TabIndex = 34
        Me.rh.Text = "Calculate"
        Me.rh.UseVisualStyleBackColor = True
        '
        'ra
        '
        Me.ra.Location = New System.Drawing.Point(198, 165)
        Me.ra.Name = "ra"
        Me.ra.ReadOnly = True
        Me.ra.Size = New System.Drawing.Size(74, 20)
        Me.ra.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(153, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 13)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "a:"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TabControl3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(907, 372)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Multiple Regression"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage10)
        Me.TabControl3.Controls.Add(Me.TabPage11)
        Me.TabControl3.Controls.Add(Me.TabPage12)
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Location = New System.Drawing.Point(6, 6)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(898, 360)
        Me.TabControl3.TabIndex = 59
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.cokluveriduzenle)
        Me.TabPage10.Controls.Add(Me.Button7)
        Me.TabPage10.Controls.Add(Me.crytahmin)
        Me.TabPage10.Controls.Add(Me.Label37)
        Me.TabPage10.Controls.Add(Me.DataGridView4)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.Label35)
        Me.TabPage10.Controls.Add(Me.crdenklem)
        Me.TabPage10.Controls.Add(Me.Label32)
        Me.TabPage10.Controls.Add(Me.crrkare)
        Me.TabPage10.Controls.Add(Me.Label33)
        Me.TabPage10.Controls.Add(Me.crr)
        Me.TabPage10.Controls.Add(Me.Label34)
        Me.TabPage10.Controls.Add(Me.Button4)
        Me.TabPage10.Controls.Add(Me.Button3)
        Me.TabPage10.Controls.Add(Me.Button2)
        Me.TabPage10.Controls.Add(Me.DataGridView3)
        Me.TabPage10.Controls.Add(Me.DataGridView2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(890, 334)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.Text = "Multiple Regression Calculation "
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'cokluveriduzenle
        '
        Me.cokluveriduzenle.Enabled = False
        Me.cokluveriduzenle.Location = New System.Drawing.Point(315, 213)
        Me.cokluveriduzenle.Name = "cokluveriduzenle"
        Me.cokluveriduzenle.Size = New System.Drawing.Size(95, 23)
        Me.cokluveriduzenle.TabIndex = 76
        Me.cokluveriduzenle.Text = "Data Changing"
        Me.cokluveriduzenle.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Location = New System.Drawing.Point(315, 186)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(95, 23)
        Me.Button7.TabIndex = 75
        Me.Button7.Text = "Delete Row"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'crytahmin
        '
        Me.crytahmin.Enabled = False
        Me.crytahmin.Location = New System.Drawing.Point(214, 213)
        Me.crytahmin.Name = "crytahmin"
        Me.crytahmin.Size = New System.Drawing.Size(95, 23)
        Me.crytahmin.TabIndex = 74
        Me.crytahmin.Text = "Predict Y"
        Me.crytahmin.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(434, 186)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 13)
        Me.Label37.TabIndex = 73
        Me.Label37.Text = "Matrix X'X :"
        '
        'DataGridView4
        '
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(434, 202)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(441, 126)
        Me.DataGridView4.TabIndex = 72
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(728, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 13)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = "Parameters(a,b,...):"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(14, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 13)
        Me.Label35.TabIndex = 70
        Me.Label35.Text = "Data Input:"
        '
        'crdenklem
        '
        Me.crdenklem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.crdenklem.Location = New System.Drawing.Point(17, 265)
        Me.crdenklem.Name = "crdenklem"
        Me.crdenklem.ReadOnly = True
        Me.crdenklem.Size = New System.Drawing.Size(411, 63)
        Me.crdenklem.TabIndex = 69
        Me.crdenklem.Text = ""
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(14, 249)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(52, 13)
        Me.Label32.TabIndex = 68
        Me.Label32.Text = "Equation:"
        '
        'crrkare
        '
        Me.crrkare.Location = New System.Drawing.Point(336, 242)
        Me.crrkare.Name = "crrkare"
        Me.crrkare.ReadOnly = True
        Me.crrkare.Size = New System.Drawing.Size(74, 20)
        Me.crrkare.TabIndex = 67
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(289, 245)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(35, 13)
        Me.Label33.TabIndex = 66
        Me.Label33.Text = "Fix_r²:"
        '
        'crr
        '
        Me.crr.Location = New System.Drawing.Point(196, 242)
        Me.crr.Name = "crr"
        Me.crr.ReadOnly = True
        Me.crr.Size = New System.Drawing.Size(74, 20)
        Me.crr.TabIndex = 65
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(177, 245)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 64
        Me.Label34.Text = "r:"
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(214, 186)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 23)
        Me.Button4.TabIndex = 63
        Me.Button4.Text = "Clean"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(113, 213)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 23)
        Me.Button3.TabIndex = 62
        Me.Button3.Text = "Calculate"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(14, 186)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(194, 23)
        Me.Button2.TabIndex = 61
        Me.Button2.Text = "Independent Variable Count"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(14, 19)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(711, 161)
        Me.DataGridView3.TabIndex = 60
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(731, 19)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(144, 161)
        Me.DataGridView2.TabIndex = 59
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.Ivory
        Me.TabPage11.Controls.Add(Me.GroupBox15)
        Me.TabPage11.Controls.Add(Me.GroupBox14)
        Me.TabPage11.Controls.Add(Me.GroupBox13)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(890, 334)
        Me.TabPage11.TabIndex = 1
        Me.TabPage11.Text = "Mulitiple Regression Model Test"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ctfyorum2)
        Me.GroupBox15.Controls.Add(Me.ctfyorum1)
        Me.GroupBox15.Controls.Add(Me.Label108)
        Me.GroupBox15.Controls.Add(Me.Label109)
        Me.GroupBox15.Controls.Add(Me.ctftablo)
        Me.GroupBox15.Controls.Add(Me.Label110)
        Me.GroupBox15.Location = New System.Drawing.Point(18, 203)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(844, 114)
        Me.GroupBox15.TabIndex = 19
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Results"
        '
        'ctfyorum2
        '
        Me.ctfyorum2.BackColor = System.Drawing.Color.Ivory
        Me.ctfyorum2.Location = New System.Drawing.Point(269, 69)
        Me.ctfyorum2.Multiline = True
        Me.ctfyorum2.Name = "ctfyorum2"
        Me.ctfyorum2.ReadOnly = True
        Me.ctfyorum2.Size = New System.Drawing.Size(557, 40)
        Me.ctfyorum2.TabIndex = 6
        Me.ctfyorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ctfyorum1
        '
        Me.ctfyorum1.BackColor = System.Drawing.Color.Ivory
        Me.ctfyorum1.Location = New System.Drawing.Point(269, 17)
        Me.ctfyorum1.Multiline = True
        Me.ctfyorum1.Name = "ctfyorum1"
        Me.ctfyorum1.ReadOnly = True
        Me.ctfyorum1.Size = New System.Drawing.Size(557, 40)
        Me.ctfyorum1.TabIndex = 5
        Me.ctfyorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(214, 72)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(49, 13)
        Me.Label108.TabIndex = 4
        Me.Label108.Text = "Result 2:"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(214, 20)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(49, 13)
        Me.Label109.TabIndex = 2
        Me.Label109.Text = "Result 1:"
        '
        'ctftablo
        '
        Me.ctftablo.Location = New System.Drawing.Point(72, 17)
        Me.ctftablo.Name = "ctftablo"
        Me.ctftablo.ReadOnly = True
        Me.ctftablo.Size = New System.Drawing.Size(100, 20)
        Me.ctftablo.TabIndex = 1
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(7, 20)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(59, 13)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "F(α;v1,v2):"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label104)
        Me.GroupBox14.Controls.Add(Me.ctHalter)
        Me.GroupBox14.Controls.Add(Me.ctHsifir)
        Me.GroupBox14.Controls.Add(Me.Label105)
        Me.GroupBox14.Controls.Add(Me.Label106)
        Me.GroupBox14.Controls.Add(Me.ctfalfa)
        Me.GroupBox14.Controls.Add(Me.Label107)
        Me.GroupBox14.Location = New System.Drawing.Point(18, 12)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(414, 184)
        Me.GroupBox14.TabIndex = 18
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Tests of Hypotheses"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(119, 152)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(178, 13)
        Me.Label104.TabIndex = 6
        Me.Label104.Text = "If F(α;v1,v2) ≤ F[0] Then Reject Hₒ !"
        '
        'ctHalter
        '
        Me.ctHalter.Location = New System.Drawing.Point(49, 99)
        Me.ctHalter.Multiline = True
        Me.ctHalter.Name = "ctHalter"
        Me.ctHalter.ReadOnly = True
        Me.ctHalter.Size = New System.Drawing.Size(346, 39)
        Me.ctHalter.TabIndex = 5
        Me.ctHalter.Text = "Independent variable X is explain the changing of dependent variable Y."
        Me.ctHalter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ctHsifir
        '
        Me.ctHsifir.Location = New System.Drawing.Point(49, 54)
        Me.ctHsifir.Multiline = True
        Me.ctHsifir.Name = "ctHsifir"
        Me.ctHsifir.ReadOnly = True
        Me.ctHsifir.Size = New System.Drawing.Size(346, 39)
        Me.ctHsifir.TabIndex = 4
        Me.ctHsifir.Text = "X Independent variables, cannot explain the changing of dependent variable Y."
        Me.ctHsifir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label105.Location = New System.Drawing.Point(13, 109)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(30, 13)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "H(a):"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(13, 71)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(30, 13)
        Me.Label106.TabIndex = 2
        Me.Label106.Text = "H(0):"
        '
        'ctfalfa
        '
        Me.ctfalfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ctfalfa.FormattingEnabled = True
        Me.ctfalfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        Me.ctfalfa.Location = New System.Drawing.Point(170, 19)
        Me.ctfalfa.Name = "ctfalfa"
        Me.ctfalfa.Size = New System.Drawing.Size(121, 21)
        Me.ctfalfa.TabIndex = 1
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(144, 22)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(20, 13)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "α :"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label167)
        Me.GroupBox13.Controls.Add(Me.Label96)
        Me.GroupBox13.Controls.Add(Me.ctSYX)
        Me.GroupBox13.Controls.Add(Me.Label97)
        Me.GroupBox13.Controls.Add(Me.ctsdt)
        Me.GroupBox13.Controls.Add(Me.ctSST)
        Me.GroupBox13.Controls.Add(Me.ctF)
        Me.GroupBox13.Controls.Add(Me.ctSSR)
        Me.GroupBox13.Controls.Add(Me.ctMSH)
        Me.GroupBox13.Controls.Add(Me.Label98)
        Me.GroupBox13.Controls.Add(Me.ctMSR)
        Me.GroupBox13.Controls.Add(Me.Label99)
        Me.GroupBox13.Controls.Add(Me.ctsdh)
        Me.GroupBox13.Controls.Add(Me.Label100)
        Me.GroupBox13.Controls.Add(Me.ctsdr)
        Me.GroupBox13.Controls.Add(Me.Label101)
        Me.GroupBox13.Controls.Add(Me.ctSSH)
        Me.GroupBox13.Controls.Add(Me.Label102)
        Me.GroupBox13.Controls.Add(Me.Label103)
        Me.GroupBox13.Location = New System.Drawing.Point(461, 12)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(401, 184)
        Me.GroupBox13.TabIndex = 17
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "ANOVA TABLE"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label167.Location = New System.Drawing.Point(74, 44)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(65, 13)
        Me.Label167.TabIndex = 19
        Me.Label167.Text = "    Source    "
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(235, 161)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(42, 13)
        Me.Label96.TabIndex = 18
        Me.Label96.Text = "S(Y/X):"
        '
        'ctSYX
        '
        Me.ctSYX.Location = New System.Drawing.Point(283, 158)
        Me.ctSYX.Name = "ctSYX"
        Me.ctSYX.ReadOnly = True
        Me.ctSYX.Size = New System.Drawing.Size(100, 20)
        Me.ctSYX.TabIndex = 17
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(108, 121)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(31, 13)
        Me.Label97.TabIndex = 16
        Me.Label97.Text = "Sum:"
        '
        'ctsdt
        '
        Me.ctsdt.Location = New System.Drawing.Point(206, 118)
        Me.ctsdt.Name = "ctsdt"
        Me.ctsdt.ReadOnly = True
        Me.ctsdt.Size = New System.Drawing.Size(55, 20)
        Me.ctsdt.TabIndex = 15
        '
        'ctSST
        '
        Me.ctSST.Location = New System.Drawing.Point(145, 118)
        Me.ctSST.Name = "ctSST"
        Me.ctSST.ReadOnly = True
        Me.ctSST.Size = New System.Drawing.Size(55, 20)
        Me.ctSST.TabIndex = 14
        '
        'ctF
        '
        Me.ctF.Location = New System.Drawing.Point(328, 73)
        Me.ctF.Name = "ctF"
        Me.ctF.ReadOnly = True
        Me.ctF.Size = New System.Drawing.Size(55, 20)
        Me.ctF.TabIndex = 13
        '
        'ctSSR
        '
        Me.ctSSR.Location = New System.Drawing.Point(145, 60)
        Me.ctSSR.Name = "ctSSR"
        Me.ctSSR.ReadOnly = True
        Me.ctSSR.Size = New System.Drawing.Size(55, 20)
        Me.ctSSR.TabIndex = 1
        '
        'ctMSH
        '
        Me.ctMSH.Location = New System.Drawing.Point(267, 86)
        Me.ctMSH.Name = "ctMSH"
        Me.ctMSH.ReadOnly = True
        Me.ctMSH.Size = New System.Drawing.Size(55, 20)
        Me.ctMSH.TabIndex = 12
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(163, 44)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(21, 13)
        Me.Label98.TabIndex = 2
        Me.Label98.Text = "SS"
        '
        'ctMSR
        '
        Me.ctMSR.Location = New System.Drawing.Point(267, 60)
        Me.ctMSR.Name = "ctMSR"
        Me.ctMSR.ReadOnly = True
        Me.ctMSR.Size = New System.Drawing.Size(55, 20)
        Me.ctMSR.TabIndex = 11
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(225, 44)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 13)
        Me.Label99.TabIndex = 3
        Me.Label99.Text = "df"
        '
        'ctsdh
        '
        Me.ctsdh.Location = New System.Drawing.Point(206, 86)
        Me.ctsdh.Name = "ctsdh"
        Me.ctsdh.ReadOnly = True
        Me.ctsdh.Size = New System.Drawing.Size(55, 20)
        Me.ctsdh.TabIndex = 10
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(280, 44)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(23, 13)
        Me.Label100.TabIndex = 4
        Me.Label100.Text = "MS"
        '
        'ctsdr
        '
        Me.ctsdr.Location = New System.Drawing.Point(206, 60)
        Me.ctsdr.Name = "ctsdr"
        Me.ctsdr.ReadOnly = True
        Me.ctsdr.Size = New System.Drawing.Size(55, 20)
    End Sub
End Class
