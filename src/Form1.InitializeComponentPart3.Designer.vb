Partial Class Form1

    Inherits System.Windows.Forms.Form

    'Uyarı: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        'ctsdr
        Me.ctsdr.TabIndex = 9
        'Label101
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(349, 44)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(13, 13)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "F"
        'ctSSH
        Me.ctSSH.Location = New System.Drawing.Point(145, 86)
        Me.ctSSH.Name = "ctSSH"
        Me.ctSSH.ReadOnly = True
        Me.ctSSH.Size = New System.Drawing.Size(55, 20)
        Me.ctSSH.TabIndex = 8
        'Label102
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(79, 63)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(60, 13)
        Me.Label102.TabIndex = 6
        Me.Label102.Text = "Regression"
        'Label103
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(110, 89)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(29, 13)
        Me.Label103.TabIndex = 7
        Me.Label103.Text = "Error"
        'TabPage12
        Me.TabPage12.BackColor = System.Drawing.Color.Ivory
        Me.TabPage12.Controls.Add(Me.cktkats)
        Me.TabPage12.Controls.Add(Me.Label112)
        Me.TabPage12.Controls.Add(Me.Label50)
        Me.TabPage12.Controls.Add(Me.cktttablo)
        Me.TabPage12.Controls.Add(Me.cktalfa)
        Me.TabPage12.Controls.Add(Me.Label111)
        Me.TabPage12.Controls.Add(Me.cktyorum2)
        Me.TabPage12.Controls.Add(Me.Label117)
        Me.TabPage12.Controls.Add(Me.cktTkats)
        Me.TabPage12.Controls.Add(Me.cktyorum1)
        Me.TabPage12.Controls.Add(Me.Label118)
        Me.TabPage12.Controls.Add(Me.Label119)
        Me.TabPage12.Controls.Add(Me.cktSkats)
        Me.TabPage12.Controls.Add(Me.Label120)
        Me.TabPage12.Controls.Add(Me.cktkural)
        Me.TabPage12.Controls.Add(Me.ckthalter)
        Me.TabPage12.Controls.Add(Me.ckthsifir)
        Me.TabPage12.Controls.Add(Me.Label122)
        Me.TabPage12.Controls.Add(Me.Label123)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(890, 334)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "Multiple Regression Parameter Test"
        'cktkats
        Me.cktkats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cktkats.FormattingEnabled = True
        Me.cktkats.Location = New System.Drawing.Point(375, 32)
        Me.cktkats.Name = "cktkats"
        Me.cktkats.Size = New System.Drawing.Size(179, 21)
        Me.cktkats.TabIndex = 49
        'Label112
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(311, 35)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(58, 13)
        Me.Label112.TabIndex = 48
        Me.Label112.Text = "Parameter:"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(311, 89)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(56, 13)
        Me.Label50.TabIndex = 47
        Me.Label50.Text = "T(α/2;df) :"
        'cktttablo
        Me.cktttablo.Location = New System.Drawing.Point(375, 86)
        Me.cktttablo.Name = "cktttablo"
        Me.cktttablo.ReadOnly = True
        Me.cktttablo.Size = New System.Drawing.Size(179, 20)
        Me.cktttablo.TabIndex = 46
        'cktalfa
        Me.cktalfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cktalfa.Enabled = False
        Me.cktalfa.FormattingEnabled = True
        Me.cktalfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        Me.cktalfa.Location = New System.Drawing.Point(418, 59)
        Me.cktalfa.Name = "cktalfa"
        Me.cktalfa.Size = New System.Drawing.Size(91, 21)
        Me.cktalfa.TabIndex = 45
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(392, 62)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(20, 13)
        Me.Label111.TabIndex = 44
        Me.Label111.Text = "α :"
        'cktyorum2
        Me.cktyorum2.BackColor = System.Drawing.Color.Ivory
        Me.cktyorum2.Location = New System.Drawing.Point(268, 260)
        Me.cktyorum2.Multiline = True
        Me.cktyorum2.Name = "cktyorum2"
        Me.cktyorum2.ReadOnly = True
        Me.cktyorum2.Size = New System.Drawing.Size(394, 23)
        Me.cktyorum2.TabIndex = 43
        Me.cktyorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(452, 180)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(36, 13)
        Me.Label117.TabIndex = 39
        Me.Label117.Text = "T( K ):"
        'cktTkats
        Me.cktTkats.Location = New System.Drawing.Point(494, 177)
        Me.cktTkats.Name = "cktTkats"
        Me.cktTkats.ReadOnly = True
        Me.cktTkats.Size = New System.Drawing.Size(100, 20)
        Me.cktTkats.TabIndex = 38
        'cktyorum1
        Me.cktyorum1.BackColor = System.Drawing.Color.Ivory
        Me.cktyorum1.Location = New System.Drawing.Point(268, 203)
        Me.cktyorum1.Multiline = True
        Me.cktyorum1.Name = "cktyorum1"
        Me.cktyorum1.ReadOnly = True
        Me.cktyorum1.Size = New System.Drawing.Size(394, 51)
        Me.cktyorum1.TabIndex = 42
        Me.cktyorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(213, 263)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(49, 13)
        Me.Label118.TabIndex = 41
        Me.Label118.Text = "Result 2:"
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(299, 180)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(36, 13)
        Me.Label119.TabIndex = 37
        Me.Label119.Text = "S( K ):"
        'cktSkats
        Me.cktSkats.Location = New System.Drawing.Point(338, 177)
        Me.cktSkats.Name = "cktSkats"
        Me.cktSkats.ReadOnly = True
        Me.cktSkats.Size = New System.Drawing.Size(100, 20)
        Me.cktSkats.TabIndex = 36
        'Label120
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(213, 206)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(49, 13)
        Me.Label120.TabIndex = 40
        Me.Label120.Text = "Result 1:"
        'cktkural
        Me.cktkural.AutoSize = True
        Me.cktkural.Location = New System.Drawing.Point(363, 161)
        Me.cktkural.Name = "cktkural"
        Me.cktkural.Size = New System.Drawing.Size(203, 13)
        Me.cktkural.TabIndex = 35
        Me.cktkural.Text = "If t[α/2] ≤ T( K ) ≤ t[α/2] then accept H0 !"
        'ckthalter
        Me.ckthalter.Location = New System.Drawing.Point(338, 138)
        Me.ckthalter.Name = "ckthalter"
        Me.ckthalter.ReadOnly = True
        Me.ckthalter.Size = New System.Drawing.Size(256, 20)
        Me.ckthalter.TabIndex = 34
        Me.ckthalter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'ckthsifir
        Me.ckthsifir.Location = New System.Drawing.Point(338, 112)
        Me.ckthsifir.Name = "ckthsifir"
        Me.ckthsifir.ReadOnly = True
        Me.ckthsifir.Size = New System.Drawing.Size(256, 20)
        Me.ckthsifir.TabIndex = 33
        Me.ckthsifir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label122
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label122.Location = New System.Drawing.Point(299, 141)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(30, 13)
        Me.Label122.TabIndex = 32
        Me.Label122.Text = "H(a):"
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(299, 115)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(30, 13)
        Me.Label123.TabIndex = 31
        Me.Label123.Text = "H(0):"
        'TabPage14
        Me.TabPage14.BackColor = System.Drawing.Color.Ivory
        Me.TabPage14.Controls.Add(Me.cgaUS)
        Me.TabPage14.Controls.Add(Me.Label146)
        Me.TabPage14.Controls.Add(Me.cgaAS)
        Me.TabPage14.Controls.Add(Me.Label147)
        Me.TabPage14.Controls.Add(Me.cgakats)
        Me.TabPage14.Controls.Add(Me.Label138)
        Me.TabPage14.Controls.Add(Me.Label139)
        Me.TabPage14.Controls.Add(Me.cgatablo)
        Me.TabPage14.Controls.Add(Me.cgaalfa)
        Me.TabPage14.Controls.Add(Me.Label140)
        Me.TabPage14.Controls.Add(Me.cgayorum2)
        Me.TabPage14.Controls.Add(Me.Label142)
        Me.TabPage14.Controls.Add(Me.cgaK)
        Me.TabPage14.Controls.Add(Me.cgayorum1)
        Me.TabPage14.Controls.Add(Me.Label143)
        Me.TabPage14.Controls.Add(Me.Label144)
        Me.TabPage14.Controls.Add(Me.cgaSkats)
        Me.TabPage14.Controls.Add(Me.Label145)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(890, 334)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Multiple Regression Confidence Intervals"
        'cgaUS
        Me.cgaUS.Location = New System.Drawing.Point(375, 164)
        Me.cgaUS.Name = "cgaUS"
        Me.cgaUS.ReadOnly = True
        Me.cgaUS.Size = New System.Drawing.Size(179, 20)
        Me.cgaUS.TabIndex = 72
        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(296, 167)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(76, 13)
        Me.Label146.TabIndex = 71
        Me.Label146.Text = "Upper Bound :"
        'cgaAS
        Me.cgaAS.Location = New System.Drawing.Point(375, 138)
        Me.cgaAS.Name = "cgaAS"
        Me.cgaAS.ReadOnly = True
        Me.cgaAS.Size = New System.Drawing.Size(179, 20)
        Me.cgaAS.TabIndex = 70
        'Label147
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(293, 141)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(76, 13)
        Me.Label147.TabIndex = 69
        Me.Label147.Text = "Lower Bound :"
        'cgakats
        Me.cgakats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cgakats.FormattingEnabled = True
        Me.cgakats.Location = New System.Drawing.Point(375, 32)
        Me.cgakats.Name = "cgakats"
        Me.cgakats.Size = New System.Drawing.Size(179, 21)
        Me.cgakats.TabIndex = 68
        'Label138
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(312, 35)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(61, 13)
        Me.Label138.TabIndex = 67
        Me.Label138.Text = "Parameter :"
        'Label139
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(311, 89)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(56, 13)
        Me.Label139.TabIndex = 66
        Me.Label139.Text = "T(α/2;df) :"
        'cgatablo
        Me.cgatablo.Location = New System.Drawing.Point(375, 86)
        Me.cgatablo.Name = "cgatablo"
        Me.cgatablo.ReadOnly = True
        Me.cgatablo.Size = New System.Drawing.Size(179, 20)
        Me.cgatablo.TabIndex = 65
        'cgaalfa
        Me.cgaalfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cgaalfa.Enabled = False
        Me.cgaalfa.FormattingEnabled = True
        Me.cgaalfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        Me.cgaalfa.Location = New System.Drawing.Point(418, 59)
        Me.cgaalfa.Name = "cgaalfa"
        Me.cgaalfa.Size = New System.Drawing.Size(91, 21)
        Me.cgaalfa.TabIndex = 64
        'Label140
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(392, 62)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(20, 13)
        Me.Label140.TabIndex = 63
        Me.Label140.Text = "α :"
        'cgayorum2
        Me.cgayorum2.BackColor = System.Drawing.Color.Ivory
        Me.cgayorum2.Location = New System.Drawing.Point(260, 219)
        Me.cgayorum2.Multiline = True
        Me.cgayorum2.Name = "cgayorum2"
        Me.cgayorum2.ReadOnly = True
        Me.cgayorum2.Size = New System.Drawing.Size(394, 47)
        Me.cgayorum2.TabIndex = 62
        Me.cgayorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label142
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(471, 115)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(20, 13)
        Me.Label142.TabIndex = 58
        Me.Label142.Text = "K :"
        'cgaK
        Me.cgaK.Location = New System.Drawing.Point(497, 112)
        Me.cgaK.Name = "cgaK"
        Me.cgaK.ReadOnly = True
        Me.cgaK.Size = New System.Drawing.Size(100, 20)
        Me.cgaK.TabIndex = 57
        'cgayorum1
        Me.cgayorum1.BackColor = System.Drawing.Color.Ivory
        Me.cgayorum1.Location = New System.Drawing.Point(260, 190)
        Me.cgayorum1.Multiline = True
        Me.cgayorum1.Name = "cgayorum1"
        Me.cgayorum1.ReadOnly = True
        Me.cgayorum1.Size = New System.Drawing.Size(394, 23)
        Me.cgayorum1.TabIndex = 61
        Me.cgayorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label143
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(205, 222)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(49, 13)
        Me.Label143.TabIndex = 60
        Me.Label143.Text = "Result 2:"
        'Label144
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(302, 115)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(36, 13)
        Me.Label144.TabIndex = 56
        Me.Label144.Text = "S( K ):"
        'cgaSkats
        Me.cgaSkats.Location = New System.Drawing.Point(341, 112)
        Me.cgaSkats.Name = "cgaSkats"
        Me.cgaSkats.ReadOnly = True
        Me.cgaSkats.Size = New System.Drawing.Size(100, 20)
        Me.cgaSkats.TabIndex = 55
        'Label145
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(205, 193)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(49, 13)
        Me.Label145.TabIndex = 59
        Me.Label145.Text = "Result 1:"
        'TabPage15
        Me.TabPage15.BackColor = System.Drawing.Color.Ivory
        Me.TabPage15.Controls.Add(Me.GroupBox21)
        Me.TabPage15.Controls.Add(Me.GroupBox20)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(890, 334)
        Me.TabPage15.TabIndex = 4
        Me.TabPage15.Text = "Parameter Sensitivity Test ( β Test )"
        'GroupBox21
        Me.GroupBox21.Controls.Add(Me.Label150)
        Me.GroupBox21.Controls.Add(Me.ListBox1)
        Me.GroupBox21.Controls.Add(Me.ListBox2)
        Me.GroupBox21.Controls.Add(Me.ListBox3)
        Me.GroupBox21.Controls.Add(Me.Label148)
        Me.GroupBox21.Controls.Add(Me.Label149)
        Me.GroupBox21.Location = New System.Drawing.Point(15, 26)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(636, 270)
        Me.GroupBox21.TabIndex = 9
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Ranking"
        'Label150
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(448, 20)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(109, 13)
        Me.Label150.TabIndex = 5
        Me.Label150.Text = "Ranked by Sensitivity"
        'ListBox1
        Me.ListBox1.BackColor = System.Drawing.Color.Ivory
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(9, 36)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(179, 212)
        Me.ListBox1.TabIndex = 0
        'ListBox2
        Me.ListBox2.BackColor = System.Drawing.Color.Ivory
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(236, 36)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(179, 212)
        Me.ListBox2.TabIndex = 1
        'ListBox3
        Me.ListBox3.BackColor = System.Drawing.Color.Ivory
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(451, 36)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(179, 212)
        Me.ListBox3.TabIndex = 4
        'Label148
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(6, 20)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(72, 13)
        Me.Label148.TabIndex = 2
        Me.Label148.Text = "β Parameters:"
        'Label149
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(233, 20)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(123, 13)
        Me.Label149.TabIndex = 3
        Me.Label149.Text = "Ranked | β | Parameters:"
        'GroupBox20
        Me.GroupBox20.Controls.Add(Me.Label155)
        Me.GroupBox20.Controls.Add(Me.duyarlibeta)
        Me.GroupBox20.Controls.Add(Me.Label154)
        Me.GroupBox20.Controls.Add(Me.Label153)
        Me.GroupBox20.Controls.Add(Me.beta2)
        Me.GroupBox20.Controls.Add(Me.beta1)
        Me.GroupBox20.Controls.Add(Me.Label152)
        Me.GroupBox20.Controls.Add(Me.Label151)
        Me.GroupBox20.Controls.Add(Me.betak2)
        Me.GroupBox20.Controls.Add(Me.betak1)
        Me.GroupBox20.Location = New System.Drawing.Point(657, 26)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(212, 270)
        Me.GroupBox20.TabIndex = 8
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Comparison"
        'Label155
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(16, 194)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(131, 13)
        Me.Label155.TabIndex = 15
        Me.Label155.Text = "More Sensitive Parameter:"
        'duyarlibeta
        Me.duyarlibeta.Location = New System.Drawing.Point(82, 210)
        Me.duyarlibeta.Name = "duyarlibeta"
        Me.duyarlibeta.ReadOnly = True
        Me.duyarlibeta.Size = New System.Drawing.Size(121, 20)
        Me.duyarlibeta.TabIndex = 14
        'Label154
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(14, 148)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(112, 13)
        Me.Label154.TabIndex = 13
        Me.Label154.Text = "Selected Parameter 2:"
        'Label153
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(14, 109)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(112, 13)
        Me.Label153.TabIndex = 12
        Me.Label153.Text = "Selected Parameter 1:"
        'beta2
        Me.beta2.Location = New System.Drawing.Point(82, 164)
        Me.beta2.Name = "beta2"
        Me.beta2.ReadOnly = True
        Me.beta2.Size = New System.Drawing.Size(121, 20)
        Me.beta2.TabIndex = 11
        'beta1
        Me.beta1.Location = New System.Drawing.Point(82, 125)
        Me.beta1.Name = "beta1"
        Me.beta1.ReadOnly = True
        Me.beta1.Size = New System.Drawing.Size(121, 20)
        Me.beta1.TabIndex = 10
        'Label152
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(9, 78)
        Me.Label152.Name = "Label152"
        Me.Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label152.Size = New System.Drawing.Size(67, 13)
        Me.Label152.TabIndex = 9
        Me.Label152.Text = "Parameter 2:"
        'Label151
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(9, 41)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(67, 13)
        Me.Label151.TabIndex = 8
        Me.Label151.Text = "Parameter 1:"
        'betak2
        Me.betak2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.betak2.Enabled = False
        Me.betak2.FormattingEnabled = True
        Me.betak2.Location = New System.Drawing.Point(82, 75)
        Me.betak2.Name = "betak2"
        Me.betak2.Size = New System.Drawing.Size(121, 21)
        Me.betak2.TabIndex = 7
        'betak1
        Me.betak1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.betak1.FormattingEnabled = True
        Me.betak1.Location = New System.Drawing.Point(82, 38)
        Me.betak1.Name = "betak1"
        Me.betak1.Size = New System.Drawing.Size(121, 21)
        Me.betak1.TabIndex = 6
        'TabPage3
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.Grafik)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(907, 372)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Graph Plotting"
        Me.TabPage3.UseVisualStyleBackColor = True
        'GroupBox16
        Me.GroupBox16.Controls.Add(Me.model)
        Me.GroupBox16.ForeColor = System.Drawing.Color.DarkRed
        Me.GroupBox16.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(175, 152)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Plotting Model:"
        'model
        Me.model.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.model.Location = New System.Drawing.Point(6, 35)
        Me.model.Multiline = True
        Me.model.Name = "model"
        Me.model.Size = New System.Drawing.Size(163, 86)
        Me.model.TabIndex = 2
        Me.model.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Grafik
        ChartArea3.Name = "ChartArea1"
        Me.Grafik.ChartAreas.Add(ChartArea3)
        Me.Grafik.Cursor = System.Windows.Forms.Cursors.Arrow
        Legend2.Name = "Legend1"
        Me.Grafik.Legends.Add(Legend2)
        Me.Grafik.Location = New System.Drawing.Point(187, 6)
        Me.Grafik.Name = "Grafik"
        Me.Grafik.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Excel
        Me.Grafik.Size = New System.Drawing.Size(560, 360)
        Me.Grafik.TabIndex = 0
        'TabPage6
        Me.TabPage6.BackColor = System.Drawing.Color.Ivory
        Me.TabPage6.Controls.Add(Me.ttdgv)
        Me.TabPage6.Controls.Add(Me.TabControl2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(907, 372)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Tests"
        'ttdgv
        Me.ttdgv.AutoGenerateColumns = False
        Me.ttdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ttdgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.ttdgv.DataSource = Me.TtableBindingSource
        Me.ttdgv.Location = New System.Drawing.Point(989, 124)
        Me.ttdgv.Name = "ttdgv"
        Me.ttdgv.Size = New System.Drawing.Size(10, 10)
        Me.ttdgv.TabIndex = 25
        'SdDataGridViewTextBoxColumn2
        Me.SdDataGridViewTextBoxColumn2.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn2.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn2.Name = "SdDataGridViewTextBoxColumn2"
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn12.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn13.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "0,0125"
        Me.DataGridViewTextBoxColumn14.HeaderText = "0,0125"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn15.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn16.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "0,0025"
        Me.DataGridViewTextBoxColumn17.HeaderText = "0,0025"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        'TtableBindingSource
        Me.TtableBindingSource.DataMember = "ttable"
        Me.TtableBindingSource.DataSource = Me.TtableDataSet
        'TtableDataSet
        Me.TtableDataSet.DataSetName = "ttableDataSet"
        Me.TtableDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'TabControl2
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage16)
        Me.TabControl2.Controls.Add(Me.TabPage17)
        Me.TabControl2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(892, 360)
        Me.TabControl2.TabIndex = 0
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.Color.Ivory
        Me.TabPage7.Controls.Add(Me.GroupBox7)
        Me.TabPage7.Controls.Add(Me.GroupBox6)
        Me.TabPage7.Controls.Add(Me.GroupBox5)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(884, 334)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Model Test"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.fyorum2)
        Me.GroupBox7.Controls.Add(Me.fyorum1)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.ftablo)
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Location = New System.Drawing.Point(18, 203)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(844, 114)
        Me.GroupBox7.TabIndex = 18
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Results"
        'fyorum2
        Me.fyorum2.BackColor = System.Drawing.Color.Ivory
        Me.fyorum2.Location = New System.Drawing.Point(269, 69)
        Me.fyorum2.Multiline = True
        Me.fyorum2.Name = "fyorum2"
        Me.fyorum2.ReadOnly = True
        Me.fyorum2.Size = New System.Drawing.Size(557, 40)
        Me.fyorum2.TabIndex = 6
        Me.fyorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'fyorum1
        Me.fyorum1.BackColor = System.Drawing.Color.Ivory
        Me.fyorum1.Location = New System.Drawing.Point(269, 17)
        Me.fyorum1.Multiline = True
        Me.fyorum1.Name = "fyorum1"
        Me.fyorum1.ReadOnly = True
        Me.fyorum1.Size = New System.Drawing.Size(557, 40)
        Me.fyorum1.TabIndex = 5
        Me.fyorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(214, 72)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(49, 13)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Result 2:"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(214, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(49, 13)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Result 1:"
        'ftablo
        Me.ftablo.Location = New System.Drawing.Point(72, 17)
        Me.ftablo.Name = "ftablo"
        Me.ftablo.ReadOnly = True
        Me.ftablo.Size = New System.Drawing.Size(100, 20)
        Me.ftablo.TabIndex = 1
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(59, 13)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "F(α;v1,v2):"
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Halter)
        Me.GroupBox6.Controls.Add(Me.Hsifir)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.falfa)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Location = New System.Drawing.Point(18, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(414, 184)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tests of Hypotheses"
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(119, 152)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(178, 13)
        Me.Label48.TabIndex = 6
        Me.Label48.Text = "If F(α;v1,v2) ≤ F[0] Then Reject Hₒ !"
        'Halter
        Me.Halter.Location = New System.Drawing.Point(49, 99)
        Me.Halter.Multiline = True
        Me.Halter.Name = "Halter"
        Me.Halter.ReadOnly = True
        Me.Halter.Size = New System.Drawing.Size(346, 39)
        Me.Halter.TabIndex = 5
        Me.Halter.Text = "Independent variable X is explain the changing of dependent variable Y."
        Me.Halter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Hsifir
        Me.Hsifir.Location = New System.Drawing.Point(49, 54)
        Me.Hsifir.Multiline = True
        Me.Hsifir.Name = "Hsifir"
        Me.Hsifir.ReadOnly = True
        Me.Hsifir.Size = New System.Drawing.Size(346, 39)
        Me.Hsifir.TabIndex = 4
        Me.Hsifir.Text = "Independent variable X, cannot explain the changing of dependent variable Y."
        Me.Hsifir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label47.Location = New System.Drawing.Point(13, 109)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 13)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "H(a):"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(13, 71)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 13)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "H(0):"
        'falfa
        Me.falfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.falfa.FormattingEnabled = True
        Me.falfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        Me.falfa.Location = New System.Drawing.Point(170, 19)
        Me.falfa.Name = "falfa"
        Me.falfa.Size = New System.Drawing.Size(121, 21)
        Me.falfa.TabIndex = 1
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(144, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "α :"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.Label168)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.SYX)
        Me.GroupBox5.Controls.Add(Me.sdT)
        Me.GroupBox5.Controls.Add(Me.SST)
        Me.GroupBox5.Controls.Add(Me.Fdegeri)
        Me.GroupBox5.Controls.Add(Me.SSR)
        Me.GroupBox5.Controls.Add(Me.MSH)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.MSR)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.sdH)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.sdR)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.SSH)
        Me.GroupBox5.Location = New System.Drawing.Point(461, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(401, 184)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ANOVA TABLE"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.Location = New System.Drawing.Point(74, 44)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 13)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "    Source    "
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(108, 121)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(31, 13)
        Me.Label44.TabIndex = 22
        Me.Label44.Text = "Sum:"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(79, 63)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 13)
        Me.Label45.TabIndex = 20
        Me.Label45.Text = "Regression"
        'Label168
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(110, 89)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(29, 13)
        Me.Label168.TabIndex = 21
        Me.Label168.Text = "Error"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(235, 161)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(42, 13)
        Me.Label49.TabIndex = 18
        Me.Label49.Text = "S(Y/X):"
        'SYX
        Me.SYX.Location = New System.Drawing.Point(283, 158)
        Me.SYX.Name = "SYX"
        Me.SYX.ReadOnly = True
        Me.SYX.Size = New System.Drawing.Size(100, 20)
        Me.SYX.TabIndex = 17
        'sdT
        Me.sdT.Location = New System.Drawing.Point(206, 112)
        Me.sdT.Name = "sdT"
        Me.sdT.ReadOnly = True
        Me.sdT.Size = New System.Drawing.Size(55, 20)
        Me.sdT.TabIndex = 15
        'SST
        Me.SST.Location = New System.Drawing.Point(145, 112)
        Me.SST.Name = "SST"
        Me.SST.ReadOnly = True
        Me.SST.Size = New System.Drawing.Size(55, 20)
        Me.SST.TabIndex = 14
        'Fdegeri
        Me.Fdegeri.Location = New System.Drawing.Point(328, 73)
        Me.Fdegeri.Name = "Fdegeri"
        Me.Fdegeri.ReadOnly = True
        Me.Fdegeri.Size = New System.Drawing.Size(55, 20)
        Me.Fdegeri.TabIndex = 13
        'SSR
        Me.SSR.Location = New System.Drawing.Point(145, 60)
        Me.SSR.Name = "SSR"
        Me.SSR.ReadOnly = True
        Me.SSR.Size = New System.Drawing.Size(55, 20)
        Me.SSR.TabIndex = 1
        'MSH
        Me.MSH.Location = New System.Drawing.Point(267, 86)
        Me.MSH.Name = "MSH"
        Me.MSH.ReadOnly = True
        Me.MSH.Size = New System.Drawing.Size(55, 20)
        Me.MSH.TabIndex = 12
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(163, 44)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(21, 13)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "SS"
        'MSR
        Me.MSR.Location = New System.Drawing.Point(267, 60)
        Me.MSR.Name = "MSR"
        Me.MSR.ReadOnly = True
        Me.MSR.Size = New System.Drawing.Size(55, 20)
        Me.MSR.TabIndex = 11
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(225, 44)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 13)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "df"
        'sdH
        Me.sdH.Location = New System.Drawing.Point(206, 86)
        Me.sdH.Name = "sdH"
        Me.sdH.ReadOnly = True
        Me.sdH.Size = New System.Drawing.Size(55, 20)
        Me.sdH.TabIndex = 10
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(280, 44)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(23, 13)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "MS"
        'sdR
        Me.sdR.Location = New System.Drawing.Point(206, 60)
        Me.sdR.Name = "sdR"
        Me.sdR.ReadOnly = True
        Me.sdR.Size = New System.Drawing.Size(55, 20)
        Me.sdR.TabIndex = 9
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(349, 44)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(13, 13)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "F"
        'SSH
        Me.SSH.Location = New System.Drawing.Point(145, 86)
        Me.SSH.Name = "SSH"
        Me.SSH.ReadOnly = True
        Me.SSH.Size = New System.Drawing.Size(55, 20)
        Me.SSH.TabIndex = 8
        'TabPage8
        Me.TabPage8.BackColor = System.Drawing.Color.Ivory
        Me.TabPage8.Controls.Add(Me.Label61)
        Me.TabPage8.Controls.Add(Me.GroupBox10)
        Me.TabPage8.Controls.Add(Me.GroupBox9)
        Me.TabPage8.Controls.Add(Me.tttablo)
        Me.TabPage8.Controls.Add(Me.GroupBox8)
        Me.TabPage8.Controls.Add(Me.ttalfa)
        Me.TabPage8.Controls.Add(Me.Label57)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(884, 334)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Parameter Test"
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(338, 36)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(58, 13)
        Me.Label61.TabIndex = 24
        Me.Label61.Text = "T(α/2;sd) :"
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.tbyorum2)
        Me.GroupBox10.Controls.Add(Me.tbyorum1)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.Label74)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Controls.Add(Me.Label67)
        Me.GroupBox10.Controls.Add(Me.tb)
        Me.GroupBox10.Controls.Add(Me.sb)
        Me.GroupBox10.Controls.Add(Me.Label58)
        Me.GroupBox10.Controls.Add(Me.bhalter)
        Me.GroupBox10.Controls.Add(Me.bhsifir)
        Me.GroupBox10.Controls.Add(Me.Label59)
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Location = New System.Drawing.Point(302, 61)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(280, 269)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Test for Parameter B"
        'tbyorum2
        Me.tbyorum2.BackColor = System.Drawing.Color.Ivory
        Me.tbyorum2.Location = New System.Drawing.Point(77, 231)
        Me.tbyorum2.Multiline = True
        Me.tbyorum2.Name = "tbyorum2"
        Me.tbyorum2.ReadOnly = True
        Me.tbyorum2.Size = New System.Drawing.Size(184, 23)
        Me.tbyorum2.TabIndex = 34
        Me.tbyorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'tbyorum1
        Me.tbyorum1.BackColor = System.Drawing.Color.Ivory
        Me.tbyorum1.Location = New System.Drawing.Point(77, 160)
        Me.tbyorum1.Multiline = True
        Me.tbyorum1.Name = "tbyorum1"
        Me.tbyorum1.ReadOnly = True
        Me.tbyorum1.Size = New System.Drawing.Size(184, 65)
        Me.tbyorum1.TabIndex = 33
        Me.tbyorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label73
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(22, 234)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 13)
        Me.Label73.TabIndex = 32
        Me.Label73.Text = "Result 2:"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(22, 163)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(49, 13)
        Me.Label74.TabIndex = 31
        Me.Label74.Text = "Result 1:"
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(87, 126)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(35, 13)
        Me.Label70.TabIndex = 24
        Me.Label70.Text = "T( b ):"
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(87, 100)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(35, 13)
        Me.Label67.TabIndex = 22
        Me.Label67.Text = "S( b ):"
        'tb
        Me.tb.Location = New System.Drawing.Point(128, 123)
        Me.tb.Name = "tb"
        Me.tb.ReadOnly = True
        Me.tb.Size = New System.Drawing.Size(100, 20)
        Me.tb.TabIndex = 23
        'sb
        Me.sb.Location = New System.Drawing.Point(128, 97)
        Me.sb.Name = "sb"
        Me.sb.ReadOnly = True
        Me.sb.Size = New System.Drawing.Size(100, 20)
        Me.sb.TabIndex = 21
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(52, 78)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(202, 13)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "If t[α/2] ≤ T( b ) ≤ t[α/2] then accept H0 !"
        'bhalter
        Me.bhalter.Location = New System.Drawing.Point(55, 52)
        Me.bhalter.Name = "bhalter"
        Me.bhalter.ReadOnly = True
        Me.bhalter.Size = New System.Drawing.Size(219, 20)
        Me.bhalter.TabIndex = 19
        Me.bhalter.Text = "B≠0"
        Me.bhalter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'bhsifir
        Me.bhsifir.Location = New System.Drawing.Point(55, 26)
        Me.bhsifir.Name = "bhsifir"
        Me.bhsifir.ReadOnly = True
    End Sub

End Class
