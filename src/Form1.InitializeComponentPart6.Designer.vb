Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'fdgv120
        '
        Me.fdgv120.Size = New System.Drawing.Size(10, 10)
        Me.fdgv120.TabIndex = 53
        '
        'SdDataGridViewTextBoxColumn18
        '
        Me.SdDataGridViewTextBoxColumn18.DataPropertyName = "sd"
        Me.SdDataGridViewTextBoxColumn18.HeaderText = "sd"
        Me.SdDataGridViewTextBoxColumn18.Name = "SdDataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "0,1"
        Me.DataGridViewTextBoxColumn93.HeaderText = "0,1"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "0,05"
        Me.DataGridViewTextBoxColumn94.HeaderText = "0,05"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "0,025"
        Me.DataGridViewTextBoxColumn95.HeaderText = "0,025"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "0,01"
        Me.DataGridViewTextBoxColumn96.HeaderText = "0,01"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "0,005"
        Me.DataGridViewTextBoxColumn97.HeaderText = "0,005"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'Ftable120BindingSource
        '
        Me.Ftable120BindingSource.DataMember = "ftable120"
        Me.Ftable120BindingSource.DataSource = Me._ftable3_120DataSet15
        '
        '_ftable3_120DataSet15
        '
        Me._ftable3_120DataSet15.DataSetName = "_ftable3_120DataSet15"
        Me._ftable3_120DataSet15.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ftable120TableAdapter
        '
        Me.Ftable120TableAdapter.ClearBeforeFill = True
        '
        'DataGridView5
        '
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Location = New System.Drawing.Point(940, 77)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(31, 26)
        Me.DataGridView5.TabIndex = 77
        '
        'DataGridView6
        '
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(986, 78)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(38, 33)
        Me.DataGridView6.TabIndex = 78
        '
        'DataGridView7
        '
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Location = New System.Drawing.Point(986, 118)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(38, 33)
        Me.DataGridView7.TabIndex = 79
        '
        'DataGridView8
        '
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Location = New System.Drawing.Point(991, 157)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(22, 27)
        Me.DataGridView8.TabIndex = 80
        '
        'dogrusalvd
        '
        Me.dogrusalvd.AutoSize = True
        Me.dogrusalvd.Location = New System.Drawing.Point(941, 336)
        Me.dogrusalvd.Name = "dogrusalvd"
        Me.dogrusalvd.Size = New System.Drawing.Size(90, 17)
        Me.dogrusalvd.TabIndex = 82
        Me.dogrusalvd.TabStop = True
        Me.dogrusalvd.Text = "RadioButton1"
        Me.dogrusalvd.UseVisualStyleBackColor = True
        '
        'cokluvd
        '
        Me.cokluvd.AutoSize = True
        Me.cokluvd.Location = New System.Drawing.Point(941, 359)
        Me.cokluvd.Name = "cokluvd"
        Me.cokluvd.Size = New System.Drawing.Size(90, 17)
        Me.cokluvd.TabIndex = 83
        Me.cokluvd.TabStop = True
        Me.cokluvd.Text = "RadioButton2"
        Me.cokluvd.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(920, 431)
        Me.Controls.Add(Me.cokluvd)
        Me.Controls.Add(Me.dogrusalvd)
        Me.Controls.Add(Me.DataGridView8)
        Me.Controls.Add(Me.DataGridView7)
        Me.Controls.Add(Me.DataGridView6)
        Me.Controls.Add(Me.DataGridView5)
        Me.Controls.Add(Me.fdgv120)
        Me.Controls.Add(Me.fdgv60)
        Me.Controls.Add(Me.fdgv40)
        Me.Controls.Add(Me.fdgv30)
        Me.Controls.Add(Me.fdgv24)
        Me.Controls.Add(Me.fdgv20)
        Me.Controls.Add(Me.fdgv15)
        Me.Controls.Add(Me.fdgv12)
        Me.Controls.Add(Me.fdgv10)
        Me.Controls.Add(Me.fdgv9)
        Me.Controls.Add(Me.fdgv8)
        Me.Controls.Add(Me.fdgv7)
        Me.Controls.Add(Me.fdgv6)
        Me.Controls.Add(Me.fdgv5)
        Me.Controls.Add(Me.fdgv4)
        Me.Controls.Add(Me.fdgv3)
        Me.Controls.Add(Me.fdgv2)
        Me.Controls.Add(Me.fdgv1)
        Me.Controls.Add(Me.GrafCiz)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BELMEVIA ®"
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.Grafik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.ttdgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TtableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TtableDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable8BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable9BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable10BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable12BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable15BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable20BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable24BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable30BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable40BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable60BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fdgv120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ftable120BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._ftable3_120DataSet15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
