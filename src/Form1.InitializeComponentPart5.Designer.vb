Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'Label158
        '
        Label158.Location = New System.Drawing.Point(78, 161)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(73, 13)
        Label158.TabIndex = 4
        Label158.Text = "Lower Bound:"
        '
        'belirtilenx
        '
        belirtilenx.BackColor = System.Drawing.Color.Ivory
        belirtilenx.Location = New System.Drawing.Point(157, 132)
        belirtilenx.Name = "belirtilenx"
        belirtilenx.Size = New System.Drawing.Size(140, 20)
        belirtilenx.TabIndex = 3
        '
        'Label157
        '
        Label157.AutoSize = True
        Label157.Location = New System.Drawing.Point(24, 135)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(128, 13)
        Label157.TabIndex = 2
        Label157.Text = "Please Enter the X Value:"
        '
        'xgamodel
        '
        xgamodel.Location = New System.Drawing.Point(157, 21)
        xgamodel.Name = "xgamodel"
        xgamodel.ReadOnly = True
        xgamodel.Size = New System.Drawing.Size(235, 20)
        xgamodel.TabIndex = 1
        '
        'Label156
        '
        Label156.AutoSize = True
        Label156.Location = New System.Drawing.Point(79, 24)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(72, 13)
        Label156.TabIndex = 0
        Label156.Text = "Active Model:"
        '
        'TabPage17
        '
        TabPage17.BackColor = System.Drawing.Color.Ivory
        TabPage17.Controls.Add(Chart2)
        TabPage17.Controls.Add(Label161)
        TabPage17.Controls.Add(beltdenklem)
        TabPage17.Controls.Add(Button12)
        TabPage17.Controls.Add(TextBox6)
        TabPage17.Controls.Add(Label162)
        TabPage17.Controls.Add(TextBox11)
        TabPage17.Controls.Add(Label163)
        TabPage17.Controls.Add(belirtilentx)
        TabPage17.Controls.Add(Label164)
        TabPage17.Controls.Add(xtamodel)
        TabPage17.Controls.Add(Label165)
        TabPage17.Location = New System.Drawing.Point(4, 22)
        TabPage17.Name = "TabPage17"
        TabPage17.Padding = New System.Windows.Forms.Padding(3)
        TabPage17.Size = New System.Drawing.Size(884, 334)
        TabPage17.TabIndex = 5
        TabPage17.Text = "Prediction Intervals for Specified X"
        '
        'Chart2
        '
        Chart2.BackColor = System.Drawing.Color.Ivory
        Chart2.BorderlineColor = System.Drawing.Color.Ivory
        ChartArea2.BackColor = System.Drawing.Color.Ivory
        ChartArea2.Name = "ChartArea1"
        Chart2.ChartAreas.Add(ChartArea2)
        Legend2.BackColor = System.Drawing.Color.Ivory
        Legend2.Name = "Legend1"
        Chart2.Legends.Add(Legend2)
        Chart2.Location = New System.Drawing.Point(398, 21)
        Chart2.Name = "Chart2"
        Chart2.Size = New System.Drawing.Size(480, 300)
        Chart2.TabIndex = 23
        Chart2.Text = "Chart2"
        '
        'Label161
        '
        Label161.AutoSize = True
        Label161.Location = New System.Drawing.Point(42, 50)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(109, 13)
        Label161.TabIndex = 22
        Label161.Text = "(Linearized) Equation:"
        '
        'beltdenklem
        '
        beltdenklem.BackColor = System.Drawing.Color.Ivory
        beltdenklem.Location = New System.Drawing.Point(157, 47)
        beltdenklem.Multiline = True
        beltdenklem.Name = "beltdenklem"
        beltdenklem.Size = New System.Drawing.Size(235, 52)
        beltdenklem.TabIndex = 21
        '
        'Button12
        '
        Button12.Location = New System.Drawing.Point(303, 130)
        Button12.Name = "Button12"
        Button12.Size = New System.Drawing.Size(89, 23)
        Button12.TabIndex = 20
        Button12.Text = "Hesapla"
        Button12.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        TextBox6.BackColor = System.Drawing.Color.Ivory
        TextBox6.Location = New System.Drawing.Point(157, 184)
        TextBox6.Name = "TextBox6"
        TextBox6.ReadOnly = True
        TextBox6.Size = New System.Drawing.Size(235, 20)
        TextBox6.TabIndex = 19
        '
        'Label162
        '
        Label162.AutoSize = True
        Label162.Location = New System.Drawing.Point(78, 187)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(73, 13)
        Label162.TabIndex = 18
        Label162.Text = "Upper Bound:"
        '
        'TextBox11
        '
        TextBox11.BackColor = System.Drawing.Color.Ivory
        TextBox11.Location = New System.Drawing.Point(157, 158)
        TextBox11.Name = "TextBox11"
        TextBox11.ReadOnly = True
        TextBox11.Size = New System.Drawing.Size(235, 20)
        TextBox11.TabIndex = 17
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Location = New System.Drawing.Point(78, 161)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(73, 13)
        Label163.TabIndex = 16
        Label163.Text = "Lower Bound:"
        '
        'belirtilentx
        '
        belirtilentx.BackColor = System.Drawing.Color.Ivory
        belirtilentx.Location = New System.Drawing.Point(157, 132)
        belirtilentx.Name = "belirtilentx"
        belirtilentx.Size = New System.Drawing.Size(140, 20)
        belirtilentx.TabIndex = 15
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Location = New System.Drawing.Point(23, 135)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(128, 13)
        Label164.TabIndex = 14
        Label164.Text = "Please Enter the X Value:"
        '
        'xtamodel
        '
        xtamodel.Location = New System.Drawing.Point(157, 21)
        xtamodel.Name = "xtamodel"
        xtamodel.ReadOnly = True
        xtamodel.Size = New System.Drawing.Size(235, 20)
        xtamodel.TabIndex = 13
        '
        'Label165
        '
        Label165.AutoSize = True
        Label165.Location = New System.Drawing.Point(79, 24)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(72, 13)
        Label165.TabIndex = 12
        Label165.Text = "Active Model:"
        '
        'TabPage4
        '
        TabPage4.Controls.Add(LinkLabel1)
        TabPage4.Controls.Add(Label166)
        TabPage4.Controls.Add(PictureBox1)
        TabPage4.Controls.Add(Button8)
        TabPage4.Controls.Add(Label31)
        TabPage4.Controls.Add(lisansbitis)
        TabPage4.Controls.Add(Label30)
        TabPage4.Controls.Add(lisanssuresi)
        TabPage4.Controls.Add(Label29)
        TabPage4.Controls.Add(lisanssahibi)
        TabPage4.Controls.Add(Label28)
        TabPage4.Controls.Add(lisansturu)
        TabPage4.Controls.Add(lisansgir)
        TabPage4.Controls.Add(RichTextBox1)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(907, 372)
        TabPage4.TabIndex = 3
        TabPage4.Text = "About"
        TabPage4.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        LinkLabel1.AutoSize = True
        LinkLabel1.Location = New System.Drawing.Point(853, 353)
        LinkLabel1.Name = "LinkLabel1"
        LinkLabel1.Size = New System.Drawing.Size(51, 13)
        LinkLabel1.TabIndex = 40
        LinkLabel1.TabStop = True
        LinkLabel1.Text = "Web Site"
        '
        'Label166
        '
        Label166.AutoSize = True
        Label166.Location = New System.Drawing.Point(714, 209)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(182, 13)
        Label166.TabIndex = 39
        Label166.Text = "DORSAVO ® Version: Y1D210H19"
        '
        'PictureBox1
        '
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        PictureBox1.Location = New System.Drawing.Point(701, 6)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(200, 200)
        PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 38
        PictureBox1.TabStop = False
        '
        'Button8
        '
        Button8.Location = New System.Drawing.Point(127, 6)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(107, 23)
        Button8.TabIndex = 37
        Button8.Text = "Contact Form"
        Button8.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(6, 130)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(104, 13)
        Label31.TabIndex = 11
        Label31.Text = "License Expiry Date:"
        '
        'lisansbitis
        '
        lisansbitis.Location = New System.Drawing.Point(116, 127)
        lisansbitis.Name = "lisansbitis"
        lisansbitis.ReadOnly = True
        lisansbitis.Size = New System.Drawing.Size(171, 20)
        lisansbitis.TabIndex = 10
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(6, 104)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(91, 13)
        Label30.TabIndex = 9
        Label30.Text = "Licence Duration:"
        '
        'lisanssuresi
        '
        lisanssuresi.Location = New System.Drawing.Point(116, 101)
        lisanssuresi.Name = "lisanssuresi"
        lisanssuresi.ReadOnly = True
        lisanssuresi.Size = New System.Drawing.Size(171, 20)
        lisanssuresi.TabIndex = 8
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(6, 78)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(82, 13)
        Label29.TabIndex = 7
        Label29.Text = "Licence Owner:"
        '
        'lisanssahibi
        '
        lisanssahibi.Location = New System.Drawing.Point(116, 75)
        lisanssahibi.Name = "lisanssahibi"
        lisanssahibi.ReadOnly = True
        lisanssahibi.Size = New System.Drawing.Size(171, 20)
        lisanssahibi.TabIndex = 6
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(6, 52)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(75, 13)
        Label28.TabIndex = 5
        Label28.Text = "Licence Type:"
        '
        'lisansturu
        '
        lisansturu.Location = New System.Drawing.Point(116, 49)
        lisansturu.Name = "lisansturu"
        lisansturu.ReadOnly = True
        lisansturu.Size = New System.Drawing.Size(171, 20)
        lisansturu.TabIndex = 4
        '
        'lisansgir
        '
        lisansgir.Location = New System.Drawing.Point(6, 6)
        lisansgir.Name = "lisansgir"
        lisansgir.Size = New System.Drawing.Size(115, 23)
        lisansgir.TabIndex = 3
        lisansgir.Text = "Licence Entry"
        lisansgir.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        RichTextBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        RichTextBox1.ForeColor = System.Drawing.SystemColors.WindowFrame
        RichTextBox1.Location = New System.Drawing.Point(6, 253)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        RichTextBox1.Size = New System.Drawing.Size(461, 113)
        RichTextBox1.TabIndex = 2
        RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'GrafCiz
        '
        GrafCiz.Location = New System.Drawing.Point(932, 414)
        GrafCiz.Name = "GrafCiz"
        GrafCiz.Size = New System.Drawing.Size(10, 10)
        GrafCiz.TabIndex = 1
        GrafCiz.Text = "Grafik Çiz"
        GrafCiz.UseVisualStyleBackColor = True
        GrafCiz.Visible = False
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(750, 414)
        Label39.Name = "Label39"
        Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label39.Size = New System.Drawing.Size(26, 13)
        Label39.TabIndex = 37
        Label39.Text = "Day"
        '
        'fdgv1
        '
        Me.fdgv1.AutoGenerateColumns = False
        Me.fdgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.fdgv1.DataSource = Me.Ftable1BindingSource
        Me.fdgv1.Location = New System.Drawing.Point(941, 125)
        Me.fdgv1.Name = "fdgv1"
        Me.fdgv1.Size = New System.Drawing.Size(10, 10)
        Me.fdgv1.TabIndex = 18
        '
        'SdDataGridViewTextBoxColumn
        '
        Me.SdDataGridViewTextBoxColumn.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn.Name = "SdDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn2.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn3.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn4.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn5.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Ftable1BindingSource
        '
        Me.Ftable1BindingSource.DataMember = "ftable1"
        Me.Ftable1BindingSource.DataSource = Me.Ftable1DataSet
        '
        'Ftable1DataSet
        '
        Me.Ftable1DataSet.DataSetName = "ftable1DataSet"
        Me.Ftable1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fdgv2
        '
        Me.fdgv2.AutoGenerateColumns = False
        Me.fdgv2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.fdgv2.DataSource = Me.Ftable2BindingSource
        Me.fdgv2.Location = New System.Drawing.Point(941, 141)
        Me.fdgv2.Name = "fdgv2"
        Me.fdgv2.Size = New System.Drawing.Size(10, 10)
        Me.fdgv2.TabIndex = 19
        '
        'SdDataGridViewTextBoxColumn1
        '
        Me.SdDataGridViewTextBoxColumn1.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn1.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn1.Name = "SdDataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn7.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn8.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn9.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn10.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'Ftable2BindingSource
        '
        Me.Ftable2BindingSource.DataMember = "ftable2"
        Me.Ftable2BindingSource.DataSource = Me.Ftable2DataSet
        '
        'Ftable2DataSet
        '
        Me.Ftable2DataSet.DataSetName = "ftable2DataSet"
        Me.Ftable2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable1TableAdapter
        '
        Me.Ftable1TableAdapter.ClearBeforeFill = True
        '
        'Ftable2TableAdapter
        '
        Me.Ftable2TableAdapter.ClearBeforeFill = True
        '
        'TtableTableAdapter
        '
        Me.TtableTableAdapter.ClearBeforeFill = True
        '
        'fdgv3
        '
        Me.fdgv3.AutoGenerateColumns = False
        Me.fdgv3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.fdgv3.DataSource = Me.Ftable3BindingSource
        Me.fdgv3.Location = New System.Drawing.Point(941, 157)
        Me.fdgv3.Name = "fdgv3"
        Me.fdgv3.Size = New System.Drawing.Size(10, 10)
        Me.fdgv3.TabIndex = 38
        '
        'SdDataGridViewTextBoxColumn3
        '
        Me.SdDataGridViewTextBoxColumn3.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn3.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn3.Name = "SdDataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn19.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn20.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn21.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn22.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'Ftable3BindingSource
        '
        Me.Ftable3BindingSource.DataMember = "ftable3"
        Me.Ftable3BindingSource.DataSource = Me._ftable3_120DataSet
        '
        '_ftable3_120DataSet
        '
        Me._ftable3_120DataSet.DataSetName = "_ftable3_120DataSet"
        Me._ftable3_120DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable3TableAdapter
        '
        Me.Ftable3TableAdapter.ClearBeforeFill = True
        '
        'fdgv4
        '
        Me.fdgv4.AutoGenerateColumns = False
        Me.fdgv4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.fdgv4.DataSource = Me.Ftable4BindingSource
        Me.fdgv4.Location = New System.Drawing.Point(941, 174)
        Me.fdgv4.Name = "fdgv4"
        Me.fdgv4.Size = New System.Drawing.Size(10, 10)
        Me.fdgv4.TabIndex = 39
        '
        'SdDataGridViewTextBoxColumn4
        '
        Me.SdDataGridViewTextBoxColumn4.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn4.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn4.Name = "SdDataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn24.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn25.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn26.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn27.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'Ftable4BindingSource
        '
        Me.Ftable4BindingSource.DataMember = "ftable4"
        Me.Ftable4BindingSource.DataSource = Me._ftable3_120DataSet1
        '
        '_ftable3_120DataSet1
        '
        Me._ftable3_120DataSet1.DataSetName = "_ftable3_120DataSet1"
        Me._ftable3_120DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable4TableAdapter
        '
        Me.Ftable4TableAdapter.ClearBeforeFill = True
        '
        'fdgv5
        '
        Me.fdgv5.AutoGenerateColumns = False
        Me.fdgv5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.fdgv5.DataSource = Me.Ftable5BindingSource
        Me.fdgv5.Location = New System.Drawing.Point(941, 190)
        Me.fdgv5.Name = "fdgv5"
        Me.fdgv5.Size = New System.Drawing.Size(10, 10)
        Me.fdgv5.TabIndex = 40
        '
        'SdDataGridViewTextBoxColumn5
        '
        Me.SdDataGridViewTextBoxColumn5.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn5.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn5.Name = "SdDataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn28.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn29.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn30.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn31.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn32.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'Ftable5BindingSource
        '
        Me.Ftable5BindingSource.DataMember = "ftable5"
        Me.Ftable5BindingSource.DataSource = Me._ftable3_120DataSet2
        '
        '_ftable3_120DataSet2
        '
        Me._ftable3_120DataSet2.DataSetName = "_ftable3_120DataSet2"
        Me._ftable3_120DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable5TableAdapter
        '
        Me.Ftable5TableAdapter.ClearBeforeFill = True
        '
        'fdgv6
        '
        Me.fdgv6.AutoGenerateColumns = False
        Me.fdgv6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.fdgv6.DataSource = Me.Ftable6BindingSource
        Me.fdgv6.Location = New System.Drawing.Point(941, 207)
        Me.fdgv6.Name = "fdgv6"
        Me.fdgv6.Size = New System.Drawing.Size(10, 10)
        Me.fdgv6.TabIndex = 41
        '
        'SdDataGridViewTextBoxColumn6
        '
        Me.SdDataGridViewTextBoxColumn6.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn6.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn6.Name = "SdDataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn33.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn34.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn35.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn36.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn37.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'Ftable6BindingSource
        '
        Me.Ftable6BindingSource.DataMember = "ftable6"
        Me.Ftable6BindingSource.DataSource = Me._ftable3_120DataSet3
        '
        '_ftable3_120DataSet3
        '
        Me._ftable3_120DataSet3.DataSetName = "_ftable3_120DataSet3"
        Me._ftable3_120DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable6TableAdapter
        '
        Me.Ftable6TableAdapter.ClearBeforeFill = True
        '
        'fdgv7
        '
        Me.fdgv7.AutoGenerateColumns = False
        Me.fdgv7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42})
        Me.fdgv7.DataSource = Me.Ftable7BindingSource
        Me.fdgv7.Location = New System.Drawing.Point(941, 223)
        Me.fdgv7.Name = "fdgv7"
        Me.fdgv7.Size = New System.Drawing.Size(10, 10)
        Me.fdgv7.TabIndex = 42
        '
        'SdDataGridViewTextBoxColumn7
        '
        Me.SdDataGridViewTextBoxColumn7.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn7.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn7.Name = "SdDataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn38.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn39.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn40.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn41.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn42.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'Ftable7BindingSource
        '
        Me.Ftable7BindingSource.DataMember = "ftable7"
        Me.Ftable7BindingSource.DataSource = Me._ftable3_120DataSet4
        '
        '_ftable3_120DataSet4
        '
        Me._ftable3_120DataSet4.DataSetName = "_ftable3_120DataSet4"
        Me._ftable3_120DataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable7TableAdapter
        '
        Me.Ftable7TableAdapter.ClearBeforeFill = True
        '
        'fdgv8
        '
        Me.fdgv8.AutoGenerateColumns = False
        Me.fdgv8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.fdgv8.DataSource = Me.Ftable8BindingSource
        Me.fdgv8.Location = New System.Drawing.Point(941, 240)
        Me.fdgv8.Name = "fdgv8"
        Me.fdgv8.Size = New System.Drawing.Size(10, 10)
        Me.fdgv8.TabIndex = 43
        '
        'SdDataGridViewTextBoxColumn8
        '
        Me.SdDataGridViewTextBoxColumn8.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn8.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn8.Name = "SdDataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn43.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn44.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn45.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn46.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn47.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'Ftable8BindingSource
        '
        Me.Ftable8BindingSource.DataMember = "ftable8"
        Me.Ftable8BindingSource.DataSource = Me._ftable3_120DataSet5
        '
        '_ftable3_120DataSet5
        '
        Me._ftable3_120DataSet5.DataSetName = "_ftable3_120DataSet5"
        Me._ftable3_120DataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable8TableAdapter
        '
        Me.Ftable8TableAdapter.ClearBeforeFill = True
        '
        'fdgv9
        '
        Me.fdgv9.AutoGenerateColumns = False
        Me.fdgv9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52})
        Me.fdgv9.DataSource = Me.Ftable9BindingSource
        Me.fdgv9.Location = New System.Drawing.Point(941, 257)
        Me.fdgv9.Name = "fdgv9"
        Me.fdgv9.Size = New System.Drawing.Size(10, 10)
        Me.fdgv9.TabIndex = 44
        '
        'SdDataGridViewTextBoxColumn9
        '
        Me.SdDataGridViewTextBoxColumn9.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn9.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn9.Name = "SdDataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn48.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn49.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn50.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn51.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn52.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'Ftable9BindingSource
        '
        Me.Ftable9BindingSource.DataMember = "ftable9"
        Me.Ftable9BindingSource.DataSource = Me._ftable3_120DataSet6
        '
        '_ftable3_120DataSet6
        '
        Me._ftable3_120DataSet6.DataSetName = "_ftable3_120DataSet6"
        Me._ftable3_120DataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable9TableAdapter
        '
        Me.Ftable9TableAdapter.ClearBeforeFill = True
        '
        'fdgv10
        '
        Me.fdgv10.AutoGenerateColumns = False
        Me.fdgv10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57})
        Me.fdgv10.DataSource = Me.Ftable10BindingSource
        Me.fdgv10.Location = New System.Drawing.Point(941, 274)
        Me.fdgv10.Name = "fdgv10"
        Me.fdgv10.Size = New System.Drawing.Size(10, 10)
        Me.fdgv10.TabIndex = 45
        '
        'SdDataGridViewTextBoxColumn10
        '
        Me.SdDataGridViewTextBoxColumn10.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn10.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn10.Name = "SdDataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn53.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn54.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn55.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn56.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn57.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'Ftable10BindingSource
        '
        Me.Ftable10BindingSource.DataMember = "ftable10"
        Me.Ftable10BindingSource.DataSource = Me._ftable3_120DataSet7
        '
        '_ftable3_120DataSet7
        '
        Me._ftable3_120DataSet7.DataSetName = "_ftable3_120DataSet7"
        Me._ftable3_120DataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable10TableAdapter
        '
        Me.Ftable10TableAdapter.ClearBeforeFill = True
        '
        'fdgv12
        '
        Me.fdgv12.AutoGenerateColumns = False
        Me.fdgv12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62})
        Me.fdgv12.DataSource = Me.Ftable12BindingSource
        Me.fdgv12.Location = New System.Drawing.Point(957, 125)
        Me.fdgv12.Name = "fdgv12"
        Me.fdgv12.Size = New System.Drawing.Size(10, 10)
        Me.fdgv12.TabIndex = 46
        '
        'SdDataGridViewTextBoxColumn11
        '
        Me.SdDataGridViewTextBoxColumn11.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn11.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn11.Name = "SdDataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn58.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn59.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn60.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn61.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn62.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'Ftable12BindingSource
        '
        Me.Ftable12BindingSource.DataMember = "ftable12"
        Me.Ftable12BindingSource.DataSource = Me._ftable3_120DataSet8
        '
        '_ftable3_120DataSet8
        '
        Me._ftable3_120DataSet8.DataSetName = "_ftable3_120DataSet8"
        Me._ftable3_120DataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable12TableAdapter
        '
        Me.Ftable12TableAdapter.ClearBeforeFill = True
        '
        'fdgv15
        '
        Me.fdgv15.AutoGenerateColumns = False
        Me.fdgv15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67})
        Me.fdgv15.DataSource = Me.Ftable15BindingSource
        Me.fdgv15.Location = New System.Drawing.Point(957, 141)
        Me.fdgv15.Name = "fdgv15"
        Me.fdgv15.Size = New System.Drawing.Size(10, 10)
        Me.fdgv15.TabIndex = 47
        '
        'SdDataGridViewTextBoxColumn12
        '
        Me.SdDataGridViewTextBoxColumn12.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn12.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn12.Name = "SdDataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn63.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn64.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn65.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn66.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn67.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'Ftable15BindingSource
        '
        Me.Ftable15BindingSource.DataMember = "ftable15"
        Me.Ftable15BindingSource.DataSource = Me._ftable3_120DataSet9
        '
        '_ftable3_120DataSet9
        '
        Me._ftable3_120DataSet9.DataSetName = "_ftable3_120DataSet9"
        Me._ftable3_120DataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable15TableAdapter
        '
        Me.Ftable15TableAdapter.ClearBeforeFill = True
        '
        'fdgv20
        '
        Me.fdgv20.AutoGenerateColumns = False
        Me.fdgv20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72})
        Me.fdgv20.DataSource = Me.Ftable20BindingSource
        Me.fdgv20.Location = New System.Drawing.Point(957, 157)
        Me.fdgv20.Name = "fdgv20"
        Me.fdgv20.Size = New System.Drawing.Size(10, 10)
        Me.fdgv20.TabIndex = 48
        '
        'SdDataGridViewTextBoxColumn13
        '
        Me.SdDataGridViewTextBoxColumn13.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn13.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn13.Name = "SdDataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn68.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn69.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn70.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn71.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn72.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'Ftable20BindingSource
        '
        Me.Ftable20BindingSource.DataMember = "ftable20"
        Me.Ftable20BindingSource.DataSource = Me._ftable3_120DataSet10
        '
        '_ftable3_120DataSet10
        '
        Me._ftable3_120DataSet10.DataSetName = "_ftable3_120DataSet10"
        Me._ftable3_120DataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable20TableAdapter
        '
        Me.Ftable20TableAdapter.ClearBeforeFill = True
        '
        'fdgv24
        '
        Me.fdgv24.AutoGenerateColumns = False
        Me.fdgv24.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv24.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77})
        Me.fdgv24.DataSource = Me.Ftable24BindingSource
        Me.fdgv24.Location = New System.Drawing.Point(957, 174)
        Me.fdgv24.Name = "fdgv24"
        Me.fdgv24.Size = New System.Drawing.Size(10, 10)
        Me.fdgv24.TabIndex = 49
        '
        'SdDataGridViewTextBoxColumn14
        '
        Me.SdDataGridViewTextBoxColumn14.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn14.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn14.Name = "SdDataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn73.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn74.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn75.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn76.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn77.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'Ftable24BindingSource
        '
        Me.Ftable24BindingSource.DataMember = "ftable24"
        Me.Ftable24BindingSource.DataSource = Me._ftable3_120DataSet11
        '
        '_ftable3_120DataSet11
        '
        Me._ftable3_120DataSet11.DataSetName = "_ftable3_120DataSet11"
        Me._ftable3_120DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable24TableAdapter
        '
        Me.Ftable24TableAdapter.ClearBeforeFill = True
        '
        'fdgv30
        '
        Me.fdgv30.AutoGenerateColumns = False
        Me.fdgv30.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv30.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82})
        Me.fdgv30.DataSource = Me.Ftable30BindingSource
        Me.fdgv30.Location = New System.Drawing.Point(957, 190)
        Me.fdgv30.Name = "fdgv30"
        Me.fdgv30.Size = New System.Drawing.Size(10, 10)
        Me.fdgv30.TabIndex = 50
        '
        'SdDataGridViewTextBoxColumn15
        '
        Me.SdDataGridViewTextBoxColumn15.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn15.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn15.Name = "SdDataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn78.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn79.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn80.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn81.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn82.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'Ftable30BindingSource
        '
        Me.Ftable30BindingSource.DataMember = "ftable30"
        Me.Ftable30BindingSource.DataSource = Me._ftable3_120DataSet12
        '
        '_ftable3_120DataSet12
        '
        Me._ftable3_120DataSet12.DataSetName = "_ftable3_120DataSet12"
        Me._ftable3_120DataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable30TableAdapter
        '
        Me.Ftable30TableAdapter.ClearBeforeFill = True
        '
        'fdgv40
        '
        Me.fdgv40.AutoGenerateColumns = False
        Me.fdgv40.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv40.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87})
        Me.fdgv40.DataSource = Me.Ftable40BindingSource
        Me.fdgv40.Location = New System.Drawing.Point(957, 207)
        Me.fdgv40.Name = "fdgv40"
        Me.fdgv40.Size = New System.Drawing.Size(10, 10)
        Me.fdgv40.TabIndex = 51
        '
        'SdDataGridViewTextBoxColumn16
        '
        Me.SdDataGridViewTextBoxColumn16.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn16.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn16.Name = "SdDataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn83.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn84.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn85.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn86.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn87.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'Ftable40BindingSource
        '
        Me.Ftable40BindingSource.DataMember = "ftable40"
        Me.Ftable40BindingSource.DataSource = Me._ftable3_120DataSet13
        '
        '_ftable3_120DataSet13
        '
        Me._ftable3_120DataSet13.DataSetName = "_ftable3_120DataSet13"
        Me._ftable3_120DataSet13.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable40TableAdapter
        '
        Me.Ftable40TableAdapter.ClearBeforeFill = True
        '
        'fdgv60
        '
        Me.fdgv60.AutoGenerateColumns = False
        Me.fdgv60.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv60.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92})
        Me.fdgv60.DataSource = Me.Ftable60BindingSource
        Me.fdgv60.Location = New System.Drawing.Point(957, 223)
        Me.fdgv60.Name = "fdgv60"
        Me.fdgv60.Size = New System.Drawing.Size(10, 10)
        Me.fdgv60.TabIndex = 52
        '
        'SdDataGridViewTextBoxColumn17
        '
        Me.SdDataGridViewTextBoxColumn17.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn17.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn17.Name = "SdDataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn88.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn89.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn90.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn91.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn92.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'Ftable60BindingSource
        '
        Me.Ftable60BindingSource.DataMember = "ftable60"
        Me.Ftable60BindingSource.DataSource = Me._ftable3_120DataSet14
        '
        '_ftable3_120DataSet14
        '
        Me._ftable3_120DataSet14.DataSetName = "_ftable3_120DataSet14"
        Me._ftable3_120DataSet14.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable60TableAdapter
        '
        Me.Ftable60TableAdapter.ClearBeforeFill = True
        '
        'fdgv120
        '
        Me.fdgv120.AutoGenerateColumns = False
        Me.fdgv120.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.fdgv120.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SdDataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97})
        Me.fdgv120.DataSource = Me.Ftable120BindingSource
        Me.fdgv120.Location = New System.Drawing.Point(957, 240)
        Me.fdgv120.Name = "fdgv120"
    End Sub

End Class
