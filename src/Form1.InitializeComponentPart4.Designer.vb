Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        bhsifir.Size = New System.Drawing.Size(219, 20)
        bhsifir.TabIndex = 18
        bhsifir.Text = "B=0"
        bhsifir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label59.Location = New System.Drawing.Point(19, 55)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(30, 13)
        Label59.TabIndex = 17
        Label59.Text = "H(a):"
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(16, 29)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(30, 13)
        Label60.TabIndex = 16
        Label60.Text = "H(0):"
        GroupBox9.Controls.Add(Me.tcyorum2)
        GroupBox9.Controls.Add(Me.tcyorum1)
        GroupBox9.Controls.Add(Me.Label75)
        GroupBox9.Controls.Add(Me.Label76)
        GroupBox9.Controls.Add(Me.Label71)
        GroupBox9.Controls.Add(Me.Label68)
        GroupBox9.Controls.Add(Me.tc)
        GroupBox9.Controls.Add(Me.sc)
        GroupBox9.Controls.Add(Me.Label62)
        GroupBox9.Controls.Add(Me.chalter)
        GroupBox9.Controls.Add(Me.chsifir)
        GroupBox9.Controls.Add(Me.Label63)
        GroupBox9.Controls.Add(Me.Label64)
        GroupBox9.Location = New System.Drawing.Point(598, 61)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(280, 269)
        GroupBox9.TabIndex = 1
        GroupBox9.TabStop = False
        GroupBox9.Text = "Test for Parameter C"
        GroupBox9.Visible = False
        tcyorum2.BackColor = System.Drawing.Color.Ivory
        tcyorum2.Location = New System.Drawing.Point(73, 231)
        tcyorum2.Multiline = True
        tcyorum2.Name = "tcyorum2"
        tcyorum2.ReadOnly = True
        tcyorum2.Size = New System.Drawing.Size(184, 23)
        tcyorum2.TabIndex = 38
        tcyorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        tcyorum1.BackColor = System.Drawing.Color.Ivory
        tcyorum1.Location = New System.Drawing.Point(73, 160)
        tcyorum1.Multiline = True
        tcyorum1.Name = "tcyorum1"
        tcyorum1.ReadOnly = True
        tcyorum1.Size = New System.Drawing.Size(184, 65)
        tcyorum1.TabIndex = 37
        tcyorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(18, 234)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(49, 13)
        Label75.TabIndex = 36
        Label75.Text = "Result 2:"
        Label76.AutoSize = True
        Label76.Location = New System.Drawing.Point(18, 163)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(49, 13)
        Label76.TabIndex = 35
        Label76.Text = "Result 1:"
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(83, 126)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(35, 13)
        Label71.TabIndex = 26
        Label71.Text = "T( c ):"
        Label68.AutoSize = True
        Label68.Location = New System.Drawing.Point(83, 100)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(35, 13)
        Label68.TabIndex = 22
        Label68.Text = "S( c ):"
        tc.Location = New System.Drawing.Point(124, 123)
        tc.Name = "tc"
        tc.ReadOnly = True
        tc.Size = New System.Drawing.Size(100, 20)
        tc.TabIndex = 25
        sc.Location = New System.Drawing.Point(124, 97)
        sc.Name = "sc"
        sc.ReadOnly = True
        sc.Size = New System.Drawing.Size(100, 20)
        sc.TabIndex = 21
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(48, 75)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(202, 13)
        Label62.TabIndex = 20
        Label62.Text = "If t[α/2] ≤ T( c ) ≤ t[α/2] then accept H0 !"
        chalter.Location = New System.Drawing.Point(51, 52)
        chalter.Name = "chalter"
        chalter.ReadOnly = True
        chalter.Size = New System.Drawing.Size(219, 20)
        chalter.TabIndex = 19
        chalter.Text = "C≠0"
        chalter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        chsifir.Location = New System.Drawing.Point(51, 26)
        chsifir.Name = "chsifir"
        chsifir.ReadOnly = True
        chsifir.Size = New System.Drawing.Size(219, 20)
        chsifir.TabIndex = 18
        chsifir.Text = "C=0"
        chsifir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label63.Location = New System.Drawing.Point(15, 55)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(30, 13)
        Label63.TabIndex = 17
        Label63.Text = "H(a):"
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(12, 29)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(30, 13)
        Label64.TabIndex = 16
        Label64.Text = "H(0):"
        tttablo.Location = New System.Drawing.Point(402, 33)
        tttablo.Name = "tttablo"
        tttablo.ReadOnly = True
        tttablo.Size = New System.Drawing.Size(121, 20)
        tttablo.TabIndex = 23
        GroupBox8.Controls.Add(Me.tayorum2)
        GroupBox8.Controls.Add(Me.Label69)
        GroupBox8.Controls.Add(Me.ta)
        GroupBox8.Controls.Add(Me.tayorum1)
        GroupBox8.Controls.Add(Me.Label65)
        GroupBox8.Controls.Add(Me.Label66)
        GroupBox8.Controls.Add(Me.sa)
        GroupBox8.Controls.Add(Me.Label72)
        GroupBox8.Controls.Add(Me.Label54)
        GroupBox8.Controls.Add(Me.ahalter)
        GroupBox8.Controls.Add(Me.ahsifir)
        GroupBox8.Controls.Add(Me.Label55)
        GroupBox8.Controls.Add(Me.Label56)
        GroupBox8.Location = New System.Drawing.Point(9, 61)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(280, 269)
        GroupBox8.TabIndex = 0
        GroupBox8.TabStop = False
        GroupBox8.Text = "Test for Parameter A"
        tayorum2.BackColor = System.Drawing.Color.Ivory
        tayorum2.Location = New System.Drawing.Point(67, 231)
        tayorum2.Multiline = True
        tayorum2.Name = "tayorum2"
        tayorum2.ReadOnly = True
        tayorum2.Size = New System.Drawing.Size(184, 23)
        tayorum2.TabIndex = 30
        tayorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label69.AutoSize = True
        Label69.Location = New System.Drawing.Point(77, 126)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(35, 13)
        Label69.TabIndex = 22
        Label69.Text = "T( a ):"
        ta.Location = New System.Drawing.Point(118, 123)
        ta.Name = "ta"
        ta.ReadOnly = True
        ta.Size = New System.Drawing.Size(100, 20)
        ta.TabIndex = 21
        tayorum1.BackColor = System.Drawing.Color.Ivory
        tayorum1.Location = New System.Drawing.Point(67, 160)
        tayorum1.Multiline = True
        tayorum1.Name = "tayorum1"
        tayorum1.ReadOnly = True
        tayorum1.Size = New System.Drawing.Size(184, 65)
        tayorum1.TabIndex = 29
        tayorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(12, 234)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(49, 13)
        Label65.TabIndex = 28
        Label65.Text = "Result 2:"
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(77, 100)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(35, 13)
        Label66.TabIndex = 20
        Label66.Text = "S( a ):"
        sa.Location = New System.Drawing.Point(118, 97)
        sa.Name = "sa"
        sa.ReadOnly = True
        sa.Size = New System.Drawing.Size(100, 20)
        sa.TabIndex = 19
        Label72.AutoSize = True
        Label72.Location = New System.Drawing.Point(12, 163)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(49, 13)
        Label72.TabIndex = 27
        Label72.Text = "Result 1:"
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(42, 78)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(202, 13)
        Label54.TabIndex = 13
        Label54.Text = "If t[α/2] ≤ T( a ) ≤ t[α/2] then accept H0 !"
        ahalter.Location = New System.Drawing.Point(45, 52)
        ahalter.Name = "ahalter"
        ahalter.ReadOnly = True
        ahalter.Size = New System.Drawing.Size(219, 20)
        ahalter.TabIndex = 12
        ahalter.Text = "A≠0"
        ahalter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        ahsifir.Location = New System.Drawing.Point(45, 26)
        ahsifir.Name = "ahsifir"
        ahsifir.ReadOnly = True
        ahsifir.Size = New System.Drawing.Size(219, 20)
        ahsifir.TabIndex = 11
        ahsifir.Text = "A=0"
        ahsifir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label55.Location = New System.Drawing.Point(9, 55)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(30, 13)
        Label55.TabIndex = 10
        Label55.Text = "H(a):"
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(6, 29)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(30, 13)
        Label56.TabIndex = 9
        Label56.Text = "H(0):"
        ttalfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ttalfa.FormattingEnabled = True
        ttalfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        ttalfa.Location = New System.Drawing.Point(402, 6)
        ttalfa.Name = "ttalfa"
        ttalfa.Size = New System.Drawing.Size(121, 21)
        ttalfa.TabIndex = 8
        Label57.AutoSize = True
        Label57.Location = New System.Drawing.Point(376, 9)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(20, 13)
        Label57.TabIndex = 7
        Label57.Text = "α :"
        TabPage9.BackColor = System.Drawing.Color.Ivory
        TabPage9.Controls.Add(Me.GroupBox12)
        TabPage9.Controls.Add(Me.GroupBox11)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Size = New System.Drawing.Size(884, 334)
        TabPage9.TabIndex = 2
        TabPage9.Text = "Correlation Test"
        GroupBox12.Controls.Add(Me.Label90)
        GroupBox12.Controls.Add(Me.Label95)
        GroupBox12.Controls.Add(Me.pussu)
        GroupBox12.Controls.Add(Me.trkyorum2)
        GroupBox12.Controls.Add(Me.Label86)
        GroupBox12.Controls.Add(Me.zrk)
        GroupBox12.Controls.Add(Me.trkyorum1)
        GroupBox12.Controls.Add(Me.Label87)
        GroupBox12.Controls.Add(Me.Label88)
        GroupBox12.Controls.Add(Me.srk)
        GroupBox12.Controls.Add(Me.Label89)
        GroupBox12.Controls.Add(Me.TextBox9)
        GroupBox12.Controls.Add(Me.TextBox10)
        GroupBox12.Controls.Add(Me.Label91)
        GroupBox12.Controls.Add(Me.Label92)
        GroupBox12.Controls.Add(Me.kktalfa)
        GroupBox12.Controls.Add(Me.Label93)
        GroupBox12.Controls.Add(Me.Label94)
        GroupBox12.Controls.Add(Me.kkttablo)
        GroupBox12.Location = New System.Drawing.Point(476, 4)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Size = New System.Drawing.Size(405, 327)
        GroupBox12.TabIndex = 30
        GroupBox12.TabStop = False
        GroupBox12.Text = "Correlation Comparison"
        Label90.AutoSize = True
        Label90.Location = New System.Drawing.Point(110, 137)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(196, 13)
        Label90.TabIndex = 63
        Label90.Text = "If t[α/2] ≤ T( r ) ≤ t[α/2] then accept H0!"
        Label95.AutoSize = True
        Label95.Location = New System.Drawing.Point(28, 23)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(21, 13)
        Label95.TabIndex = 62
        Label95.Text = "ρ' :"
        pussu.BackColor = System.Drawing.Color.Ivory
        pussu.Location = New System.Drawing.Point(55, 20)
        pussu.Name = "pussu"
        pussu.Size = New System.Drawing.Size(74, 20)
        pussu.TabIndex = 61
        trkyorum2.BackColor = System.Drawing.Color.Ivory
        trkyorum2.Location = New System.Drawing.Point(218, 239)
        trkyorum2.Multiline = True
        trkyorum2.Name = "trkyorum2"
        trkyorum2.ReadOnly = True
        trkyorum2.Size = New System.Drawing.Size(181, 65)
        trkyorum2.TabIndex = 60
        trkyorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(145, 185)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(32, 13)
        Label86.TabIndex = 56
        Label86.Text = "Z( r ):"
        zrk.Location = New System.Drawing.Point(186, 182)
        zrk.Name = "zrk"
        zrk.ReadOnly = True
        zrk.Size = New System.Drawing.Size(100, 20)
        zrk.TabIndex = 55
        trkyorum1.BackColor = System.Drawing.Color.Ivory
        trkyorum1.Location = New System.Drawing.Point(11, 237)
        trkyorum1.Multiline = True
        trkyorum1.Name = "trkyorum1"
        trkyorum1.ReadOnly = True
        trkyorum1.Size = New System.Drawing.Size(181, 67)
        trkyorum1.TabIndex = 59
        trkyorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label87.AutoSize = True
        Label87.Location = New System.Drawing.Point(215, 223)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(49, 13)
        Label87.TabIndex = 58
        Label87.Text = "Result 2:"
        Label88.AutoSize = True
        Label88.Location = New System.Drawing.Point(145, 159)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(32, 13)
        Label88.TabIndex = 54
        Label88.Text = "S( r ):"
        srk.Location = New System.Drawing.Point(186, 156)
        srk.Name = "srk"
        srk.ReadOnly = True
        srk.Size = New System.Drawing.Size(100, 20)
        srk.TabIndex = 53
        Label89.AutoSize = True
        Label89.Location = New System.Drawing.Point(8, 221)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(49, 13)
        Label89.TabIndex = 57
        Label89.Text = "Result 1:"
        TextBox9.Location = New System.Drawing.Point(113, 111)
        TextBox9.Name = "TextBox9"
        TextBox9.ReadOnly = True
        TextBox9.Size = New System.Drawing.Size(219, 20)
        TextBox9.TabIndex = 51
        TextBox9.Text = "ρ ≠ ρ'"
        TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox10.Location = New System.Drawing.Point(113, 85)
        TextBox10.Name = "TextBox10"
        TextBox10.ReadOnly = True
        TextBox10.Size = New System.Drawing.Size(219, 20)
        TextBox10.TabIndex = 50
        TextBox10.Text = "ρ = ρ'"
        TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label91.AutoSize = True
        Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label91.Location = New System.Drawing.Point(77, 114)
        Label91.Name = "Label91"
        Label91.Size = New System.Drawing.Size(30, 13)
        Label91.TabIndex = 49
        Label91.Text = "H(a):"
        Label92.AutoSize = True
        Label92.Location = New System.Drawing.Point(74, 88)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(30, 13)
        Label92.TabIndex = 48
        Label92.Text = "H(0):"
        kktalfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        kktalfa.FormattingEnabled = True
        kktalfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        kktalfa.Location = New System.Drawing.Point(260, 20)
        kktalfa.Name = "kktalfa"
        kktalfa.Size = New System.Drawing.Size(121, 21)
        kktalfa.TabIndex = 45
        Label93.AutoSize = True
        Label93.Location = New System.Drawing.Point(101, 49)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(58, 13)
        Label93.TabIndex = 47
        Label93.Text = "Z(α/2;sd) :"
        Label94.AutoSize = True
        Label94.Location = New System.Drawing.Point(234, 23)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(20, 13)
        Label94.TabIndex = 44
        Label94.Text = "α :"
        kkttablo.Location = New System.Drawing.Point(165, 46)
        kkttablo.Name = "kkttablo"
        kkttablo.ReadOnly = True
        kkttablo.Size = New System.Drawing.Size(121, 20)
        kkttablo.TabIndex = 46
        GroupBox11.Controls.Add(Me.tryorum2)
        GroupBox11.Controls.Add(Me.Label79)
        GroupBox11.Controls.Add(Me.tr)
        GroupBox11.Controls.Add(Me.tryorum1)
        GroupBox11.Controls.Add(Me.Label80)
        GroupBox11.Controls.Add(Me.Label81)
        GroupBox11.Controls.Add(Me.sr)
        GroupBox11.Controls.Add(Me.Label82)
        GroupBox11.Controls.Add(Me.Label83)
        GroupBox11.Controls.Add(Me.TextBox7)
        GroupBox11.Controls.Add(Me.TextBox8)
        GroupBox11.Controls.Add(Me.Label84)
        GroupBox11.Controls.Add(Me.Label85)
        GroupBox11.Controls.Add(Me.ktalfa)
        GroupBox11.Controls.Add(Me.Label77)
        GroupBox11.Controls.Add(Me.Label78)
        GroupBox11.Controls.Add(Me.kttablo)
        GroupBox11.Location = New System.Drawing.Point(4, 4)
        GroupBox11.Name = "GroupBox11"
        GroupBox11.Size = New System.Drawing.Size(446, 327)
        GroupBox11.TabIndex = 29
        GroupBox11.TabStop = False
        GroupBox11.Text = "Correlation Test"
        tryorum2.BackColor = System.Drawing.Color.Ivory
        tryorum2.Location = New System.Drawing.Point(151, 290)
        tryorum2.Multiline = True
        tryorum2.Name = "tryorum2"
        tryorum2.ReadOnly = True
        tryorum2.Size = New System.Drawing.Size(184, 23)
        tryorum2.TabIndex = 43
        tryorum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label79.AutoSize = True
        Label79.Location = New System.Drawing.Point(161, 185)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(32, 13)
        Label79.TabIndex = 39
        Label79.Text = "T( r ):"
        tr.Location = New System.Drawing.Point(202, 182)
        tr.Name = "tr"
        tr.ReadOnly = True
        tr.Size = New System.Drawing.Size(100, 20)
        tr.TabIndex = 38
        tryorum1.BackColor = System.Drawing.Color.Ivory
        tryorum1.Location = New System.Drawing.Point(151, 219)
        tryorum1.Multiline = True
        tryorum1.Name = "tryorum1"
        tryorum1.ReadOnly = True
        tryorum1.Size = New System.Drawing.Size(184, 65)
        tryorum1.TabIndex = 42
        tryorum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label80.AutoSize = True
        Label80.Location = New System.Drawing.Point(96, 293)
        Label80.Name = "Label80"
        Label80.Size = New System.Drawing.Size(49, 13)
        Label80.TabIndex = 41
        Label80.Text = "Result 2:"
        Label81.AutoSize = True
        Label81.Location = New System.Drawing.Point(161, 159)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(32, 13)
        Label81.TabIndex = 37
        Label81.Text = "S( r ):"
        sr.Location = New System.Drawing.Point(202, 156)
        sr.Name = "sr"
        sr.ReadOnly = True
        sr.Size = New System.Drawing.Size(100, 20)
        sr.TabIndex = 36
        Label82.AutoSize = True
        Label82.Location = New System.Drawing.Point(96, 222)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(49, 13)
        Label82.TabIndex = 40
        Label82.Text = "Result 1:"
        Label83.AutoSize = True
        Label83.Location = New System.Drawing.Point(126, 137)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(196, 13)
        Label83.TabIndex = 35
        Label83.Text = "If t[α/2] ≤ T( r ) ≤ t[α/2] then accept H0!"
        TextBox7.Location = New System.Drawing.Point(129, 111)
        TextBox7.Name = "TextBox7"
        TextBox7.ReadOnly = True
        TextBox7.Size = New System.Drawing.Size(219, 20)
        TextBox7.TabIndex = 34
        TextBox7.Text = "ρ ≠ 0"
        TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        TextBox8.Location = New System.Drawing.Point(129, 85)
        TextBox8.Name = "TextBox8"
        TextBox8.ReadOnly = True
        TextBox8.Size = New System.Drawing.Size(219, 20)
        TextBox8.TabIndex = 33
        TextBox8.Text = "ρ = 0"
        TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label84.Location = New System.Drawing.Point(93, 114)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(30, 13)
        Label84.TabIndex = 32
        Label84.Text = "H(a):"
        Label85.AutoSize = True
        Label85.Location = New System.Drawing.Point(90, 88)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(30, 13)
        Label85.TabIndex = 31
        Label85.Text = "H(0):"
        ktalfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ktalfa.FormattingEnabled = True
        ktalfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        ktalfa.Location = New System.Drawing.Point(179, 19)
        ktalfa.Name = "ktalfa"
        ktalfa.Size = New System.Drawing.Size(121, 21)
        ktalfa.TabIndex = 26
        Label77.AutoSize = True
        Label77.Location = New System.Drawing.Point(115, 49)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(58, 13)
        Label77.TabIndex = 28
        Label77.Text = "T(α/2;sd) :"
        Label78.AutoSize = True
        Label78.Location = New System.Drawing.Point(153, 23)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(20, 13)
        Label78.TabIndex = 25
        Label78.Text = "α :"
        kttablo.Location = New System.Drawing.Point(179, 46)
        kttablo.Name = "kttablo"
        kttablo.ReadOnly = True
        kttablo.Size = New System.Drawing.Size(121, 20)
        kttablo.TabIndex = 27
        TabPage13.BackColor = System.Drawing.Color.Ivory
        TabPage13.Controls.Add(Me.Label113)
        TabPage13.Controls.Add(Me.GroupBox17)
        TabPage13.Controls.Add(Me.GroupBox18)
        TabPage13.Controls.Add(Me.gaTtablo)
        TabPage13.Controls.Add(Me.GroupBox19)
        TabPage13.Controls.Add(Me.gaTalfa)
        TabPage13.Controls.Add(Me.Label141)
        TabPage13.Location = New System.Drawing.Point(4, 22)
        TabPage13.Name = "TabPage13"
        TabPage13.Padding = New System.Windows.Forms.Padding(3)
        TabPage13.Size = New System.Drawing.Size(884, 334)
        TabPage13.TabIndex = 3
        TabPage13.Text = "Confidence Intervals"
        Label113.AutoSize = True
        Label113.Location = New System.Drawing.Point(337, 35)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(58, 13)
        Label113.TabIndex = 31
        Label113.Text = "T(α/2;sd) :"
        GroupBox17.Controls.Add(Me.gaY2b)
        GroupBox17.Controls.Add(Me.Label134)
        GroupBox17.Controls.Add(Me.Label129)
        GroupBox17.Controls.Add(Me.gaUSb)
        GroupBox17.Controls.Add(Me.gaB)
        GroupBox17.Controls.Add(Me.Label115)
        GroupBox17.Controls.Add(Me.gaASb)
        GroupBox17.Controls.Add(Me.Label116)
        GroupBox17.Controls.Add(Me.gaYb)
        GroupBox17.Controls.Add(Me.Label125)
        GroupBox17.Controls.Add(Me.gaSb)
        GroupBox17.Controls.Add(Me.Label126)
        GroupBox17.Location = New System.Drawing.Point(301, 60)
        GroupBox17.Name = "GroupBox17"
        GroupBox17.Size = New System.Drawing.Size(280, 269)
        GroupBox17.TabIndex = 27
        GroupBox17.TabStop = False
        GroupBox17.Text = "Confidence Interval for Parameter B"
        gaY2b.BackColor = System.Drawing.Color.Ivory
        gaY2b.Location = New System.Drawing.Point(75, 202)
        gaY2b.Multiline = True
        gaY2b.Name = "gaY2b"
        gaY2b.ReadOnly = True
        gaY2b.Size = New System.Drawing.Size(184, 51)
        gaY2b.TabIndex = 40
        gaY2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label134.AutoSize = True
        Label134.Location = New System.Drawing.Point(17, 205)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(49, 13)
        Label134.TabIndex = 39
        Label134.Text = "Result 2:"
        Label129.AutoSize = True
        Label129.Location = New System.Drawing.Point(87, 34)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(19, 13)
        Label129.TabIndex = 38
        Label129.Text = "b :"
        gaUSb.Location = New System.Drawing.Point(96, 130)
        gaUSb.Name = "gaUSb"
        gaUSb.ReadOnly = True
        gaUSb.Size = New System.Drawing.Size(163, 20)
        gaUSb.TabIndex = 44
        gaB.Location = New System.Drawing.Point(112, 31)
        gaB.Name = "gaB"
        gaB.ReadOnly = True
        gaB.Size = New System.Drawing.Size(100, 20)
        gaB.TabIndex = 37
        Label115.AutoSize = True
        Label115.Location = New System.Drawing.Point(14, 133)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(76, 13)
        Label115.TabIndex = 43
        Label115.Text = "Upper Bound :"
        gaASb.Location = New System.Drawing.Point(97, 104)
        gaASb.Name = "gaASb"
        gaASb.ReadOnly = True
        gaASb.Size = New System.Drawing.Size(163, 20)
        gaASb.TabIndex = 42
        Label116.AutoSize = True
        Label116.Location = New System.Drawing.Point(15, 107)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(76, 13)
        Label116.TabIndex = 41
        Label116.Text = "Lower Bound :"
        gaYb.BackColor = System.Drawing.Color.Ivory
        gaYb.Location = New System.Drawing.Point(75, 173)
        gaYb.Multiline = True
        gaYb.Name = "gaYb"
        gaYb.ReadOnly = True
        gaYb.Size = New System.Drawing.Size(184, 23)
        gaYb.TabIndex = 40
        gaYb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label125.AutoSize = True
        Label125.Location = New System.Drawing.Point(71, 60)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(35, 13)
        Label125.TabIndex = 36
        Label125.Text = "S( b ):"
        gaSb.Location = New System.Drawing.Point(112, 57)
        gaSb.Name = "gaSb"
        gaSb.ReadOnly = True
        gaSb.Size = New System.Drawing.Size(100, 20)
        gaSb.TabIndex = 35
        Label126.AutoSize = True
        Label126.Location = New System.Drawing.Point(17, 176)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(49, 13)
        Label126.TabIndex = 39
        Label126.Text = "Result 1:"
        GroupBox18.Controls.Add(Me.gaY2c)
        GroupBox18.Controls.Add(Me.Label135)
        GroupBox18.Controls.Add(Me.Label132)
        GroupBox18.Controls.Add(Me.gaUSc)
        GroupBox18.Controls.Add(Me.gaC)
        GroupBox18.Controls.Add(Me.Label127)
        GroupBox18.Controls.Add(Me.gaASc)
        GroupBox18.Controls.Add(Me.Label128)
        GroupBox18.Controls.Add(Me.gaYc)
        GroupBox18.Controls.Add(Me.Label130)
        GroupBox18.Controls.Add(Me.gaSc)
        GroupBox18.Controls.Add(Me.Label131)
        GroupBox18.Location = New System.Drawing.Point(597, 60)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Size = New System.Drawing.Size(280, 269)
        GroupBox18.TabIndex = 26
        GroupBox18.TabStop = False
        GroupBox18.Text = "Confidence Interval for Parameter C"
        GroupBox18.Visible = False
        gaY2c.BackColor = System.Drawing.Color.Ivory
        gaY2c.Location = New System.Drawing.Point(77, 202)
        gaY2c.Multiline = True
        gaY2c.Name = "gaY2c"
        gaY2c.ReadOnly = True
        gaY2c.Size = New System.Drawing.Size(184, 51)
        gaY2c.TabIndex = 46
        gaY2c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label135.AutoSize = True
        Label135.Location = New System.Drawing.Point(19, 205)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(49, 13)
        Label135.TabIndex = 45
        Label135.Text = "Result 2:"
        Label132.AutoSize = True
        Label132.Location = New System.Drawing.Point(92, 34)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(19, 13)
        Label132.TabIndex = 46
        Label132.Text = "c :"
        gaUSc.Location = New System.Drawing.Point(98, 130)
        gaUSc.Name = "gaUSc"
        gaUSc.ReadOnly = True
        gaUSc.Size = New System.Drawing.Size(163, 20)
        gaUSc.TabIndex = 54
        gaC.Location = New System.Drawing.Point(117, 31)
        gaC.Name = "gaC"
        gaC.ReadOnly = True
        gaC.Size = New System.Drawing.Size(100, 20)
        gaC.TabIndex = 45
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(16, 133)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(76, 13)
        Label127.TabIndex = 53
        Label127.Text = "Upper Bound :"
        gaASc.Location = New System.Drawing.Point(98, 104)
        gaASc.Name = "gaASc"
        gaASc.ReadOnly = True
        gaASc.Size = New System.Drawing.Size(163, 20)
        gaASc.TabIndex = 52
        Label128.AutoSize = True
        Label128.Location = New System.Drawing.Point(16, 107)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(76, 13)
        Label128.TabIndex = 51
        Label128.Text = "Lower Bound :"
        gaYc.BackColor = System.Drawing.Color.Ivory
        gaYc.Location = New System.Drawing.Point(77, 173)
        gaYc.Multiline = True
        gaYc.Name = "gaYc"
        gaYc.ReadOnly = True
        gaYc.Size = New System.Drawing.Size(184, 23)
        gaYc.TabIndex = 50
        gaYc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label130.AutoSize = True
        Label130.Location = New System.Drawing.Point(76, 60)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(35, 13)
        Label130.TabIndex = 46
        Label130.Text = "S( c ):"
        gaSc.Location = New System.Drawing.Point(117, 57)
        gaSc.Name = "gaSc"
        gaSc.ReadOnly = True
        gaSc.Size = New System.Drawing.Size(100, 20)
        gaSc.TabIndex = 45
        Label131.AutoSize = True
        Label131.Location = New System.Drawing.Point(19, 176)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(49, 13)
        Label131.TabIndex = 49
        Label131.Text = "Result 1:"
        gaTtablo.Location = New System.Drawing.Point(401, 32)
        gaTtablo.Name = "gaTtablo"
        gaTtablo.ReadOnly = True
        gaTtablo.Size = New System.Drawing.Size(121, 20)
        gaTtablo.TabIndex = 30
        GroupBox19.Controls.Add(Me.gaY2a)
        GroupBox19.Controls.Add(Me.Label133)
        GroupBox19.Controls.Add(Me.Label121)
        GroupBox19.Controls.Add(Me.gaA)
        GroupBox19.Controls.Add(Me.gaUSa)
        GroupBox19.Controls.Add(Me.Label124)
        GroupBox19.Controls.Add(Me.gaASa)
        GroupBox19.Controls.Add(Me.Label114)
        GroupBox19.Controls.Add(Me.gaYa)
        GroupBox19.Controls.Add(Me.Label136)
        GroupBox19.Controls.Add(Me.gaSa)
        GroupBox19.Controls.Add(Me.Label137)
        GroupBox19.Location = New System.Drawing.Point(8, 60)
        GroupBox19.Name = "GroupBox19"
        GroupBox19.Size = New System.Drawing.Size(280, 269)
        GroupBox19.TabIndex = 25
        GroupBox19.TabStop = False
        GroupBox19.Text = "Confidence Interval for Parameter A"
        gaY2a.BackColor = System.Drawing.Color.Ivory
        gaY2a.Location = New System.Drawing.Point(76, 202)
        gaY2a.Multiline = True
        gaY2a.Name = "gaY2a"
        gaY2a.ReadOnly = True
        gaY2a.Size = New System.Drawing.Size(184, 51)
        gaY2a.TabIndex = 38
        gaY2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label133.AutoSize = True
        Label133.Location = New System.Drawing.Point(18, 205)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(49, 13)
        Label133.TabIndex = 37
        Label133.Text = "Result 2:"
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(85, 34)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(19, 13)
        Label121.TabIndex = 36
        Label121.Text = "a :"
        gaA.Location = New System.Drawing.Point(110, 31)
        gaA.Name = "gaA"
        gaA.ReadOnly = True
        gaA.Size = New System.Drawing.Size(100, 20)
        gaA.TabIndex = 35
        gaUSa.Location = New System.Drawing.Point(88, 130)
        gaUSa.Name = "gaUSa"
        gaUSa.ReadOnly = True
        gaUSa.Size = New System.Drawing.Size(163, 20)
        gaUSa.TabIndex = 34
        Label124.AutoSize = True
        Label124.Location = New System.Drawing.Point(6, 133)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(76, 13)
        Label124.TabIndex = 33
        Label124.Text = "Upper Bound :"
        gaASa.Location = New System.Drawing.Point(90, 104)
        gaASa.Name = "gaASa"
        gaASa.ReadOnly = True
        gaASa.Size = New System.Drawing.Size(163, 20)
        gaASa.TabIndex = 32
        Label114.AutoSize = True
        Label114.Location = New System.Drawing.Point(8, 107)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(76, 13)
        Label114.TabIndex = 31
        Label114.Text = "Lower Bound :"
        gaYa.BackColor = System.Drawing.Color.Ivory
        gaYa.Location = New System.Drawing.Point(76, 173)
        gaYa.Multiline = True
        gaYa.Name = "gaYa"
        gaYa.ReadOnly = True
        gaYa.Size = New System.Drawing.Size(184, 23)
        gaYa.TabIndex = 30
        gaYa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Label136.AutoSize = True
        Label136.Location = New System.Drawing.Point(69, 60)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(35, 13)
        Label136.TabIndex = 20
        Label136.Text = "S( a ):"
        gaSa.Location = New System.Drawing.Point(110, 57)
        gaSa.Name = "gaSa"
        gaSa.ReadOnly = True
        gaSa.Size = New System.Drawing.Size(100, 20)
        gaSa.TabIndex = 19
        Label137.AutoSize = True
        Label137.Location = New System.Drawing.Point(18, 176)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(49, 13)
        Label137.TabIndex = 27
        Label137.Text = "Result 1:"
        gaTalfa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        gaTalfa.FormattingEnabled = True
        gaTalfa.Items.AddRange(New Object() {"0,1", "0,05", "0,025", "0,01", "0,005"})
        gaTalfa.Location = New System.Drawing.Point(401, 5)
        gaTalfa.Name = "gaTalfa"
        gaTalfa.Size = New System.Drawing.Size(121, 21)
        gaTalfa.TabIndex = 29
        Label141.AutoSize = True
        Label141.Location = New System.Drawing.Point(375, 8)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(20, 13)
        Label141.TabIndex = 28
        Label141.Text = "α :"
        TabPage16.BackColor = System.Drawing.Color.Ivory
        TabPage16.Controls.Add(Me.Chart1)
        TabPage16.Controls.Add(Me.Label160)
        TabPage16.Controls.Add(Me.beldenklem)
        TabPage16.Controls.Add(Me.Button11)
        TabPage16.Controls.Add(Me.TextBox4)
        TabPage16.Controls.Add(Me.Label159)
        TabPage16.Controls.Add(Me.TextBox3)
        TabPage16.Controls.Add(Me.Label158)
        TabPage16.Controls.Add(Me.belirtilenx)
        TabPage16.Controls.Add(Me.Label157)
        TabPage16.Controls.Add(Me.xgamodel)
        TabPage16.Controls.Add(Me.Label156)
        TabPage16.Location = New System.Drawing.Point(4, 22)
        TabPage16.Name = "TabPage16"
        TabPage16.Padding = New System.Windows.Forms.Padding(3)
        TabPage16.Size = New System.Drawing.Size(884, 334)
        TabPage16.TabIndex = 4
        TabPage16.Text = "Confidence Intervals for Specified X"
        Chart1.BackColor = System.Drawing.Color.Ivory
        Chart1.BorderlineColor = System.Drawing.Color.Ivory
        ChartArea2.BackColor = System.Drawing.Color.Ivory
        ChartArea2.Name = "ChartArea1"
        Chart1.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.Color.Ivory
        Legend2.Name = "Legend1"
        Chart1.Legends.Add(Legend2)
        Chart1.Location = New System.Drawing.Point(398, 21)
        Chart1.Name = "Chart1"
        Chart1.Size = New System.Drawing.Size(480, 300)
        Chart1.TabIndex = 11
        Chart1.Text = "Chart1"
        Label160.AutoSize = True
        Label160.Location = New System.Drawing.Point(42, 50)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(109, 13)
        Label160.TabIndex = 10
        Label160.Text = "(Linearized) Equation:"
        beldenklem.BackColor = System.Drawing.Color.Ivory
        beldenklem.Location = New System.Drawing.Point(157, 47)
        beldenklem.Multiline = True
        beldenklem.Name = "beldenklem"
        beldenklem.Size = New System.Drawing.Size(235, 52)
        beldenklem.TabIndex = 9
        Button11.Location = New System.Drawing.Point(303, 130)
        Button11.Name = "Button11"
        Button11.Size = New System.Drawing.Size(89, 23)
        Button11.TabIndex = 8
        Button11.Text = "Calculate"
        Button11.UseVisualStyleBackColor = True
        TextBox4.BackColor = System.Drawing.Color.Ivory
        TextBox4.Location = New System.Drawing.Point(157, 184)
        TextBox4.Name = "TextBox4"
        TextBox4.ReadOnly = True
        TextBox4.Size = New System.Drawing.Size(235, 20)
        TextBox4.TabIndex = 7
        Label159.AutoSize = True
        Label159.Location = New System.Drawing.Point(79, 187)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(73, 13)
        Label159.TabIndex = 6
        Label159.Text = "Upper Bound:"
        TextBox3.BackColor = System.Drawing.Color.Ivory
        TextBox3.Location = New System.Drawing.Point(157, 158)
        TextBox3.Name = "TextBox3"
        TextBox3.ReadOnly = True
        TextBox3.Size = New System.Drawing.Size(235, 20)
        TextBox3.TabIndex = 5
        Label158.AutoSize = True
    End Sub

End Class
