<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        AddHandler Application.ThreadException, Sub(s, e) If New ThreadExceptionDialog(e.Exception).ShowDialog() = DialogResult.Abort Then Application.Exit()
        InitializeComponent()
    End Sub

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
        Me.components = New System.ComponentModel.Container()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.n = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.xkare = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ykare = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sadey = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sadex = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.yort = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.xort = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Temelistatistik = New System.Windows.Forms.Button()
        Me.ossapmay = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ossapmax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ssapmay = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ssapmax = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.enby = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.enky = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.enkx = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.xy = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.drb = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RegDenk = New System.Windows.Forms.Button()
        Me.dra = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.drrkare = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.drr = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.drdenklem = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.drrkareyorum = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ytahmin = New System.Windows.Forms.Button()
        Me.xtahmin = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ustel = New System.Windows.Forms.RadioButton()
        Me.kuv = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ryt = New System.Windows.Forms.Button()
        Me.rxt = New System.Windows.Forms.Button()
        Me.rrkareyorum = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.rd = New System.Windows.Forms.TextBox()
        Me.rrkare = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.rr = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.rb = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.rh = New System.Windows.Forms.Button()
        Me.ra = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.eniyi = New System.Windows.Forms.RadioButton()
        Me.karesel = New System.Windows.Forms.RadioButton()
        Me.mmk = New System.Windows.Forms.RadioButton()
        Me.isik = New System.Windows.Forms.RadioButton()
        Me.hiper = New System.Windows.Forms.RadioButton()
        Me.karskare = New System.Windows.Forms.RadioButton()
        Me.kars = New System.Windows.Forms.RadioButton()
        Me.thoerl = New System.Windows.Forms.RadioButton()
        Me.hoerl = New System.Windows.Forms.RadioButton()
        Me.kok = New System.Windows.Forms.RadioButton()
        Me.tgeo = New System.Windows.Forms.RadioButton()
        Me.geo = New System.Windows.Forms.RadioButton()
        Me.tkuv = New System.Windows.Forms.RadioButton()
        Me.buhar = New System.Windows.Forms.RadioButton()
        Me.tlog = New System.Windows.Forms.RadioButton()
        Me.log = New System.Windows.Forms.RadioButton()
        Me.tustel = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Grafik = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.rc = New System.Windows.Forms.TextBox()
        Me.c = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lisansbitis = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lisanssuresi = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lisanssahibi = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lisansturu = New System.Windows.Forms.TextBox()
        Me.lisansgir = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GrafCiz = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.sreg = New System.Windows.Forms.RadioButton()
        Me.buyuyen = New System.Windows.Forms.RadioButton()
        Me.loj = New System.Windows.Forms.RadioButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Halter = New System.Windows.Forms.TextBox()
        Me.Hsifir = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.falfa = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.sdT = New System.Windows.Forms.TextBox()
        Me.SST = New System.Windows.Forms.TextBox()
        Me.Fdegeri = New System.Windows.Forms.TextBox()
        Me.SSR = New System.Windows.Forms.TextBox()
        Me.MSH = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.MSR = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.sdH = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.sdR = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.SSH = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.SYX = New System.Windows.Forms.TextBox()
        Me.model = New System.Windows.Forms.TextBox()
        Me.fdgv2 = New System.Windows.Forms.DataGridView()
        Me.fdgv1 = New System.Windows.Forms.DataGridView()
        Me.Ftable1DataSet = New Dorsavo.ftable1DataSet()
        Me.Ftable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable1TableAdapter = New Dorsavo.ftable1DataSetTableAdapters.ftable1TableAdapter()
        Me.SdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ftable2DataSet = New Dorsavo.ftable2DataSet()
        Me.Ftable2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable2TableAdapter = New Dorsavo.ftable2DataSetTableAdapters.ftable2TableAdapter()
        Me.SdDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ftablo = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.fyorum2 = New System.Windows.Forms.TextBox()
        Me.fyorum1 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.bhalter = New System.Windows.Forms.TextBox()
        Me.bhsifir = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.chalter = New System.Windows.Forms.TextBox()
        Me.chsifir = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ahalter = New System.Windows.Forms.TextBox()
        Me.ahsifir = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ttalfa = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.sb = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.sc = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.sa = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.tb = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.tc = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.ta = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.tttablo = New System.Windows.Forms.TextBox()
        Me.ttdgv = New System.Windows.Forms.DataGridView()
        Me.TtableDataSet = New Dorsavo.ttableDataSet()
        Me.TtableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TtableTableAdapter = New Dorsavo.ttableDataSetTableAdapters.ttableTableAdapter()
        Me.SdDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tayorum2 = New System.Windows.Forms.TextBox()
        Me.tayorum1 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.tbyorum2 = New System.Windows.Forms.TextBox()
        Me.tbyorum1 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.tcyorum2 = New System.Windows.Forms.TextBox()
        Me.tcyorum1 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.tryorum2 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.tr = New System.Windows.Forms.TextBox()
        Me.tryorum1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.sr = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.ktalfa = New System.Windows.Forms.ComboBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.kttablo = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.trkyorum2 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.zrk = New System.Windows.Forms.TextBox()
        Me.trkyorum1 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.srk = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.kktalfa = New System.Windows.Forms.ComboBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.kkttablo = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.pussu = New System.Windows.Forms.TextBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.crytahmin = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.crdenklem = New System.Windows.Forms.RichTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.crrkare = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.crr = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.cktkural = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.ctSYX = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.ctsdt = New System.Windows.Forms.TextBox()
        Me.ctSST = New System.Windows.Forms.TextBox()
        Me.ctF = New System.Windows.Forms.TextBox()
        Me.ctSSR = New System.Windows.Forms.TextBox()
        Me.ctMSH = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.ctMSR = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.ctsdh = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.ctsdr = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.ctSSH = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ctfyorum2 = New System.Windows.Forms.TextBox()
        Me.ctfyorum1 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.ctftablo = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.ctHalter = New System.Windows.Forms.TextBox()
        Me.ctHsifir = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ctfalfa = New System.Windows.Forms.ComboBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.fdgv3 = New System.Windows.Forms.DataGridView()
        Me._ftable3_120DataSet = New Dorsavo._ftable3_120DataSet()
        Me.Ftable3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable3TableAdapter = New Dorsavo._ftable3_120DataSetTableAdapters.ftable3TableAdapter()
        Me.SdDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fdgv4 = New System.Windows.Forms.DataGridView()
        Me._ftable3_120DataSet1 = New Dorsavo._ftable3_120DataSet1()
        Me.Ftable4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable4TableAdapter = New Dorsavo._ftable3_120DataSet1TableAdapters.ftable4TableAdapter()
        Me.SdDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fdgv5 = New System.Windows.Forms.DataGridView()
        Me._ftable3_120DataSet2 = New Dorsavo._ftable3_120DataSet2()
        Me.Ftable5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable5TableAdapter = New Dorsavo._ftable3_120DataSet2TableAdapters.ftable5TableAdapter()
        Me.SdDataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fdgv6 = New System.Windows.Forms.DataGridView()
        Me._ftable3_120DataSet3 = New Dorsavo._ftable3_120DataSet3()
        Me.Ftable6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable6TableAdapter = New Dorsavo._ftable3_120DataSet3TableAdapters.ftable6TableAdapter()
        Me.SdDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fdgv7 = New System.Windows.Forms.DataGridView()
        Me._ftable3_120DataSet4 = New Dorsavo._ftable3_120DataSet4()
        Me.Ftable7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable7TableAdapter = New Dorsavo._ftable3_120DataSet4TableAdapters.ftable7TableAdapter()
        Me.SdDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fdgv8 = New System.Windows.Forms.DataGridView()
        Me._ftable3_120DataSet5 = New Dorsavo._ftable3_120DataSet5()
        Me.Ftable8BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable8TableAdapter = New Dorsavo._ftable3_120DataSet5TableAdapters.ftable8TableAdapter()
        Me.SdDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet6 = New Dorsavo._ftable3_120DataSet6()
        Me.Ftable9BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable9TableAdapter = New Dorsavo._ftable3_120DataSet6TableAdapters.ftable9TableAdapter()
        Me.SdDataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet7 = New Dorsavo._ftable3_120DataSet7()
        Me.Ftable10BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable10TableAdapter = New Dorsavo._ftable3_120DataSet7TableAdapters.ftable10TableAdapter()
        Me.SdDataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet8 = New Dorsavo._ftable3_120DataSet8()
        Me.Ftable12BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable12TableAdapter = New Dorsavo._ftable3_120DataSet8TableAdapters.ftable12TableAdapter()
        Me.SdDataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet9 = New Dorsavo._ftable3_120DataSet9()
        Me.Ftable15BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable15TableAdapter = New Dorsavo._ftable3_120DataSet9TableAdapters.ftable15TableAdapter()
        Me.SdDataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet10 = New Dorsavo._ftable3_120DataSet10()
        Me.Ftable20BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable20TableAdapter = New Dorsavo._ftable3_120DataSet10TableAdapters.ftable20TableAdapter()
        Me.SdDataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet11 = New Dorsavo._ftable3_120DataSet11()
        Me.Ftable24BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable24TableAdapter = New Dorsavo._ftable3_120DataSet11TableAdapters.ftable24TableAdapter()
        Me.SdDataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet12 = New Dorsavo._ftable3_120DataSet12()
        Me.Ftable30BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable30TableAdapter = New Dorsavo._ftable3_120DataSet12TableAdapters.ftable30TableAdapter()
        Me.SdDataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet13 = New Dorsavo._ftable3_120DataSet13()
        Me.Ftable40BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable40TableAdapter = New Dorsavo._ftable3_120DataSet13TableAdapters.ftable40TableAdapter()
        Me.SdDataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet14 = New Dorsavo._ftable3_120DataSet14()
        Me.Ftable60BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable60TableAdapter = New Dorsavo._ftable3_120DataSet14TableAdapters.ftable60TableAdapter()
        Me.SdDataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._ftable3_120DataSet15 = New Dorsavo._ftable3_120DataSet15()
        Me.Ftable120BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ftable120TableAdapter = New Dorsavo._ftable3_120DataSet15TableAdapters.ftable120TableAdapter()
        Me.SdDataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.betak2 = New System.Windows.Forms.ComboBox()
        Me.betak1 = New System.Windows.Forms.ComboBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.duyarlibeta = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.beta2 = New System.Windows.Forms.TextBox()
        Me.beta1 = New System.Windows.Forms.TextBox()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.xgamodel = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.belirtilenx = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.beldenklem = New System.Windows.Forms.TextBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.beltdenklem = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.belirtilentx = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.xtamodel = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.veriduzenle = New System.Windows.Forms.Button()
        Me.cokluveriduzenle = New System.Windows.Forms.Button()
        Me.dogrusalvd = New System.Windows.Forms.RadioButton()
        Me.cokluvd = New System.Windows.Forms.RadioButton()
        Me.X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.surumbilgisi = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.cktkats = New System.Windows.Forms.ComboBox()
        Me.cktttablo = New System.Windows.Forms.TextBox()
        Me.cktyorum2 = New System.Windows.Forms.TextBox()
        Me.cktTkats = New System.Windows.Forms.TextBox()
        Me.cktyorum1 = New System.Windows.Forms.TextBox()
        Me.cktSkats = New System.Windows.Forms.TextBox()
        Me.ckthalter = New System.Windows.Forms.TextBox()
        Me.ckthsifir = New System.Windows.Forms.TextBox()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.cgakats = New System.Windows.Forms.ComboBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.fdgv9 = New System.Windows.Forms.DataGridView()
        Me.fdgv10 = New System.Windows.Forms.DataGridView()
        Me.fdgv12 = New System.Windows.Forms.DataGridView()
        Me.fdgv15 = New System.Windows.Forms.DataGridView()
        Me.fdgv20 = New System.Windows.Forms.DataGridView()
        Me.fdgv24 = New System.Windows.Forms.DataGridView()
        Me.fdgv30 = New System.Windows.Forms.DataGridView()
        Me.fdgv40 = New System.Windows.Forms.DataGridView()
        Me.fdgv60 = New System.Windows.Forms.DataGridView()
        Me.fdgv120 = New System.Windows.Forms.DataGridView()
        Me.cktalfa = New System.Windows.Forms.ComboBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.gaTtablo = New System.Windows.Forms.TextBox()
        Me.gaYa = New System.Windows.Forms.TextBox()
        Me.gaSa = New System.Windows.Forms.TextBox()
        Me.gaTalfa = New System.Windows.Forms.ComboBox()
        Me.gaUSb = New System.Windows.Forms.TextBox()
        Me.gaASb = New System.Windows.Forms.TextBox()
        Me.gaYb = New System.Windows.Forms.TextBox()
        Me.gaSb = New System.Windows.Forms.TextBox()
        Me.gaUSc = New System.Windows.Forms.TextBox()
        Me.gaASc = New System.Windows.Forms.TextBox()
        Me.gaYc = New System.Windows.Forms.TextBox()
        Me.gaSc = New System.Windows.Forms.TextBox()
        Me.gaUSa = New System.Windows.Forms.TextBox()
        Me.gaASa = New System.Windows.Forms.TextBox()
        Me.gaB = New System.Windows.Forms.TextBox()
        Me.gaC = New System.Windows.Forms.TextBox()
        Me.gaA = New System.Windows.Forms.TextBox()
        Me.gaY2b = New System.Windows.Forms.TextBox()
        Me.gaY2c = New System.Windows.Forms.TextBox()
        Me.gaY2a = New System.Windows.Forms.TextBox()
        Me.cgatablo = New System.Windows.Forms.TextBox()
        Me.cgaalfa = New System.Windows.Forms.ComboBox()
        Me.cgayorum2 = New System.Windows.Forms.TextBox()
        Me.cgaK = New System.Windows.Forms.TextBox()
        Me.cgayorum1 = New System.Windows.Forms.TextBox()
        Me.cgaSkats = New System.Windows.Forms.TextBox()
        Me.cgaUS = New System.Windows.Forms.TextBox()
        Me.cgaAS = New System.Windows.Forms.TextBox()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.Grafik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.ttdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TtableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TtableDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable8BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable9BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable10BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable12BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable15BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable20BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable24BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable30BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable40BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable60BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fdgv120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ftable120BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._ftable3_120DataSet15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView5 ... DataGridView8 (multiple regression) and ttdgv (the t table) are helper
        'grids out of sight beyond the edge; hidden, Mono's grid neither paints them, which it cannot
        'do for these, nor binds ttdgv again when the Tests tab first shows, which fails.
        '
        Me.ttdgv.Visible = False
        Me.DataGridView5.Visible = False
        Me.DataGridView6.Visible = False
        Me.DataGridView7.Visible = False
        Me.DataGridView8.Visible = False
        '
        'The result and table grids are filled by code, every row of them: none has a row for the
        'user to add (Mono keeps no value in that row, and in a bound grid it hides the last record).
        '
        Me.fdgv1.AllowUserToAddRows = False
        Me.fdgv2.AllowUserToAddRows = False
        Me.fdgv3.AllowUserToAddRows = False
        Me.fdgv4.AllowUserToAddRows = False
        Me.fdgv5.AllowUserToAddRows = False
        Me.fdgv6.AllowUserToAddRows = False
        Me.fdgv7.AllowUserToAddRows = False
        Me.fdgv8.AllowUserToAddRows = False
        Me.fdgv9.AllowUserToAddRows = False
        Me.fdgv10.AllowUserToAddRows = False
        Me.fdgv12.AllowUserToAddRows = False
        Me.fdgv15.AllowUserToAddRows = False
        Me.fdgv20.AllowUserToAddRows = False
        Me.fdgv24.AllowUserToAddRows = False
        Me.fdgv30.AllowUserToAddRows = False
        Me.fdgv40.AllowUserToAddRows = False
        Me.fdgv60.AllowUserToAddRows = False
        Me.fdgv120.AllowUserToAddRows = False
        Me.ttdgv.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView7.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToAddRows = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.veriduzenle)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(907, 372)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Data Input"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ytahmin)
        Me.GroupBox2.Controls.Add(Me.xtahmin)
        Me.GroupBox2.Controls.Add(Me.drrkareyorum)
        Me.GroupBox2.Controls.Add(Me.drdenklem)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.drrkare)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.drr)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.drb)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.dra)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.RegDenk)
        Me.GroupBox2.Location = New System.Drawing.Point(524, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(377, 308)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Linear Regression"
        '
        'ytahmin
        '
        Me.ytahmin.Enabled = False
        Me.ytahmin.Location = New System.Drawing.Point(127, 275)
        Me.ytahmin.Name = "ytahmin"
        Me.ytahmin.Size = New System.Drawing.Size(115, 23)
        Me.ytahmin.TabIndex = 14
        Me.ytahmin.Text = "Predict Y"
        Me.ytahmin.UseVisualStyleBackColor = True
        '
        'xtahmin
        '
        Me.xtahmin.Enabled = False
        Me.xtahmin.Location = New System.Drawing.Point(6, 275)
        Me.xtahmin.Name = "xtahmin"
        Me.xtahmin.Size = New System.Drawing.Size(115, 23)
        Me.xtahmin.TabIndex = 13
        Me.xtahmin.Text = "Predict X"
        Me.xtahmin.UseVisualStyleBackColor = True
        '
        'drrkareyorum
        '
        Me.drrkareyorum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.drrkareyorum.Location = New System.Drawing.Point(6, 205)
        Me.drrkareyorum.Multiline = True
        Me.drrkareyorum.Name = "drrkareyorum"
        Me.drrkareyorum.ReadOnly = True
        Me.drrkareyorum.Size = New System.Drawing.Size(365, 60)
        Me.drrkareyorum.TabIndex = 12
        '
        'drdenklem
        '
        Me.drdenklem.Location = New System.Drawing.Point(6, 176)
        Me.drdenklem.Name = "drdenklem"
        Me.drdenklem.ReadOnly = True
        Me.drdenklem.Size = New System.Drawing.Size(365, 20)
        Me.drdenklem.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 158)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(52, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Equation:"
        '
        'drrkare
        '
        Me.drrkare.Location = New System.Drawing.Point(79, 126)
        Me.drrkare.Name = "drrkare"
        Me.drrkare.ReadOnly = True
        Me.drrkare.Size = New System.Drawing.Size(150, 20)
        Me.drrkare.TabIndex = 9
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(34, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "r² :"
        '
        'drr
        '
        Me.drr.Location = New System.Drawing.Point(79, 100)
        Me.drr.Name = "drr"
        Me.drr.ReadOnly = True
        Me.drr.Size = New System.Drawing.Size(150, 20)
        Me.drr.TabIndex = 7
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(34, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "r :"
        '
        'drb
        '
        Me.drb.Location = New System.Drawing.Point(79, 74)
        Me.drb.Name = "drb"
        Me.drb.ReadOnly = True
        Me.drb.Size = New System.Drawing.Size(150, 20)
        Me.drb.TabIndex = 5
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(34, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "b :"
        '
        'dra
        '
        Me.dra.Location = New System.Drawing.Point(79, 48)
        Me.dra.Name = "dra"
        Me.dra.ReadOnly = True
        Me.dra.Size = New System.Drawing.Size(150, 20)
        Me.dra.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(34, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "a :"
        '
        'RegDenk
        '
        Me.RegDenk.Enabled = False
        Me.RegDenk.Location = New System.Drawing.Point(6, 19)
        Me.RegDenk.Name = "RegDenk"
        Me.RegDenk.Size = New System.Drawing.Size(75, 23)
        Me.RegDenk.TabIndex = 1
        Me.RegDenk.Text = "Calculate"
        Me.RegDenk.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(132, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(118, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Rename Variables"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'veriduzenle
        '
        Me.veriduzenle.Enabled = False
        Me.veriduzenle.Location = New System.Drawing.Point(6, 35)
        Me.veriduzenle.Name = "veriduzenle"
        Me.veriduzenle.Size = New System.Drawing.Size(118, 23)
        Me.veriduzenle.TabIndex = 5
        Me.veriduzenle.Text = "Data Changing"
        Me.veriduzenle.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(132, 6)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(118, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Clean"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(6, 6)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(118, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "Delete Row"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'surumbilgisi
        '
        Me.surumbilgisi.Name = "surumbilgisi"
        Me.surumbilgisi.Text = "Y1D210H19"
        Me.surumbilgisi.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.xy)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.enky)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.enkx)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.enby)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ossapmay)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ossapmax)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ssapmay)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ssapmax)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Temelistatistik)
        Me.GroupBox1.Controls.Add(Me.yort)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.xort)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.sadey)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.sadex)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ykare)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.n)
        Me.GroupBox1.Controls.Add(Me.xkare)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(256, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 262)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Basic Statistics"
        '
        'xy
        '
        Me.xy.Location = New System.Drawing.Point(79, 126)
        Me.xy.Name = "xy"
        Me.xy.ReadOnly = True
        Me.xy.Size = New System.Drawing.Size(47, 20)
        Me.xy.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(34, 129)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "ƩXY :"
        '
        'enky
        '
        Me.enky.Location = New System.Drawing.Point(204, 231)
        Me.enky.Name = "enky"
        Me.enky.ReadOnly = True
        Me.enky.Size = New System.Drawing.Size(47, 20)
        Me.enky.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(159, 234)
        Me.Label13.Name = "Label13"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
