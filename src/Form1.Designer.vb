Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.ComponentModel
Imports System.Threading.Thread
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label63 = New System.Windows.Forms.Label
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.MaskedTextBox9 = New System.Windows.Forms.MaskedTextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox11 = New System.Windows.Forms.MaskedTextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.MaskedTextBox13 = New System.Windows.Forms.MaskedTextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.MaskedTextBox15 = New System.Windows.Forms.MaskedTextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.MaskedTextBox16 = New System.Windows.Forms.MaskedTextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.MaskedTextBox17 = New System.Windows.Forms.MaskedTextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.MaskedTextBox18 = New System.Windows.Forms.MaskedTextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.MaskedTextBox19 = New System.Windows.Forms.MaskedTextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox20 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox21 = New System.Windows.Forms.MaskedTextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.MaskedTextBox22 = New System.Windows.Forms.MaskedTextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.MaskedTextBox23 = New System.Windows.Forms.MaskedTextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.MaskedTextBox24 = New System.Windows.Forms.MaskedTextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label86 = New System.Windows.Forms.Label
        Me.MaskedTextBox25 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox26 = New System.Windows.Forms.MaskedTextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.MaskedTextBox27 = New System.Windows.Forms.MaskedTextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.MaskedTextBox28 = New System.Windows.Forms.MaskedTextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.MaskedTextBox29 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox30 = New System.Windows.Forms.MaskedTextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.MaskedTextBox31 = New System.Windows.Forms.MaskedTextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.MaskedTextBox32 = New System.Windows.Forms.MaskedTextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.MaskedTextBox33 = New System.Windows.Forms.MaskedTextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.MaskedTextBox34 = New System.Windows.Forms.MaskedTextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.MaskedTextBox35 = New System.Windows.Forms.MaskedTextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.MaskedTextBox36 = New System.Windows.Forms.MaskedTextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.MaskedTextBox37 = New System.Windows.Forms.MaskedTextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.MaskedTextBox38 = New System.Windows.Forms.MaskedTextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox39 = New System.Windows.Forms.MaskedTextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox40 = New System.Windows.Forms.MaskedTextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.MaskedTextBox41 = New System.Windows.Forms.MaskedTextBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.MaskedTextBox42 = New System.Windows.Forms.MaskedTextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.MaskedTextBox43 = New System.Windows.Forms.MaskedTextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label109 = New System.Windows.Forms.Label
        Me.MaskedTextBox44 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox45 = New System.Windows.Forms.MaskedTextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.MaskedTextBox46 = New System.Windows.Forms.MaskedTextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.MaskedTextBox47 = New System.Windows.Forms.MaskedTextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.MaskedTextBox48 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox49 = New System.Windows.Forms.MaskedTextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.MaskedTextBox50 = New System.Windows.Forms.MaskedTextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.MaskedTextBox51 = New System.Windows.Forms.MaskedTextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.MaskedTextBox52 = New System.Windows.Forms.MaskedTextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.MaskedTextBox53 = New System.Windows.Forms.MaskedTextBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.MaskedTextBox54 = New System.Windows.Forms.MaskedTextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.MaskedTextBox55 = New System.Windows.Forms.MaskedTextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.MaskedTextBox56 = New System.Windows.Forms.MaskedTextBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.MaskedTextBox57 = New System.Windows.Forms.MaskedTextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.suma = New System.Windows.Forms.TextBox
        Me.resto = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label134 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.wobbesup_15_0_c = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.wobbesup_15_0_b = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.wobbesup_15_0_a = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.wobbesup_15_15_c = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.wobbesup_15_15_b = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.wobbesup_15_15_a = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.wobbesup_0_0_c = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.wobbesup_0_0_b = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.wobbesup_0_0_a = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label128 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.PoderCalInf_15_0_d = New System.Windows.Forms.Label
        Me.PoderCalInf_15_15_d = New System.Windows.Forms.Label
        Me.PoderCalInf_0_0_d = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.PoderCalInf_15_0_c = New System.Windows.Forms.Label
        Me.PoderCalInf_15_0_b = New System.Windows.Forms.Label
        Me.PoderCalInf_15_0_a = New System.Windows.Forms.Label
        Me.PoderCalInf_15_15_c = New System.Windows.Forms.Label
        Me.PoderCalInf_15_15_b = New System.Windows.Forms.Label
        Me.PoderCalInf_15_15_a = New System.Windows.Forms.Label
        Me.PoderCalInf_0_0_c = New System.Windows.Forms.Label
        Me.PoderCalInf_0_0_b = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PoderCalInf_0_0_a = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.PoderCalSup_15_0_d = New System.Windows.Forms.Label
        Me.PoderCalSup_15_15_d = New System.Windows.Forms.Label
        Me.PoderCalSup_0_0_d = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.PoderCalSup_15_0_c = New System.Windows.Forms.Label
        Me.PoderCalSup_15_0_b = New System.Windows.Forms.Label
        Me.PoderCalSup_15_0_a = New System.Windows.Forms.Label
        Me.PoderCalSup_15_15_c = New System.Windows.Forms.Label
        Me.PoderCalSup_15_15_b = New System.Windows.Forms.Label
        Me.PoderCalSup_15_15_a = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PoderCalSup_0_0_c = New System.Windows.Forms.Label
        Me.PoderCalSup_0_0_b = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PoderCalSup_0_0_a = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.densidadreal_20 = New System.Windows.Forms.Label
        Me.densidadreal_15 = New System.Windows.Forms.Label
        Me.densidadreal_0 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.densidadrelativa_20 = New System.Windows.Forms.Label
        Me.densidadrelativa_15 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.densidadrelativa_0 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.PMmedio = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.z20 = New System.Windows.Forms.Label
        Me.z0 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.z15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button10 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdComponente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Component = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Percent = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Auxiliar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FraccMolar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MasaMolar = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Me.Label126 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Spain = New System.Windows.Forms.PictureBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Spain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(362, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(42, 17)
        Me.Label56.TabIndex = 126
        Me.Label56.Text = "%Mol"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(343, 486)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(88, 20)
        Me.TextBox2.TabIndex = 122
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(343, 442)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(88, 20)
        Me.TextBox3.TabIndex = 121
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(343, 420)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(88, 20)
        Me.TextBox4.TabIndex = 120
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Location = New System.Drawing.Point(343, 398)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(88, 20)
        Me.TextBox5.TabIndex = 119
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(343, 376)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(88, 20)
        Me.TextBox6.TabIndex = 118
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Location = New System.Drawing.Point(343, 354)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(88, 20)
        Me.TextBox7.TabIndex = 117
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Location = New System.Drawing.Point(343, 332)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(88, 20)
        Me.TextBox8.TabIndex = 116
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Location = New System.Drawing.Point(343, 310)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(88, 20)
        Me.TextBox9.TabIndex = 115
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Location = New System.Drawing.Point(343, 288)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(88, 20)
        Me.TextBox10.TabIndex = 114
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Location = New System.Drawing.Point(343, 266)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(88, 20)
        Me.TextBox11.TabIndex = 113
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Location = New System.Drawing.Point(343, 244)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(88, 20)
        Me.TextBox12.TabIndex = 112
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.Location = New System.Drawing.Point(343, 222)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(88, 20)
        Me.TextBox13.TabIndex = 111
        '
        'TextBox14
        '
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Location = New System.Drawing.Point(343, 156)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(88, 20)
        Me.TextBox14.TabIndex = 110
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Location = New System.Drawing.Point(343, 134)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(88, 20)
        Me.TextBox15.TabIndex = 109
        '
        'TextBox16
        '
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Location = New System.Drawing.Point(343, 200)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(88, 20)
        Me.TextBox16.TabIndex = 108
        '
        'TextBox17
        '
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox17.Location = New System.Drawing.Point(343, 178)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(88, 20)
        Me.TextBox17.TabIndex = 107
        '
        'TextBox18
        '
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox18.Location = New System.Drawing.Point(343, 112)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(88, 20)
        Me.TextBox18.TabIndex = 106
        '
        'TextBox19
        '
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox19.Location = New System.Drawing.Point(343, 90)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(88, 20)
        Me.TextBox19.TabIndex = 105
        '
        'TextBox20
        '
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Location = New System.Drawing.Point(343, 68)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(88, 20)
        Me.TextBox20.TabIndex = 104
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(23, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(88, 17)
        Me.Label57.TabIndex = 125
        Me.Label57.Text = "Componente"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(262, 491)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(45, 17)
        Me.Label58.TabIndex = 124
        Me.Label58.Text = "Resto"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(262, 469)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 17)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "Total"
        '
        'TextBox21
        '
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Location = New System.Drawing.Point(343, 46)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(88, 20)
        Me.TextBox21.TabIndex = 103
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox1.Location = New System.Drawing.Point(206, 222)
        Me.MaskedTextBox1.Mask = "99.9999"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox1.TabIndex = 52
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Location = New System.Drawing.Point(343, 464)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(88, 20)
        Me.TextBox22.TabIndex = 41
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox2.Location = New System.Drawing.Point(206, 46)
        Me.MaskedTextBox2.Mask = "99.9999"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox2.TabIndex = 44
        '
        'Label60
        '
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Location = New System.Drawing.Point(21, 310)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(185, 22)
        Me.Label60.TabIndex = 96
        Me.Label60.Text = "Label45"
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox3.Location = New System.Drawing.Point(206, 68)
        Me.MaskedTextBox3.Mask = "99.9999"
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox3.TabIndex = 45
        '
        'Label61
        '
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(21, 442)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(185, 22)
        Me.Label61.TabIndex = 102
        Me.Label61.Text = "Label51"
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox4.Location = New System.Drawing.Point(206, 90)
        Me.MaskedTextBox4.Mask = "99.9999"
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox4.TabIndex = 46
        '
        'Label62
        '
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Location = New System.Drawing.Point(21, 420)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(185, 22)
        Me.Label62.TabIndex = 101
        Me.Label62.Text = "Label50"
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox5.Location = New System.Drawing.Point(206, 112)
        Me.MaskedTextBox5.Mask = "99.9999"
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox5.TabIndex = 47
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(47, 507)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(119, 36)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "CALCULAR"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Location = New System.Drawing.Point(21, 398)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(185, 22)
        Me.Label63.TabIndex = 100
        Me.Label63.Text = "Label49"
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox6.Location = New System.Drawing.Point(206, 134)
        Me.MaskedTextBox6.Mask = "99.9999"
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox6.TabIndex = 48
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox7.Location = New System.Drawing.Point(206, 310)
        Me.MaskedTextBox7.Mask = "99.9999"
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox7.TabIndex = 56
        '
        'Label64
        '
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Location = New System.Drawing.Point(21, 376)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(185, 22)
        Me.Label64.TabIndex = 99
        Me.Label64.Text = "Label48"
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox8.Location = New System.Drawing.Point(206, 156)
        Me.MaskedTextBox8.Mask = "99.9999"
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox8.TabIndex = 49
        '
        'Label65
        '
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Location = New System.Drawing.Point(21, 354)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(185, 22)
        Me.Label65.TabIndex = 98
        Me.Label65.Text = "Label47"
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox9.Location = New System.Drawing.Point(206, 178)
        Me.MaskedTextBox9.Mask = "99.9999"
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox9.TabIndex = 50
        '
        'Label66
        '
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Location = New System.Drawing.Point(21, 332)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(185, 22)
        Me.Label66.TabIndex = 97
        Me.Label66.Text = "Label46"
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox10.Location = New System.Drawing.Point(206, 200)
        Me.MaskedTextBox10.Mask = "99.9999"
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox10.TabIndex = 51
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox11.Location = New System.Drawing.Point(206, 244)
        Me.MaskedTextBox11.Mask = "99.9999"
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox11.TabIndex = 53
        '
        'Label67
        '
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Location = New System.Drawing.Point(21, 288)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(185, 22)
        Me.Label67.TabIndex = 95
        Me.Label67.Text = "Label44"
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox12.Location = New System.Drawing.Point(206, 266)
        Me.MaskedTextBox12.Mask = "99.9999"
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox12.TabIndex = 54
        '
        'Label68
        '
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Location = New System.Drawing.Point(21, 266)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(185, 22)
        Me.Label68.TabIndex = 94
        Me.Label68.Text = "Label43"
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox13.Location = New System.Drawing.Point(206, 288)
        Me.MaskedTextBox13.Mask = "99.9999"
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox13.TabIndex = 55
        '
        'Label69
        '
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Location = New System.Drawing.Point(21, 244)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(185, 22)
        Me.Label69.TabIndex = 93
        Me.Label69.Text = "Label42"
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox14.Location = New System.Drawing.Point(206, 332)
        Me.MaskedTextBox14.Mask = "99.9999"
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox14.TabIndex = 57
        '
        'Label70
        '
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Location = New System.Drawing.Point(21, 222)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(185, 22)
        Me.Label70.TabIndex = 92
        Me.Label70.Text = "Label40"
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox15.Location = New System.Drawing.Point(206, 354)
        Me.MaskedTextBox15.Mask = "99.9999"
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox15.TabIndex = 58
        '
        'Label71
        '
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Location = New System.Drawing.Point(21, 200)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(185, 22)
        Me.Label71.TabIndex = 91
        Me.Label71.Text = "Label36"
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox16.Location = New System.Drawing.Point(206, 376)
        Me.MaskedTextBox16.Mask = "99.9999"
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox16.TabIndex = 59
        '
        'Label72
        '
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Location = New System.Drawing.Point(21, 178)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(185, 22)
        Me.Label72.TabIndex = 90
        Me.Label72.Text = "Label35"
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox17.Location = New System.Drawing.Point(206, 398)
        Me.MaskedTextBox17.Mask = "99.9999"
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox17.TabIndex = 60
        '
        'Label73
        '
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Location = New System.Drawing.Point(21, 156)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(185, 22)
        Me.Label73.TabIndex = 89
        Me.Label73.Text = "Label27"
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox18.Location = New System.Drawing.Point(206, 420)
        Me.MaskedTextBox18.Mask = "99.9999"
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox18.TabIndex = 61
        '
        'Label74
        '
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Location = New System.Drawing.Point(21, 134)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(185, 22)
        Me.Label74.TabIndex = 88
        Me.Label74.Text = "Label23"
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox19.Location = New System.Drawing.Point(206, 442)
        Me.MaskedTextBox19.Mask = "99.9999"
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox19.TabIndex = 62
        '
        'Label75
        '
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Location = New System.Drawing.Point(21, 112)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(185, 22)
        Me.Label75.TabIndex = 87
        Me.Label75.Text = "Label22"
        '
        'Label76
        '
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Location = New System.Drawing.Point(21, 90)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(185, 22)
        Me.Label76.TabIndex = 86
        Me.Label76.Text = "Label21"
        '
        'Label77
        '
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Location = New System.Drawing.Point(21, 46)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(185, 22)
        Me.Label77.TabIndex = 84
        Me.Label77.Text = "Label18"
        '
        'Label78
        '
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Location = New System.Drawing.Point(21, 68)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(185, 22)
        Me.Label78.TabIndex = 85
        Me.Label78.Text = "Label20"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(362, 20)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(42, 17)
        Me.Label79.TabIndex = 126
        Me.Label79.Text = "%Mol"
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Location = New System.Drawing.Point(343, 486)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(88, 20)
        Me.TextBox23.TabIndex = 122
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Location = New System.Drawing.Point(343, 442)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(88, 20)
        Me.TextBox24.TabIndex = 121
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Location = New System.Drawing.Point(343, 420)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(88, 20)
        Me.TextBox25.TabIndex = 120
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Location = New System.Drawing.Point(343, 398)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(88, 20)
        Me.TextBox26.TabIndex = 119
        '
        'TextBox27
        '
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Location = New System.Drawing.Point(343, 376)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(88, 20)
        Me.TextBox27.TabIndex = 118
        '
        'TextBox28
        '
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.Location = New System.Drawing.Point(343, 354)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(88, 20)
        Me.TextBox28.TabIndex = 117
        '
        'TextBox29
        '
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.Location = New System.Drawing.Point(343, 332)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(88, 20)
        Me.TextBox29.TabIndex = 116
        '
        'TextBox30
        '
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.Location = New System.Drawing.Point(343, 310)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(88, 20)
        Me.TextBox30.TabIndex = 115
        '
        'TextBox31
        '
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox31.Location = New System.Drawing.Point(343, 288)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(88, 20)
        Me.TextBox31.TabIndex = 114
        '
        'TextBox32
        '
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Location = New System.Drawing.Point(343, 266)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(88, 20)
        Me.TextBox32.TabIndex = 113
        '
        'TextBox33
        '
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Location = New System.Drawing.Point(343, 244)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(88, 20)
        Me.TextBox33.TabIndex = 112
        '
        'TextBox34
        '
        Me.TextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox34.Location = New System.Drawing.Point(343, 222)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(88, 20)
        Me.TextBox34.TabIndex = 111
        '
        'TextBox35
        '
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Location = New System.Drawing.Point(343, 156)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(88, 20)
        Me.TextBox35.TabIndex = 110
        '
        'TextBox36
        '
        Me.TextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox36.Location = New System.Drawing.Point(343, 134)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(88, 20)
        Me.TextBox36.TabIndex = 109
        '
        'TextBox37
        '
        Me.TextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox37.Location = New System.Drawing.Point(343, 200)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(88, 20)
        Me.TextBox37.TabIndex = 108
        '
        'TextBox38
        '
        Me.TextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox38.Location = New System.Drawing.Point(343, 178)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(88, 20)
        Me.TextBox38.TabIndex = 107
        '
        'TextBox39
        '
        Me.TextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox39.Location = New System.Drawing.Point(343, 112)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(88, 20)
        Me.TextBox39.TabIndex = 106
        '
        'TextBox40
        '
        Me.TextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox40.Location = New System.Drawing.Point(343, 90)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(88, 20)
        Me.TextBox40.TabIndex = 105
        '
        'TextBox41
        '
        Me.TextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox41.Location = New System.Drawing.Point(343, 68)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(88, 20)
        Me.TextBox41.TabIndex = 104
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(23, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(88, 17)
        Me.Label80.TabIndex = 125
        Me.Label80.Text = "Componente"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(262, 491)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(45, 17)
        Me.Label81.TabIndex = 124
        Me.Label81.Text = "Resto"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(262, 469)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(40, 17)
        Me.Label82.TabIndex = 123
        Me.Label82.Text = "Total"
        '
        'TextBox42
        '
        Me.TextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox42.Location = New System.Drawing.Point(343, 46)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(88, 20)
        Me.TextBox42.TabIndex = 103
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox20.Location = New System.Drawing.Point(206, 222)
        Me.MaskedTextBox20.Mask = "99.9999"
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox20.TabIndex = 52
        '
        'TextBox43
        '
        Me.TextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox43.Location = New System.Drawing.Point(343, 464)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(88, 20)
        Me.TextBox43.TabIndex = 41
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox21.Location = New System.Drawing.Point(206, 46)
        Me.MaskedTextBox21.Mask = "99.9999"
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox21.TabIndex = 44
        '
        'Label83
        '
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Location = New System.Drawing.Point(21, 310)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(185, 22)
        Me.Label83.TabIndex = 96
        Me.Label83.Text = "Label45"
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox22.Location = New System.Drawing.Point(206, 68)
        Me.MaskedTextBox22.Mask = "99.9999"
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox22.TabIndex = 45
        '
        'Label84
        '
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Location = New System.Drawing.Point(21, 442)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(185, 22)
        Me.Label84.TabIndex = 102
        Me.Label84.Text = "Label51"
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox23.Location = New System.Drawing.Point(206, 90)
        Me.MaskedTextBox23.Mask = "99.9999"
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox23.TabIndex = 46
        '
        'Label85
        '
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Location = New System.Drawing.Point(21, 420)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(185, 22)
        Me.Label85.TabIndex = 101
        Me.Label85.Text = "Label50"
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox24.Location = New System.Drawing.Point(206, 112)
        Me.MaskedTextBox24.Mask = "99.9999"
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox24.TabIndex = 47
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(47, 507)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 36)
        Me.Button4.TabIndex = 43
        Me.Button4.Text = "CALCULAR"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Location = New System.Drawing.Point(21, 398)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(185, 22)
        Me.Label86.TabIndex = 100
        Me.Label86.Text = "Label49"
        '
        'MaskedTextBox25
        '
        Me.MaskedTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox25.Location = New System.Drawing.Point(206, 134)
        Me.MaskedTextBox25.Mask = "99.9999"
        Me.MaskedTextBox25.Name = "MaskedTextBox25"
        Me.MaskedTextBox25.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox25.TabIndex = 48
        '
        'MaskedTextBox26
        '
        Me.MaskedTextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox26.Location = New System.Drawing.Point(206, 310)
        Me.MaskedTextBox26.Mask = "99.9999"
        Me.MaskedTextBox26.Name = "MaskedTextBox26"
        Me.MaskedTextBox26.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox26.TabIndex = 56
        '
        'Label87
        '
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Location = New System.Drawing.Point(21, 376)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(185, 22)
        Me.Label87.TabIndex = 99
        Me.Label87.Text = "Label48"
        '
        'MaskedTextBox27
        '
        Me.MaskedTextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox27.Location = New System.Drawing.Point(206, 156)
        Me.MaskedTextBox27.Mask = "99.9999"
        Me.MaskedTextBox27.Name = "MaskedTextBox27"
        Me.MaskedTextBox27.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox27.TabIndex = 49
        '
        'Label88
        '
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Location = New System.Drawing.Point(21, 354)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(185, 22)
        Me.Label88.TabIndex = 98
        Me.Label88.Text = "Label47"
        '
        'MaskedTextBox28
        '
        Me.MaskedTextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox28.Location = New System.Drawing.Point(206, 178)
        Me.MaskedTextBox28.Mask = "99.9999"
        Me.MaskedTextBox28.Name = "MaskedTextBox28"
        Me.MaskedTextBox28.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox28.TabIndex = 50
        '
        'Label89
        '
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Location = New System.Drawing.Point(21, 332)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(185, 22)
        Me.Label89.TabIndex = 97
        Me.Label89.Text = "Label46"
        '
        'MaskedTextBox29
        '
        Me.MaskedTextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox29.Location = New System.Drawing.Point(206, 200)
        Me.MaskedTextBox29.Mask = "99.9999"
        Me.MaskedTextBox29.Name = "MaskedTextBox29"
        Me.MaskedTextBox29.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox29.TabIndex = 51
        '
        'MaskedTextBox30
        '
        Me.MaskedTextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox30.Location = New System.Drawing.Point(206, 244)
        Me.MaskedTextBox30.Mask = "99.9999"
        Me.MaskedTextBox30.Name = "MaskedTextBox30"
        Me.MaskedTextBox30.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox30.TabIndex = 53
        '
        'Label90
        '
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Location = New System.Drawing.Point(21, 288)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(185, 22)
        Me.Label90.TabIndex = 95
        Me.Label90.Text = "Label44"
        '
        'MaskedTextBox31
        '
        Me.MaskedTextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox31.Location = New System.Drawing.Point(206, 266)
        Me.MaskedTextBox31.Mask = "99.9999"
        Me.MaskedTextBox31.Name = "MaskedTextBox31"
        Me.MaskedTextBox31.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox31.TabIndex = 54
        '
        'Label91
        '
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Location = New System.Drawing.Point(21, 266)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(185, 22)
        Me.Label91.TabIndex = 94
        Me.Label91.Text = "Label43"
        '
        'MaskedTextBox32
        '
        Me.MaskedTextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox32.Location = New System.Drawing.Point(206, 288)
        Me.MaskedTextBox32.Mask = "99.9999"
        Me.MaskedTextBox32.Name = "MaskedTextBox32"
        Me.MaskedTextBox32.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox32.TabIndex = 55
        '
        'Label92
        '
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Location = New System.Drawing.Point(21, 244)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(185, 22)
        Me.Label92.TabIndex = 93
        Me.Label92.Text = "Label42"
        '
        'MaskedTextBox33
        '
        Me.MaskedTextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox33.Location = New System.Drawing.Point(206, 332)
        Me.MaskedTextBox33.Mask = "99.9999"
        Me.MaskedTextBox33.Name = "MaskedTextBox33"
        Me.MaskedTextBox33.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox33.TabIndex = 57
        '
        'Label93
        '
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Location = New System.Drawing.Point(21, 222)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(185, 22)
        Me.Label93.TabIndex = 92
        Me.Label93.Text = "Label40"
        '
        'MaskedTextBox34
        '
        Me.MaskedTextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox34.Location = New System.Drawing.Point(206, 354)
        Me.MaskedTextBox34.Mask = "99.9999"
        Me.MaskedTextBox34.Name = "MaskedTextBox34"
        Me.MaskedTextBox34.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox34.TabIndex = 58
        '
        'Label94
        '
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Location = New System.Drawing.Point(21, 200)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(185, 22)
        Me.Label94.TabIndex = 91
        Me.Label94.Text = "Label36"
        '
        'MaskedTextBox35
        '
        Me.MaskedTextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox35.Location = New System.Drawing.Point(206, 376)
        Me.MaskedTextBox35.Mask = "99.9999"
        Me.MaskedTextBox35.Name = "MaskedTextBox35"
        Me.MaskedTextBox35.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox35.TabIndex = 59
        '
        'Label95
        '
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Location = New System.Drawing.Point(21, 178)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(185, 22)
        Me.Label95.TabIndex = 90
        Me.Label95.Text = "Label35"
        '
        'MaskedTextBox36
        '
        Me.MaskedTextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox36.Location = New System.Drawing.Point(206, 398)
        Me.MaskedTextBox36.Mask = "99.9999"
        Me.MaskedTextBox36.Name = "MaskedTextBox36"
        Me.MaskedTextBox36.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox36.TabIndex = 60
        '
        'Label96
        '
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Location = New System.Drawing.Point(21, 156)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(185, 22)
        Me.Label96.TabIndex = 89
        Me.Label96.Text = "Label27"
        '
        'MaskedTextBox37
        '
        Me.MaskedTextBox37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox37.Location = New System.Drawing.Point(206, 420)
        Me.MaskedTextBox37.Mask = "99.9999"
        Me.MaskedTextBox37.Name = "MaskedTextBox37"
        Me.MaskedTextBox37.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox37.TabIndex = 61
        '
        'Label97
        '
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Location = New System.Drawing.Point(21, 134)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(185, 22)
        Me.Label97.TabIndex = 88
        Me.Label97.Text = "Label23"
        '
        'MaskedTextBox38
        '
        Me.MaskedTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox38.Location = New System.Drawing.Point(206, 442)
        Me.MaskedTextBox38.Mask = "99.9999"
        Me.MaskedTextBox38.Name = "MaskedTextBox38"
        Me.MaskedTextBox38.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox38.TabIndex = 62
        '
        'Label98
        '
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Location = New System.Drawing.Point(21, 112)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(185, 22)
        Me.Label98.TabIndex = 87
        Me.Label98.Text = "Label22"
        '
        'Label99
        '
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Location = New System.Drawing.Point(21, 90)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(185, 22)
        Me.Label99.TabIndex = 86
        Me.Label99.Text = "Label21"
        '
        'Label100
        '
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label100.Location = New System.Drawing.Point(21, 46)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(185, 22)
        Me.Label100.TabIndex = 84
        Me.Label100.Text = "Label18"
        '
        'Label101
        '
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.Location = New System.Drawing.Point(21, 68)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(185, 22)
        Me.Label101.TabIndex = 85
        Me.Label101.Text = "Label20"
        '
        'TextBox44
        '
        Me.TextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox44.Location = New System.Drawing.Point(343, 486)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(88, 20)
        Me.TextBox44.TabIndex = 122
        '
        'TextBox45
        '
        Me.TextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox45.Location = New System.Drawing.Point(343, 442)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(88, 20)
        Me.TextBox45.TabIndex = 121
        '
        'TextBox46
        '
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Location = New System.Drawing.Point(343, 420)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(88, 20)
        Me.TextBox46.TabIndex = 120
        '
        'TextBox47
        '
        Me.TextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox47.Location = New System.Drawing.Point(343, 398)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(88, 20)
        Me.TextBox47.TabIndex = 119
        '
        'TextBox48
        '
        Me.TextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox48.Location = New System.Drawing.Point(343, 376)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(88, 20)
        Me.TextBox48.TabIndex = 118
        '
        'TextBox49
        '
        Me.TextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox49.Location = New System.Drawing.Point(343, 354)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(88, 20)
        Me.TextBox49.TabIndex = 117
        '
        'TextBox50
        '
        Me.TextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox50.Location = New System.Drawing.Point(343, 332)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(88, 20)
        Me.TextBox50.TabIndex = 116
        '
        'TextBox51
        '
        Me.TextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox51.Location = New System.Drawing.Point(343, 310)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(88, 20)
        Me.TextBox51.TabIndex = 115
        '
        'TextBox52
        '
        Me.TextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox52.Location = New System.Drawing.Point(343, 288)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(88, 20)
        Me.TextBox52.TabIndex = 114
        '
        'TextBox53
        '
        Me.TextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox53.Location = New System.Drawing.Point(343, 266)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(88, 20)
        Me.TextBox53.TabIndex = 113
        '
        'TextBox54
        '
        Me.TextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox54.Location = New System.Drawing.Point(343, 244)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(88, 20)
        Me.TextBox54.TabIndex = 112
        '
        'TextBox55
        '
        Me.TextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox55.Location = New System.Drawing.Point(343, 222)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(88, 20)
        Me.TextBox55.TabIndex = 111
        '
        'TextBox56
        '
        Me.TextBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox56.Location = New System.Drawing.Point(343, 156)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(88, 20)
        Me.TextBox56.TabIndex = 110
        '
        'TextBox57
        '
        Me.TextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox57.Location = New System.Drawing.Point(343, 134)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(88, 20)
        Me.TextBox57.TabIndex = 109
        '
        'TextBox58
        '
        Me.TextBox58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox58.Location = New System.Drawing.Point(343, 200)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(88, 20)
        Me.TextBox58.TabIndex = 108
        '
        'TextBox59
        '
        Me.TextBox59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox59.Location = New System.Drawing.Point(343, 178)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(88, 20)
        Me.TextBox59.TabIndex = 107
        '
        'TextBox60
        '
        Me.TextBox60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox60.Location = New System.Drawing.Point(343, 112)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(88, 20)
        Me.TextBox60.TabIndex = 106
        '
        'TextBox61
        '
        Me.TextBox61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox61.Location = New System.Drawing.Point(343, 90)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(88, 20)
        Me.TextBox61.TabIndex = 105
        '
        'TextBox62
        '
        Me.TextBox62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox62.Location = New System.Drawing.Point(343, 46)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(88, 20)
        Me.TextBox62.TabIndex = 103
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(362, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(42, 17)
        Me.Label102.TabIndex = 126
        Me.Label102.Text = "%Mol"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(23, 20)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(88, 17)
        Me.Label103.TabIndex = 125
        Me.Label103.Text = "Componente"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(262, 491)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(45, 17)
        Me.Label104.TabIndex = 124
        Me.Label104.Text = "Resto"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(262, 469)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(40, 17)
        Me.Label105.TabIndex = 123
        Me.Label105.Text = "Total"
        '
        'TextBox63
        '
        Me.TextBox63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox63.Location = New System.Drawing.Point(343, 68)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(88, 20)
        Me.TextBox63.TabIndex = 104
        '
        'MaskedTextBox39
        '
        Me.MaskedTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox39.Location = New System.Drawing.Point(206, 222)
        Me.MaskedTextBox39.Mask = "99.9999"
        Me.MaskedTextBox39.Name = "MaskedTextBox39"
        Me.MaskedTextBox39.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox39.TabIndex = 52
        '
        'TextBox64
        '
        Me.TextBox64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox64.Location = New System.Drawing.Point(343, 464)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(88, 20)
        Me.TextBox64.TabIndex = 41
        '
        'MaskedTextBox40
        '
        Me.MaskedTextBox40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox40.Location = New System.Drawing.Point(206, 46)
        Me.MaskedTextBox40.Mask = "99.9999"
        Me.MaskedTextBox40.Name = "MaskedTextBox40"
        Me.MaskedTextBox40.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox40.TabIndex = 44
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Location = New System.Drawing.Point(21, 310)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(185, 22)
        Me.Label106.TabIndex = 96
        Me.Label106.Text = "Label45"
        '
        'MaskedTextBox41
        '
        Me.MaskedTextBox41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox41.Location = New System.Drawing.Point(206, 68)
        Me.MaskedTextBox41.Mask = "99.9999"
        Me.MaskedTextBox41.Name = "MaskedTextBox41"
        Me.MaskedTextBox41.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox41.TabIndex = 45
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Location = New System.Drawing.Point(21, 442)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(185, 22)
        Me.Label107.TabIndex = 102
        Me.Label107.Text = "Label51"
        '
        'MaskedTextBox42
        '
        Me.MaskedTextBox42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox42.Location = New System.Drawing.Point(206, 90)
        Me.MaskedTextBox42.Mask = "99.9999"
        Me.MaskedTextBox42.Name = "MaskedTextBox42"
        Me.MaskedTextBox42.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox42.TabIndex = 46
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Location = New System.Drawing.Point(21, 420)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(185, 22)
        Me.Label108.TabIndex = 101
        Me.Label108.Text = "Label50"
        '
        'MaskedTextBox43
        '
        Me.MaskedTextBox43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox43.Location = New System.Drawing.Point(206, 112)
        Me.MaskedTextBox43.Mask = "99.9999"
        Me.MaskedTextBox43.Name = "MaskedTextBox43"
        Me.MaskedTextBox43.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox43.TabIndex = 47
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(47, 507)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(119, 36)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = "CALCULAR"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Location = New System.Drawing.Point(21, 398)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(185, 22)
        Me.Label109.TabIndex = 100
        Me.Label109.Text = "Label49"
        '
        'MaskedTextBox44
        '
        Me.MaskedTextBox44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox44.Location = New System.Drawing.Point(206, 134)
        Me.MaskedTextBox44.Mask = "99.9999"
        Me.MaskedTextBox44.Name = "MaskedTextBox44"
        Me.MaskedTextBox44.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox44.TabIndex = 48
        '
        'MaskedTextBox45
        '
        Me.MaskedTextBox45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox45.Location = New System.Drawing.Point(206, 310)
        Me.MaskedTextBox45.Mask = "99.9999"
        Me.MaskedTextBox45.Name = "MaskedTextBox45"
        Me.MaskedTextBox45.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox45.TabIndex = 56
        '
        'Label110
        '
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.Location = New System.Drawing.Point(21, 376)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(185, 22)
        Me.Label110.TabIndex = 99
        Me.Label110.Text = "Label48"
        '
        'MaskedTextBox46
        '
        Me.MaskedTextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox46.Location = New System.Drawing.Point(206, 156)
        Me.MaskedTextBox46.Mask = "99.9999"
        Me.MaskedTextBox46.Name = "MaskedTextBox46"
        Me.MaskedTextBox46.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox46.TabIndex = 49
        '
        'Label111
        '
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.Location = New System.Drawing.Point(21, 354)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(185, 22)
        Me.Label111.TabIndex = 98
        Me.Label111.Text = "Label47"
        '
        'MaskedTextBox47
        '
        Me.MaskedTextBox47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox47.Location = New System.Drawing.Point(206, 178)
        Me.MaskedTextBox47.Mask = "99.9999"
        Me.MaskedTextBox47.Name = "MaskedTextBox47"
        Me.MaskedTextBox47.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox47.TabIndex = 50
        '
        'Label112
        '
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.Location = New System.Drawing.Point(21, 332)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(185, 22)
        Me.Label112.TabIndex = 97
        Me.Label112.Text = "Label46"
        '
        'MaskedTextBox48
        '
        Me.MaskedTextBox48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox48.Location = New System.Drawing.Point(206, 200)
        Me.MaskedTextBox48.Mask = "99.9999"
        Me.MaskedTextBox48.Name = "MaskedTextBox48"
        Me.MaskedTextBox48.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox48.TabIndex = 51
        '
        'MaskedTextBox49
        '
        Me.MaskedTextBox49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox49.Location = New System.Drawing.Point(206, 244)
        Me.MaskedTextBox49.Mask = "99.9999"
        Me.MaskedTextBox49.Name = "MaskedTextBox49"
        Me.MaskedTextBox49.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox49.TabIndex = 53
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.Location = New System.Drawing.Point(21, 288)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(185, 22)
        Me.Label113.TabIndex = 95
        Me.Label113.Text = "Label44"
        '
        'MaskedTextBox50
        '
        Me.MaskedTextBox50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox50.Location = New System.Drawing.Point(206, 266)
        Me.MaskedTextBox50.Mask = "99.9999"
        Me.MaskedTextBox50.Name = "MaskedTextBox50"
        Me.MaskedTextBox50.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox50.TabIndex = 54
        '
        'Label114
        '
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Location = New System.Drawing.Point(21, 266)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(185, 22)
        Me.Label114.TabIndex = 94
        Me.Label114.Text = "Label43"
        '
        'MaskedTextBox51
        '
        Me.MaskedTextBox51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox51.Location = New System.Drawing.Point(206, 288)
        Me.MaskedTextBox51.Mask = "99.9999"
        Me.MaskedTextBox51.Name = "MaskedTextBox51"
        Me.MaskedTextBox51.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox51.TabIndex = 55
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.Location = New System.Drawing.Point(21, 244)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(185, 22)
        Me.Label115.TabIndex = 93
        Me.Label115.Text = "Label42"
        '
        'MaskedTextBox52
        '
        Me.MaskedTextBox52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox52.Location = New System.Drawing.Point(206, 332)
        Me.MaskedTextBox52.Mask = "99.9999"
        Me.MaskedTextBox52.Name = "MaskedTextBox52"
        Me.MaskedTextBox52.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox52.TabIndex = 57
        '
        'Label116
        '
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.Location = New System.Drawing.Point(21, 222)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(185, 22)
        Me.Label116.TabIndex = 92
        Me.Label116.Text = "Label40"
        '
        'MaskedTextBox53
        '
        Me.MaskedTextBox53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox53.Location = New System.Drawing.Point(206, 354)
        Me.MaskedTextBox53.Mask = "99.9999"
        Me.MaskedTextBox53.Name = "MaskedTextBox53"
        Me.MaskedTextBox53.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox53.TabIndex = 58
        '
        'Label117
        '
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Location = New System.Drawing.Point(21, 200)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(185, 22)
        Me.Label117.TabIndex = 91
        Me.Label117.Text = "Label36"
        '
        'MaskedTextBox54
        '
        Me.MaskedTextBox54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox54.Location = New System.Drawing.Point(206, 376)
        Me.MaskedTextBox54.Mask = "99.9999"
        Me.MaskedTextBox54.Name = "MaskedTextBox54"
        Me.MaskedTextBox54.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox54.TabIndex = 59
        '
        'Label118
        '
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.Location = New System.Drawing.Point(21, 178)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(185, 22)
        Me.Label118.TabIndex = 90
        Me.Label118.Text = "Label35"
        '
        'MaskedTextBox55
        '
        Me.MaskedTextBox55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox55.Location = New System.Drawing.Point(206, 398)
        Me.MaskedTextBox55.Mask = "99.9999"
        Me.MaskedTextBox55.Name = "MaskedTextBox55"
        Me.MaskedTextBox55.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox55.TabIndex = 60
        '
        'Label119
        '
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.Location = New System.Drawing.Point(21, 156)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(185, 22)
        Me.Label119.TabIndex = 89
        Me.Label119.Text = "Label27"
        '
        'MaskedTextBox56
        '
        Me.MaskedTextBox56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox56.Location = New System.Drawing.Point(206, 420)
        Me.MaskedTextBox56.Mask = "99.9999"
        Me.MaskedTextBox56.Name = "MaskedTextBox56"
        Me.MaskedTextBox56.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox56.TabIndex = 61
        '
        'Label120
        '
        Me.Label120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label120.Location = New System.Drawing.Point(21, 134)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(185, 22)
        Me.Label120.TabIndex = 88
        Me.Label120.Text = "Label23"
        '
        'MaskedTextBox57
        '
        Me.MaskedTextBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaskedTextBox57.Location = New System.Drawing.Point(206, 442)
        Me.MaskedTextBox57.Mask = "99.9999"
        Me.MaskedTextBox57.Name = "MaskedTextBox57"
        Me.MaskedTextBox57.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox57.TabIndex = 62
        '
        'Label121
        '
        Me.Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label121.Location = New System.Drawing.Point(21, 112)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(185, 22)
        Me.Label121.TabIndex = 87
        Me.Label121.Text = "Label22"
        '
        'Label122
        '
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.Location = New System.Drawing.Point(21, 90)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(185, 22)
        Me.Label122.TabIndex = 86
        Me.Label122.Text = "Label21"
        '
        'Label123
        '
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.Location = New System.Drawing.Point(21, 46)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(185, 22)
        Me.Label123.TabIndex = 84
        Me.Label123.Text = "Label18"
        '
        'Label124
        '
        Me.Label124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label124.Location = New System.Drawing.Point(21, 68)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(185, 22)
        Me.Label124.TabIndex = 85
        Me.Label124.Text = "Label20"
        '
        'suma
        '
        Me.suma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.suma.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.suma.Location = New System.Drawing.Point(703, 59)
        Me.suma.Margin = New System.Windows.Forms.Padding(2)
        Me.suma.Name = "suma"
        Me.suma.ReadOnly = True
        Me.suma.Size = New System.Drawing.Size(84, 19)
        Me.suma.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.suma, "Suma de todos los componentes")
        '
        'resto
        '
        Me.resto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.resto.Location = New System.Drawing.Point(703, 77)
        Me.resto.Margin = New System.Windows.Forms.Padding(2)
        Me.resto.Name = "resto"
        Me.resto.ReadOnly = True
        Me.resto.Size = New System.Drawing.Size(84, 20)
        Me.resto.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.resto, "Cantidad necesaria en la composición para alcanzar el 100%")
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(628, 251)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(222, 43)
        Me.Button6.TabIndex = 30
        Me.Button6.Text = "NORMALIZE AND CALCULATE"
        Me.ToolTip1.SetToolTip(Me.Button6, "Adjust the composition of each component so that the total concentration is exact" & _
                "ly 100%")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(469, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 22)
        Me.Button2.TabIndex = 187
        Me.Button2.Text = "C6+ (47/35/17)"
        Me.ToolTip1.SetToolTip(Me.Button2, "Press this Button to break down C6+ into its components.")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"% mol/mol", "% kg/kg", "% m3/m3 (101.325 KPa, 15ºC)"})
        Me.ComboBox2.Location = New System.Drawing.Point(36, 8)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(169, 21)
        Me.ComboBox2.TabIndex = 182
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Change units")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(628, 186)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 43)
        Me.Button1.TabIndex = 180
        Me.Button1.Text = "DELETE"
        Me.ToolTip1.SetToolTip(Me.Button1, "Delete the concentration of all the components of the mixture")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage4.Controls.Add(Me.Label134)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Size = New System.Drawing.Size(891, 418)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Indice de Wobbe"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(5, 2)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(79, 13)
        Me.Label134.TabIndex = 88
        Me.Label134.Text = "@ 101.325kPa"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.wobbesup_15_0_c)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.wobbesup_15_0_b)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.wobbesup_15_0_a)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.wobbesup_15_15_c)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.wobbesup_15_15_b)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.wobbesup_15_15_a)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.wobbesup_0_0_c)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.wobbesup_0_0_b)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.wobbesup_0_0_a)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(53, 139)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(367, 89)
        Me.GroupBox4.TabIndex = 83
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Indice Wobbe superior"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(126, 70)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 13)
        Me.Label24.TabIndex = 107
        Me.Label24.Text = "0ºC"
        Me.Label24.Visible = False
        '
        'wobbesup_15_0_c
        '
        Me.wobbesup_15_0_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_15_0_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_15_0_c.ForeColor = System.Drawing.Color.Red
        Me.wobbesup_15_0_c.Location = New System.Drawing.Point(301, 65)
        Me.wobbesup_15_0_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_15_0_c.Name = "wobbesup_15_0_c"
        Me.wobbesup_15_0_c.Size = New System.Drawing.Size(59, 16)
        Me.wobbesup_15_0_c.TabIndex = 81
        Me.wobbesup_15_0_c.Text = "      "
        Me.wobbesup_15_0_c.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(126, 54)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 13)
        Me.Label25.TabIndex = 106
        Me.Label25.Text = "15ºC"
        '
        'wobbesup_15_0_b
        '
        Me.wobbesup_15_0_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_15_0_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_15_0_b.ForeColor = System.Drawing.Color.Red
        Me.wobbesup_15_0_b.Location = New System.Drawing.Point(236, 65)
        Me.wobbesup_15_0_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_15_0_b.Name = "wobbesup_15_0_b"
        Me.wobbesup_15_0_b.Size = New System.Drawing.Size(66, 16)
        Me.wobbesup_15_0_b.TabIndex = 80
        Me.wobbesup_15_0_b.Text = "      "
        Me.wobbesup_15_0_b.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(129, 41)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 13)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "0ºC"
        '
        'wobbesup_15_0_a
        '
        Me.wobbesup_15_0_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_15_0_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_15_0_a.ForeColor = System.Drawing.Color.Red
        Me.wobbesup_15_0_a.Location = New System.Drawing.Point(178, 65)
        Me.wobbesup_15_0_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_15_0_a.Name = "wobbesup_15_0_a"
        Me.wobbesup_15_0_a.Size = New System.Drawing.Size(62, 16)
        Me.wobbesup_15_0_a.TabIndex = 79
        Me.wobbesup_15_0_a.Text = "      "
        Me.wobbesup_15_0_a.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(134, 51)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 13)
        Me.Label33.TabIndex = 104
        Me.Label33.Text = " "
        '
        'wobbesup_15_15_c
        '
        Me.wobbesup_15_15_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_15_15_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_15_15_c.Location = New System.Drawing.Point(301, 52)
        Me.wobbesup_15_15_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_15_15_c.Name = "wobbesup_15_15_c"
        Me.wobbesup_15_15_c.Size = New System.Drawing.Size(59, 16)
        Me.wobbesup_15_15_c.TabIndex = 78
        Me.wobbesup_15_15_c.Text = "      "
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(110, 23)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(51, 13)
        Me.Label46.TabIndex = 103
        Me.Label46.Text = "T.medida"
        '
        'wobbesup_15_15_b
        '
        Me.wobbesup_15_15_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_15_15_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_15_15_b.Location = New System.Drawing.Point(236, 52)
        Me.wobbesup_15_15_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_15_15_b.Name = "wobbesup_15_15_b"
        Me.wobbesup_15_15_b.Size = New System.Drawing.Size(66, 16)
        Me.wobbesup_15_15_b.TabIndex = 77
        Me.wobbesup_15_15_b.Text = "      "
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(16, 23)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 13)
        Me.Label47.TabIndex = 102
        Me.Label47.Text = "T.Combustión"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.Location = New System.Drawing.Point(32, 69)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 13)
        Me.Label48.TabIndex = 101
        Me.Label48.Text = "15ºC"
        Me.Label48.Visible = False
        '
        'wobbesup_15_15_a
        '
        Me.wobbesup_15_15_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_15_15_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_15_15_a.Location = New System.Drawing.Point(178, 52)
        Me.wobbesup_15_15_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_15_15_a.Name = "wobbesup_15_15_a"
        Me.wobbesup_15_15_a.Size = New System.Drawing.Size(62, 16)
        Me.wobbesup_15_15_a.TabIndex = 76
        Me.wobbesup_15_15_a.Text = "      "
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(32, 54)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 13)
        Me.Label49.TabIndex = 100
        Me.Label49.Text = "15ºC"
        '
        'wobbesup_0_0_c
        '
        Me.wobbesup_0_0_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_0_0_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_0_0_c.Location = New System.Drawing.Point(301, 37)
        Me.wobbesup_0_0_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_0_0_c.Name = "wobbesup_0_0_c"
        Me.wobbesup_0_0_c.Size = New System.Drawing.Size(59, 16)
        Me.wobbesup_0_0_c.TabIndex = 72
        Me.wobbesup_0_0_c.Text = "      "
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(34, 40)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 13)
        Me.Label50.TabIndex = 99
        Me.Label50.Text = "0ºC"
        '
        'wobbesup_0_0_b
        '
        Me.wobbesup_0_0_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_0_0_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_0_0_b.Location = New System.Drawing.Point(236, 37)
        Me.wobbesup_0_0_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_0_0_b.Name = "wobbesup_0_0_b"
        Me.wobbesup_0_0_b.Size = New System.Drawing.Size(66, 16)
        Me.wobbesup_0_0_b.TabIndex = 71
        Me.wobbesup_0_0_b.Text = "      "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(40, 50)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 13)
        Me.Label51.TabIndex = 98
        Me.Label51.Text = " "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(304, 23)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 13)
        Me.Label29.TabIndex = 70
        Me.Label29.Text = "(Kwh/m3)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(239, 23)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 13)
        Me.Label30.TabIndex = 69
        Me.Label30.Text = "(Te/Nm3)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(187, 23)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 13)
        Me.Label31.TabIndex = 68
        Me.Label31.Text = "(MJ/m3)"
        '
        'wobbesup_0_0_a
        '
        Me.wobbesup_0_0_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wobbesup_0_0_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wobbesup_0_0_a.Location = New System.Drawing.Point(178, 37)
        Me.wobbesup_0_0_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.wobbesup_0_0_a.Name = "wobbesup_0_0_a"
        Me.wobbesup_0_0_a.Size = New System.Drawing.Size(62, 16)
        Me.wobbesup_0_0_a.TabIndex = 67
        Me.wobbesup_0_0_a.Text = "      "
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage3.Controls.Add(Me.Label128)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(891, 418)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Poder Calorífico"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(3, 2)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(79, 13)
        Me.Label128.TabIndex = 88
        Me.Label128.Text = "@ 101.325kPa"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label129)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_0_d)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_15_d)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_0_0_d)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_0_c)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_0_b)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_0_a)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_15_c)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_15_b)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_15_15_a)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_0_0_c)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_0_0_b)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.PoderCalInf_0_0_a)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(54, 218)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(426, 89)
        Me.GroupBox5.TabIndex = 85
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Poder Calorífico Inferior"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(352, 23)
        Me.Label129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(61, 13)
        Me.Label129.TabIndex = 92
        Me.Label129.Text = "(Kcal/Nm3)"
        '
        'PoderCalInf_15_0_d
        '
        Me.PoderCalInf_15_0_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_0_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_0_d.Location = New System.Drawing.Point(354, 66)
        Me.PoderCalInf_15_0_d.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_0_d.Name = "PoderCalInf_15_0_d"
        Me.PoderCalInf_15_0_d.Size = New System.Drawing.Size(59, 16)
        Me.PoderCalInf_15_0_d.TabIndex = 100
        Me.PoderCalInf_15_0_d.Text = "      "
        '
        'PoderCalInf_15_15_d
        '
        Me.PoderCalInf_15_15_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_15_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_15_d.Location = New System.Drawing.Point(354, 52)
        Me.PoderCalInf_15_15_d.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_15_d.Name = "PoderCalInf_15_15_d"
        Me.PoderCalInf_15_15_d.Size = New System.Drawing.Size(59, 16)
        Me.PoderCalInf_15_15_d.TabIndex = 99
        Me.PoderCalInf_15_15_d.Text = "      "
        '
        'PoderCalInf_0_0_d
        '
        Me.PoderCalInf_0_0_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_0_0_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_0_0_d.Location = New System.Drawing.Point(354, 38)
        Me.PoderCalInf_0_0_d.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_0_0_d.Name = "PoderCalInf_0_0_d"
        Me.PoderCalInf_0_0_d.Size = New System.Drawing.Size(59, 15)
        Me.PoderCalInf_0_0_d.TabIndex = 98
        Me.PoderCalInf_0_0_d.Text = "      "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(126, 72)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 13)
        Me.Label28.TabIndex = 97
        Me.Label28.Text = "0ºC"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(126, 56)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.TabIndex = 96
        Me.Label32.Text = "15ºC"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(129, 43)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 13)
        Me.Label34.TabIndex = 95
        Me.Label34.Text = "0ºC"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(134, 54)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 94
        Me.Label35.Text = " "
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(110, 25)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(51, 13)
        Me.Label36.TabIndex = 93
        Me.Label36.Text = "T.medida"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 25)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 13)
        Me.Label40.TabIndex = 92
        Me.Label40.Text = "T.Combustión"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(32, 72)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(30, 13)
        Me.Label42.TabIndex = 91
        Me.Label42.Text = "15ºC"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(32, 56)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 13)
        Me.Label43.TabIndex = 90
        Me.Label43.Text = "15ºC"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(34, 42)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 13)
        Me.Label44.TabIndex = 89
        Me.Label44.Text = "0ºC"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(40, 53)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(10, 13)
        Me.Label45.TabIndex = 88
        Me.Label45.Text = " "
        '
        'PoderCalInf_15_0_c
        '
        Me.PoderCalInf_15_0_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_0_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_0_c.Location = New System.Drawing.Point(296, 66)
        Me.PoderCalInf_15_0_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_0_c.Name = "PoderCalInf_15_0_c"
        Me.PoderCalInf_15_0_c.Size = New System.Drawing.Size(59, 16)
        Me.PoderCalInf_15_0_c.TabIndex = 81
        Me.PoderCalInf_15_0_c.Text = "      "
        '
        'PoderCalInf_15_0_b
        '
        Me.PoderCalInf_15_0_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_0_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_0_b.Location = New System.Drawing.Point(245, 66)
        Me.PoderCalInf_15_0_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_0_b.Name = "PoderCalInf_15_0_b"
        Me.PoderCalInf_15_0_b.Size = New System.Drawing.Size(57, 16)
        Me.PoderCalInf_15_0_b.TabIndex = 80
        Me.PoderCalInf_15_0_b.Text = "      "
        '
        'PoderCalInf_15_0_a
        '
        Me.PoderCalInf_15_0_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_0_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_0_a.Location = New System.Drawing.Point(189, 66)
        Me.PoderCalInf_15_0_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_0_a.Name = "PoderCalInf_15_0_a"
        Me.PoderCalInf_15_0_a.Size = New System.Drawing.Size(62, 16)
        Me.PoderCalInf_15_0_a.TabIndex = 79
        Me.PoderCalInf_15_0_a.Text = "      "
        '
        'PoderCalInf_15_15_c
        '
        Me.PoderCalInf_15_15_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_15_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_15_c.Location = New System.Drawing.Point(296, 52)
        Me.PoderCalInf_15_15_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_15_c.Name = "PoderCalInf_15_15_c"
        Me.PoderCalInf_15_15_c.Size = New System.Drawing.Size(59, 16)
        Me.PoderCalInf_15_15_c.TabIndex = 78
        Me.PoderCalInf_15_15_c.Text = "      "
        '
        'PoderCalInf_15_15_b
        '
        Me.PoderCalInf_15_15_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_15_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_15_b.Location = New System.Drawing.Point(245, 52)
        Me.PoderCalInf_15_15_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_15_b.Name = "PoderCalInf_15_15_b"
        Me.PoderCalInf_15_15_b.Size = New System.Drawing.Size(57, 16)
        Me.PoderCalInf_15_15_b.TabIndex = 77
        Me.PoderCalInf_15_15_b.Text = "      "
        '
        'PoderCalInf_15_15_a
        '
        Me.PoderCalInf_15_15_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_15_15_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_15_15_a.Location = New System.Drawing.Point(189, 52)
        Me.PoderCalInf_15_15_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_15_15_a.Name = "PoderCalInf_15_15_a"
        Me.PoderCalInf_15_15_a.Size = New System.Drawing.Size(62, 16)
        Me.PoderCalInf_15_15_a.TabIndex = 76
        Me.PoderCalInf_15_15_a.Text = "      "
        '
        'PoderCalInf_0_0_c
        '
        Me.PoderCalInf_0_0_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_0_0_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_0_0_c.Location = New System.Drawing.Point(296, 38)
        Me.PoderCalInf_0_0_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_0_0_c.Name = "PoderCalInf_0_0_c"
        Me.PoderCalInf_0_0_c.Size = New System.Drawing.Size(59, 15)
        Me.PoderCalInf_0_0_c.TabIndex = 72
        Me.PoderCalInf_0_0_c.Text = "      "
        '
        'PoderCalInf_0_0_b
        '
        Me.PoderCalInf_0_0_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_0_0_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_0_0_b.Location = New System.Drawing.Point(245, 38)
        Me.PoderCalInf_0_0_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_0_0_b.Name = "PoderCalInf_0_0_b"
        Me.PoderCalInf_0_0_b.Size = New System.Drawing.Size(57, 16)
        Me.PoderCalInf_0_0_b.TabIndex = 71
        Me.PoderCalInf_0_0_b.Text = "      "
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(294, 24)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(53, 13)
        Me.Label37.TabIndex = 70
        Me.Label37.Text = "(Kwh/m3)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(241, 23)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 13)
        Me.Label38.TabIndex = 69
        Me.Label38.Text = "(Te/Nm3)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(187, 23)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 13)
        Me.Label39.TabIndex = 68
        Me.Label39.Text = "(MJ/m3)"
        '
        'PoderCalInf_0_0_a
        '
        Me.PoderCalInf_0_0_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalInf_0_0_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalInf_0_0_a.Location = New System.Drawing.Point(189, 38)
        Me.PoderCalInf_0_0_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalInf_0_0_a.Name = "PoderCalInf_0_0_a"
        Me.PoderCalInf_0_0_a.Size = New System.Drawing.Size(62, 16)
        Me.PoderCalInf_0_0_a.TabIndex = 67
        Me.PoderCalInf_0_0_a.Text = "      "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(25, 49)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(11, 13)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = " "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label125)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_0_d)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_15_d)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_0_0_d)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_0_c)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_0_b)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_0_a)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_15_c)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_15_b)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_15_15_a)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_0_0_c)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_0_0_b)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.PoderCalSup_0_0_a)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(54, 125)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(426, 89)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Poder Calorífico Superior"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(352, 22)
        Me.Label125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(61, 13)
        Me.Label125.TabIndex = 91
        Me.Label125.Text = "(Kcal/Nm3)"
        '
        'PoderCalSup_15_0_d
        '
        Me.PoderCalSup_15_0_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_0_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_0_d.Location = New System.Drawing.Point(354, 65)
        Me.PoderCalSup_15_0_d.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_0_d.Name = "PoderCalSup_15_0_d"
        Me.PoderCalSup_15_0_d.Size = New System.Drawing.Size(58, 16)
        Me.PoderCalSup_15_0_d.TabIndex = 90
        Me.PoderCalSup_15_0_d.Text = "      "
        '
        'PoderCalSup_15_15_d
        '
        Me.PoderCalSup_15_15_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_15_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_15_d.Location = New System.Drawing.Point(354, 51)
        Me.PoderCalSup_15_15_d.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_15_d.Name = "PoderCalSup_15_15_d"
        Me.PoderCalSup_15_15_d.Size = New System.Drawing.Size(58, 16)
        Me.PoderCalSup_15_15_d.TabIndex = 89
        Me.PoderCalSup_15_15_d.Text = "      "
        '
        'PoderCalSup_0_0_d
        '
        Me.PoderCalSup_0_0_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_0_0_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_0_0_d.Location = New System.Drawing.Point(354, 37)
        Me.PoderCalSup_0_0_d.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_0_0_d.Name = "PoderCalSup_0_0_d"
        Me.PoderCalSup_0_0_d.Size = New System.Drawing.Size(58, 16)
        Me.PoderCalSup_0_0_d.TabIndex = 88
        Me.PoderCalSup_0_0_d.Text = "      "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(126, 68)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 87
        Me.Label21.Text = "0ºC"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(126, 52)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 86
        Me.Label22.Text = "15ºC"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(129, 39)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 13)
        Me.Label23.TabIndex = 85
        Me.Label23.Text = "0ºC"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(134, 50)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = " "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(110, 21)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 13)
        Me.Label20.TabIndex = 83
        Me.Label20.Text = "T.medida"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 21)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(72, 13)
        Me.Label18.TabIndex = 82
        Me.Label18.Text = "T.Combustión"
        '
        'PoderCalSup_15_0_c
        '
        Me.PoderCalSup_15_0_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_0_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_0_c.Location = New System.Drawing.Point(296, 65)
        Me.PoderCalSup_15_0_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_0_c.Name = "PoderCalSup_15_0_c"
        Me.PoderCalSup_15_0_c.Size = New System.Drawing.Size(59, 16)
        Me.PoderCalSup_15_0_c.TabIndex = 81
        Me.PoderCalSup_15_0_c.Text = "      "
        '
        'PoderCalSup_15_0_b
        '
        Me.PoderCalSup_15_0_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_0_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_0_b.Location = New System.Drawing.Point(244, 65)
        Me.PoderCalSup_15_0_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_0_b.Name = "PoderCalSup_15_0_b"
        Me.PoderCalSup_15_0_b.Size = New System.Drawing.Size(58, 16)
        Me.PoderCalSup_15_0_b.TabIndex = 80
        Me.PoderCalSup_15_0_b.Text = "      "
        '
        'PoderCalSup_15_0_a
        '
        Me.PoderCalSup_15_0_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_0_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_0_a.Location = New System.Drawing.Point(189, 65)
        Me.PoderCalSup_15_0_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_0_a.Name = "PoderCalSup_15_0_a"
        Me.PoderCalSup_15_0_a.Size = New System.Drawing.Size(62, 16)
        Me.PoderCalSup_15_0_a.TabIndex = 79
        Me.PoderCalSup_15_0_a.Text = "      "
        '
        'PoderCalSup_15_15_c
        '
        Me.PoderCalSup_15_15_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_15_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_15_c.Location = New System.Drawing.Point(296, 51)
        Me.PoderCalSup_15_15_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_15_c.Name = "PoderCalSup_15_15_c"
        Me.PoderCalSup_15_15_c.Size = New System.Drawing.Size(59, 16)
        Me.PoderCalSup_15_15_c.TabIndex = 78
        Me.PoderCalSup_15_15_c.Text = "      "
        '
        'PoderCalSup_15_15_b
        '
        Me.PoderCalSup_15_15_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_15_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_15_b.Location = New System.Drawing.Point(244, 51)
        Me.PoderCalSup_15_15_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_15_b.Name = "PoderCalSup_15_15_b"
        Me.PoderCalSup_15_15_b.Size = New System.Drawing.Size(58, 16)
        Me.PoderCalSup_15_15_b.TabIndex = 77
        Me.PoderCalSup_15_15_b.Text = "      "
        '
        'PoderCalSup_15_15_a
        '
        Me.PoderCalSup_15_15_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_15_15_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_15_15_a.Location = New System.Drawing.Point(189, 51)
        Me.PoderCalSup_15_15_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_15_15_a.Name = "PoderCalSup_15_15_a"
        Me.PoderCalSup_15_15_a.Size = New System.Drawing.Size(62, 16)
        Me.PoderCalSup_15_15_a.TabIndex = 76
        Me.PoderCalSup_15_15_a.Text = "      "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(32, 67)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "15ºC"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 52)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "15ºC"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 38)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "0ºC"
        '
        'PoderCalSup_0_0_c
        '
        Me.PoderCalSup_0_0_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_0_0_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_0_0_c.Location = New System.Drawing.Point(296, 37)
        Me.PoderCalSup_0_0_c.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_0_0_c.Name = "PoderCalSup_0_0_c"
        Me.PoderCalSup_0_0_c.Size = New System.Drawing.Size(59, 16)
        Me.PoderCalSup_0_0_c.TabIndex = 72
        Me.PoderCalSup_0_0_c.Text = "      "
        '
        'PoderCalSup_0_0_b
        '
        Me.PoderCalSup_0_0_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_0_0_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_0_0_b.Location = New System.Drawing.Point(244, 37)
        Me.PoderCalSup_0_0_b.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_0_0_b.Name = "PoderCalSup_0_0_b"
        Me.PoderCalSup_0_0_b.Size = New System.Drawing.Size(58, 16)
        Me.PoderCalSup_0_0_b.TabIndex = 71
        Me.PoderCalSup_0_0_b.Text = "      "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(295, 22)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "(Kwh/m3)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(239, 22)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "(Te/Nm3)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(189, 22)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "(MJ/m3)"
        '
        'PoderCalSup_0_0_a
        '
        Me.PoderCalSup_0_0_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PoderCalSup_0_0_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoderCalSup_0_0_a.Location = New System.Drawing.Point(189, 37)
        Me.PoderCalSup_0_0_a.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PoderCalSup_0_0_a.Name = "PoderCalSup_0_0_a"
        Me.PoderCalSup_0_0_a.Size = New System.Drawing.Size(62, 16)
        Me.PoderCalSup_0_0_a.TabIndex = 67
        Me.PoderCalSup_0_0_a.Text = "      "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(40, 49)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = " "
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.PMmedio)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(891, 418)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Densidad/Compresibilidad"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(5, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 13)
        Me.Label55.TabIndex = 87
        Me.Label55.Text = "@ 101.325kPa"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.densidadreal_20)
        Me.GroupBox3.Controls.Add(Me.densidadreal_15)
        Me.GroupBox3.Controls.Add(Me.densidadreal_0)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.densidadrelativa_20)
        Me.GroupBox3.Controls.Add(Me.densidadrelativa_15)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.densidadrelativa_0)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(142, 81)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(241, 97)
        Me.GroupBox3.TabIndex = 86
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Densidades "
        '
        'densidadreal_20
        '
        Me.densidadreal_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.densidadreal_20.Location = New System.Drawing.Point(122, 63)
        Me.densidadreal_20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.densidadreal_20.Name = "densidadreal_20"
        Me.densidadreal_20.Size = New System.Drawing.Size(76, 16)
        Me.densidadreal_20.TabIndex = 77
        Me.densidadreal_20.Text = "              "
        '
        'densidadreal_15
        '
        Me.densidadreal_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.densidadreal_15.Location = New System.Drawing.Point(122, 49)
        Me.densidadreal_15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.densidadreal_15.Name = "densidadreal_15"
        Me.densidadreal_15.Size = New System.Drawing.Size(76, 16)
        Me.densidadreal_15.TabIndex = 76
        Me.densidadreal_15.Text = "              "
        '
        'densidadreal_0
        '
        Me.densidadreal_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.densidadreal_0.Location = New System.Drawing.Point(122, 35)
        Me.densidadreal_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.densidadreal_0.Name = "densidadreal_0"
        Me.densidadreal_0.Size = New System.Drawing.Size(76, 16)
        Me.densidadreal_0.TabIndex = 75
        Me.densidadreal_0.Text = "              "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(120, 21)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 13)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "Real (Kg/m3)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(52, 21)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 13)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Relativa"
        '
        'densidadrelativa_20
        '
        Me.densidadrelativa_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.densidadrelativa_20.Location = New System.Drawing.Point(55, 63)
        Me.densidadrelativa_20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.densidadrelativa_20.Name = "densidadrelativa_20"
        Me.densidadrelativa_20.Size = New System.Drawing.Size(74, 16)
        Me.densidadrelativa_20.TabIndex = 72
        Me.densidadrelativa_20.Text = "              "
        '
        'densidadrelativa_15
        '
        Me.densidadrelativa_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.densidadrelativa_15.Location = New System.Drawing.Point(55, 49)
        Me.densidadrelativa_15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.densidadrelativa_15.Name = "densidadrelativa_15"
        Me.densidadrelativa_15.Size = New System.Drawing.Size(74, 16)
        Me.densidadrelativa_15.TabIndex = 71
        Me.densidadrelativa_15.Text = "              "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 64)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "(20ºC)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 50)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "(15ºC)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 35)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "(0ºC)"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(120, 50)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 14)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "     "
        '
        'densidadrelativa_0
        '
        Me.densidadrelativa_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.densidadrelativa_0.Location = New System.Drawing.Point(55, 35)
        Me.densidadrelativa_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.densidadrelativa_0.Name = "densidadrelativa_0"
        Me.densidadrelativa_0.Size = New System.Drawing.Size(74, 16)
        Me.densidadrelativa_0.TabIndex = 67
        Me.densidadrelativa_0.Text = "              "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(68, 66)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "   "
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(201, 285)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 13)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "Peso Molecular Medio"
        '
        'PMmedio
        '
        Me.PMmedio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PMmedio.Location = New System.Drawing.Point(203, 302)
        Me.PMmedio.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.PMmedio.Name = "PMmedio"
        Me.PMmedio.Size = New System.Drawing.Size(106, 16)
        Me.PMmedio.TabIndex = 85
        Me.PMmedio.Text = "      "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.z20)
        Me.GroupBox1.Controls.Add(Me.z0)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.z15)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(171, 204)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(177, 63)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Compresibilidad (Z)"
        Me.GroupBox1.UseWaitCursor = True
        '
        'z20
        '
        Me.z20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z20.Location = New System.Drawing.Point(114, 41)
        Me.z20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.z20.Name = "z20"
        Me.z20.Size = New System.Drawing.Size(51, 14)
        Me.z20.TabIndex = 5
        Me.z20.Text = "     "
        Me.z20.UseWaitCursor = True
        '
        'z0
        '
        Me.z0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z0.Location = New System.Drawing.Point(8, 41)
        Me.z0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.z0.Name = "z0"
        Me.z0.Size = New System.Drawing.Size(54, 14)
        Me.z0.TabIndex = 3
        Me.z0.Text = " "
        Me.z0.UseWaitCursor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(112, 28)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "20ºC"
        Me.Label3.UseWaitCursor = True
        '
        'z15
        '
        Me.z15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.z15.Location = New System.Drawing.Point(60, 41)
        Me.z15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.z15.Name = "z15"
        Me.z15.Size = New System.Drawing.Size(54, 14)
        Me.z15.TabIndex = 4
        Me.z15.Text = "   "
        Me.z15.UseWaitCursor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(65, 28)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "15ºC"
        Me.Label2.UseWaitCursor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "0ºC"
        Me.Label1.UseWaitCursor = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.resto)
        Me.TabPage1.Controls.Add(Me.suma)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(891, 418)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Composición"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(635, 137)
        Me.Button10.Margin = New System.Windows.Forms.Padding(2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(152, 29)
        Me.Button10.TabIndex = 185
        Me.Button10.Text = "CALCULAR"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdComponente, Me.Component, Me.Percent, Me.Auxiliar, Me.FraccMolar, Me.MasaMolar})
        Me.DataGridView1.Location = New System.Drawing.Point(36, 58)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(572, 337)
        Me.DataGridView1.TabIndex = 179
        '
        'IdComponente
        '
        Me.IdComponente.HeaderText = "#"
        Me.IdComponente.Name = "IdComponente"
        Me.IdComponente.ReadOnly = True
        Me.IdComponente.Width = 22
        '
        'Component
        '
        Me.Component.HeaderText = "Component"
        Me.Component.Name = "Component"
        Me.Component.ReadOnly = True
        Me.Component.Width = 320
        '
        'Percent
        '
        DataGridViewCellStyle1.Format = "N4"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Percent.DefaultCellStyle = DataGridViewCellStyle1
        Me.Percent.HeaderText = "%"
        Me.Percent.Name = "Percent"
        Me.Percent.Width = 90
        '
        'Auxiliar
        '
        DataGridViewCellStyle2.Format = "N4"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Auxiliar.DefaultCellStyle = DataGridViewCellStyle2
        Me.Auxiliar.HeaderText = "Auxiliar"
        Me.Auxiliar.Name = "Auxiliar"
        Me.Auxiliar.Visible = False
        '
        'FraccMolar
        '
        DataGridViewCellStyle3.Format = "N4"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.FraccMolar.DefaultCellStyle = DataGridViewCellStyle3
        Me.FraccMolar.HeaderText = "FraccMolar"
        Me.FraccMolar.Name = "FraccMolar"
        Me.FraccMolar.Visible = False
        '
        'MasaMolar
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MasaMolar.DefaultCellStyle = DataGridViewCellStyle4
        Me.MasaMolar.HeaderText = "Molar Mass"
        Me.MasaMolar.Name = "MasaMolar"
        Me.MasaMolar.ReadOnly = True
        Me.MasaMolar.Width = 75
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(33, 40)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(72, 13)
        Me.Label54.TabIndex = 125
        Me.Label54.Text = "Componentes"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(642, 81)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(35, 13)
        Me.Label53.TabIndex = 124
        Me.Label53.Text = "Resto"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(642, 63)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(36, 13)
        Me.Label52.TabIndex = 123
        Me.Label52.Text = "Total"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(9, 32)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(899, 444)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBox1)
        Me.TabPage7.Controls.Add(Me.Label133)
        Me.TabPage7.Controls.Add(Me.Label127)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(891, 418)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "About GNCalc"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(354, 235)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(182, 20)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.Text = "www.dalsanor.com"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(265, 163)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(105, 13)
        Me.Label133.TabIndex = 46
        Me.Label133.Text = "DEVELOPED BY:"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(333, 201)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(293, 31)
        Me.Label127.TabIndex = 45
        Me.Label127.Text = "Contoso Labs"
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(71, 25)
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label126.Font = New System.Drawing.Font("Comic Sans MS", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Red
        Me.Label126.Location = New System.Drawing.Point(5, 5)
        Me.Label126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(268, 19)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = "DEMO (Methane concentration is fixed)"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(839, 7)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(25, 17)
        Me.Picture1.TabIndex = 36
        Me.Picture1.TabStop = False
        Me.Picture1.Visible = False
        '
        'Spain
        '
        Me.Spain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Spain.Cursor = System.Windows.Forms.Cursors.Default
        Me.Spain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Spain.Image = CType(resources.GetObject("Spain.Image"), System.Drawing.Image)
        Me.Spain.Location = New System.Drawing.Point(880, 7)
        Me.Spain.Name = "Spain"
        Me.Spain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Spain.Size = New System.Drawing.Size(28, 17)
        Me.Spain.TabIndex = 35
        Me.Spain.TabStop = False
        Me.Spain.Visible = False
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(683, 5)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(118, 31)
        Me.Label130.TabIndex = 38
        Me.Label130.Text = "Labs"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Trebuchet MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label131.Location = New System.Drawing.Point(517, 5)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(169, 31)
        Me.Label131.TabIndex = 37
        Me.Label131.Text = "Contoso"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label132.Location = New System.Drawing.Point(554, 32)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(200, 17)
        Me.Label132.TabIndex = 39
        Me.Label132.Text = "www.dalsanor.com"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(916, 485)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Spain)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "GNCalc"
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Spain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
