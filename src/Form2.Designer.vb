<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.duzveri = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Kaydet = New System.Windows.Forms.Button()
        Me.veridegistir = New System.Windows.Forms.Button()
        Me.kdegiskenilabel = New System.Windows.Forms.Label()
        Me.kdegiskenitext = New System.Windows.Forms.TextBox()
        Me.islemler = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.islemdegiskeni = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.duzdegisken = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.duzveri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(377, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(470, 143)
        Me.DataGridView1.TabIndex = 0
        '
        'duzveri
        '
        Me.duzveri.AllowUserToAddRows = False
        Me.duzveri.AllowUserToDeleteRows = False
        Me.duzveri.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.duzveri.Location = New System.Drawing.Point(377, 190)
        Me.duzveri.Name = "duzveri"
        Me.duzveri.ReadOnly = True
        Me.duzveri.Size = New System.Drawing.Size(470, 138)
        Me.duzveri.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Kaydet)
        Me.GroupBox1.Controls.Add(Me.veridegistir)
        Me.GroupBox1.Controls.Add(Me.kdegiskenilabel)
        Me.GroupBox1.Controls.Add(Me.kdegiskenitext)
        Me.GroupBox1.Controls.Add(Me.islemler)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.islemdegiskeni)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.duzdegisken)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 317)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Changing"
        '
        'Kaydet
        '
        Me.Kaydet.Location = New System.Drawing.Point(209, 288)
        Me.Kaydet.Name = "Kaydet"
        Me.Kaydet.Size = New System.Drawing.Size(121, 23)
        Me.Kaydet.TabIndex = 9
        Me.Kaydet.Text = "Save and Close"
        Me.Kaydet.UseVisualStyleBackColor = True
        '
        'veridegistir
        '
        Me.veridegistir.Location = New System.Drawing.Point(115, 174)
        Me.veridegistir.Name = "veridegistir"
        Me.veridegistir.Size = New System.Drawing.Size(121, 23)
        Me.veridegistir.TabIndex = 8
        Me.veridegistir.Text = "Calculate"
        Me.veridegistir.UseVisualStyleBackColor = True
        '
        'kdegiskenilabel
        '
        Me.kdegiskenilabel.AutoSize = True
        Me.kdegiskenilabel.Location = New System.Drawing.Point(79, 151)
        Me.kdegiskenilabel.Name = "kdegiskenilabel"
        Me.kdegiskenilabel.Size = New System.Drawing.Size(79, 13)
        Me.kdegiskenilabel.TabIndex = 7
        Me.kdegiskenilabel.Text = "Parameter ( k ):"
        Me.kdegiskenilabel.Visible = False
        '
        'kdegiskenitext
        '
        Me.kdegiskenitext.Location = New System.Drawing.Point(164, 148)
        Me.kdegiskenitext.Name = "kdegiskenitext"
        Me.kdegiskenitext.Size = New System.Drawing.Size(121, 20)
        Me.kdegiskenitext.TabIndex = 6
        Me.kdegiskenitext.Visible = False
        '
        'islemler
        '
        Me.islemler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.islemler.Enabled = False
        Me.islemler.FormattingEnabled = True
        Me.islemler.Items.AddRange(New Object() {"e ^ ( Data )", "ln ( Data )", "log[10] ( Data )", "10 ^ ( Data )", "variable ^ ( Data )", "sin ( Data )", "cos ( Data )", "tan ( Data )", "arcsin ( Data )", "arccos ( Data )", "arctan ( Data )", "sinh ( Data )", "cosh ( Data )", "tanh ( Data )", "| ( Data ) | ", "variable * ( Data )", "variable - ( Data )", "variable + ( Data )", "variable / ( Data )", "( Data ) - variable", "( Data ) / variable", "( Data ) ^ variable", "Round[variable] ( Data )"})
        Me.islemler.Location = New System.Drawing.Point(164, 120)
        Me.islemler.Name = "islemler"
        Me.islemler.Size = New System.Drawing.Size(121, 21)
        Me.islemler.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(102, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Operation:"
        '
        'islemdegiskeni
        '
        Me.islemdegiskeni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.islemdegiskeni.Enabled = False
        Me.islemdegiskeni.FormattingEnabled = True
        Me.islemdegiskeni.Location = New System.Drawing.Point(164, 93)
        Me.islemdegiskeni.Name = "islemdegiskeni"
        Me.islemdegiskeni.Size = New System.Drawing.Size(121, 21)
        Me.islemdegiskeni.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(110, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Variable:"
        '
        'duzdegisken
        '
        Me.duzdegisken.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.duzdegisken.FormattingEnabled = True
        Me.duzdegisken.Location = New System.Drawing.Point(164, 66)
        Me.duzdegisken.Name = "duzdegisken"
        Me.duzdegisken.Size = New System.Drawing.Size(121, 21)
        Me.duzdegisken.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(93, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Data Group:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(374, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Raw Data:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(374, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Changed Data:"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(860, 341)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.duzveri)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Data Changing"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.duzveri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents duzveri As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Kaydet As System.Windows.Forms.Button
    Friend WithEvents veridegistir As System.Windows.Forms.Button
    Friend WithEvents kdegiskenilabel As System.Windows.Forms.Label
    Friend WithEvents kdegiskenitext As System.Windows.Forms.TextBox
    Friend WithEvents islemler As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents islemdegiskeni As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents duzdegisken As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
