Partial Class frmResultQuestionnaire
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button
        Me.Frame16 = New System.Windows.Forms.GroupBox
        Me.Frame34 = New System.Windows.Forms.GroupBox
        Me.Frame35 = New System.Windows.Forms.GroupBox
        Me._chkQ_137 = New System.Windows.Forms.CheckBox
        Me._chkQ_138 = New System.Windows.Forms.CheckBox
        Me._chkQ_139 = New System.Windows.Forms.CheckBox
        Me._chkQ_140 = New System.Windows.Forms.CheckBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Frame32 = New System.Windows.Forms.GroupBox
        Me.Frame33 = New System.Windows.Forms.GroupBox
        Me._chkQ_136 = New System.Windows.Forms.CheckBox
        Me._chkQ_135 = New System.Windows.Forms.CheckBox
        Me._chkQ_134 = New System.Windows.Forms.CheckBox
        Me._chkQ_133 = New System.Windows.Forms.CheckBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Frame15 = New System.Windows.Forms.GroupBox
        Me.Frame30 = New System.Windows.Forms.GroupBox
        Me.Frame31 = New System.Windows.Forms.GroupBox
        Me._chkQ_132 = New System.Windows.Forms.CheckBox
        Me._chkQ_110 = New System.Windows.Forms.CheckBox
        Me._chkQ_131 = New System.Windows.Forms.CheckBox
        Me._chkQ_109 = New System.Windows.Forms.CheckBox
        Me._chkQ_108 = New System.Windows.Forms.CheckBox
        Me._chkQ_107 = New System.Windows.Forms.CheckBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Frame28 = New System.Windows.Forms.GroupBox
        Me.Frame29 = New System.Windows.Forms.GroupBox
        Me.Label58 = New System.Windows.Forms.Label
        Me._chkQ_120 = New System.Windows.Forms.CheckBox
        Me._chkQ_129 = New System.Windows.Forms.CheckBox
        Me._chkQ_119 = New System.Windows.Forms.CheckBox
        Me._chkQ_130 = New System.Windows.Forms.CheckBox
        Me._chkQ_127 = New System.Windows.Forms.CheckBox
        Me._chkQ_128 = New System.Windows.Forms.CheckBox
        Me._chkQ_125 = New System.Windows.Forms.CheckBox
        Me._chkQ_126 = New System.Windows.Forms.CheckBox
        Me._chkQ_111 = New System.Windows.Forms.CheckBox
        Me._chkQ_112 = New System.Windows.Forms.CheckBox
        Me._chkQ_113 = New System.Windows.Forms.CheckBox
        Me._chkQ_114 = New System.Windows.Forms.CheckBox
        Me._chkQ_115 = New System.Windows.Forms.CheckBox
        Me._chkQ_116 = New System.Windows.Forms.CheckBox
        Me._chkQ_117 = New System.Windows.Forms.CheckBox
        Me._chkQ_118 = New System.Windows.Forms.CheckBox
        Me._chkQ_121 = New System.Windows.Forms.CheckBox
        Me._chkQ_122 = New System.Windows.Forms.CheckBox
        Me._chkQ_123 = New System.Windows.Forms.CheckBox
        Me._chkQ_124 = New System.Windows.Forms.CheckBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Frame14 = New System.Windows.Forms.GroupBox
        Me.Frame26 = New System.Windows.Forms.GroupBox
        Me.Frame27 = New System.Windows.Forms.GroupBox
        Me.Label55 = New System.Windows.Forms.Label
        Me._chkQ_91 = New System.Windows.Forms.CheckBox
        Me._chkQ_92 = New System.Windows.Forms.CheckBox
        Me._chkQ_93 = New System.Windows.Forms.CheckBox
        Me._chkQ_94 = New System.Windows.Forms.CheckBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me._chkQ_105 = New System.Windows.Forms.CheckBox
        Me._chkQ_106 = New System.Windows.Forms.CheckBox
        Me.Frame24 = New System.Windows.Forms.GroupBox
        Me.Frame25 = New System.Windows.Forms.GroupBox
        Me.CheckBox21 = New System.Windows.Forms.CheckBox
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.CheckBox22 = New System.Windows.Forms.CheckBox
        Me.ChkBox_LowRQMale8No = New System.Windows.Forms.CheckBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.CheckBox20 = New System.Windows.Forms.CheckBox
        Me.ChkBox_LowRQMale8Yes = New System.Windows.Forms.CheckBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.ChkBox_LowRQMale7No = New System.Windows.Forms.CheckBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.ChkBox_LowRQMale7Yes = New System.Windows.Forms.CheckBox
        Me._chkQ_104 = New System.Windows.Forms.CheckBox
        Me._chkQ_103 = New System.Windows.Forms.CheckBox
        Me._chkQ_102 = New System.Windows.Forms.CheckBox
        Me._chkQ_101 = New System.Windows.Forms.CheckBox
        Me._chkQ_100 = New System.Windows.Forms.CheckBox
        Me._chkQ_99 = New System.Windows.Forms.CheckBox
        Me._chkQ_98 = New System.Windows.Forms.CheckBox
        Me._chkQ_97 = New System.Windows.Forms.CheckBox
        Me._chkQ_96 = New System.Windows.Forms.CheckBox
        Me._chkQ_95 = New System.Windows.Forms.CheckBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Frame13 = New System.Windows.Forms.GroupBox
        Me.Frame20 = New System.Windows.Forms.GroupBox
        Me.Frame21 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me._chkQ_75 = New System.Windows.Forms.CheckBox
        Me._chkQ_76 = New System.Windows.Forms.CheckBox
        Me._chkQ_77 = New System.Windows.Forms.CheckBox
        Me._chkQ_78 = New System.Windows.Forms.CheckBox
        Me._chkQ_79 = New System.Windows.Forms.CheckBox
        Me._chkQ_80 = New System.Windows.Forms.CheckBox
        Me._chkQ_81 = New System.Windows.Forms.CheckBox
        Me._chkQ_82 = New System.Windows.Forms.CheckBox
        Me._chkQ_83 = New System.Windows.Forms.CheckBox
        Me._chkQ_84 = New System.Windows.Forms.CheckBox
        Me._chkQ_85 = New System.Windows.Forms.CheckBox
        Me._chkQ_86 = New System.Windows.Forms.CheckBox
        Me._chkQ_87 = New System.Windows.Forms.CheckBox
        Me._chkQ_88 = New System.Windows.Forms.CheckBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Frame22 = New System.Windows.Forms.GroupBox
        Me.Frame23 = New System.Windows.Forms.GroupBox
        Me._chkQ_72 = New System.Windows.Forms.CheckBox
        Me._chkQ_89 = New System.Windows.Forms.CheckBox
        Me._chkQ_71 = New System.Windows.Forms.CheckBox
        Me._chkQ_70 = New System.Windows.Forms.CheckBox
        Me._chkQ_90 = New System.Windows.Forms.CheckBox
        Me._chkQ_69 = New System.Windows.Forms.CheckBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Frame17 = New System.Windows.Forms.GroupBox
        Me._chkQ_205 = New System.Windows.Forms.CheckBox
        Me._chkQ_206 = New System.Windows.Forms.CheckBox
        Me._chkQ_207 = New System.Windows.Forms.CheckBox
        Me._chkQ_208 = New System.Windows.Forms.CheckBox
        Me._chkQ_209 = New System.Windows.Forms.CheckBox
        Me._chkQ_210 = New System.Windows.Forms.CheckBox
        Me._chkQ_211 = New System.Windows.Forms.CheckBox
        Me._chkQ_212 = New System.Windows.Forms.CheckBox
        Me._chkQ_213 = New System.Windows.Forms.CheckBox
        Me._chkQ_214 = New System.Windows.Forms.CheckBox
        Me._chkQ_215 = New System.Windows.Forms.CheckBox
        Me._chkQ_216 = New System.Windows.Forms.CheckBox
        Me._chkQ_217 = New System.Windows.Forms.CheckBox
        Me._chkQ_218 = New System.Windows.Forms.CheckBox
        Me._chkQ_74 = New System.Windows.Forms.CheckBox
        Me._chkQ_73 = New System.Windows.Forms.CheckBox
        Me._chkQ_219 = New System.Windows.Forms.CheckBox
        Me._chkQ_220 = New System.Windows.Forms.CheckBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.Frame19 = New System.Windows.Forms.GroupBox
        Me.Frame18 = New System.Windows.Forms.GroupBox
        Me._chkQ_68 = New System.Windows.Forms.CheckBox
        Me._chkQ_67 = New System.Windows.Forms.CheckBox
        Me._chkQ_66 = New System.Windows.Forms.CheckBox
        Me._chkQ_65 = New System.Windows.Forms.CheckBox
        Me._chkQ_64 = New System.Windows.Forms.CheckBox
        Me._chkQ_63 = New System.Windows.Forms.CheckBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Frame12 = New System.Windows.Forms.GroupBox
        Me._chkQ_39 = New System.Windows.Forms.CheckBox
        Me._chkQ_40 = New System.Windows.Forms.CheckBox
        Me._chkQ_41 = New System.Windows.Forms.CheckBox
        Me._chkQ_42 = New System.Windows.Forms.CheckBox
        Me._chkQ_43 = New System.Windows.Forms.CheckBox
        Me._chkQ_44 = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me._chkQ_61 = New System.Windows.Forms.CheckBox
        Me._chkQ_62 = New System.Windows.Forms.CheckBox
        Me._chkQ_47 = New System.Windows.Forms.CheckBox
        Me._chkQ_48 = New System.Windows.Forms.CheckBox
        Me._chkQ_58 = New System.Windows.Forms.CheckBox
        Me._chkQ_57 = New System.Windows.Forms.CheckBox
        Me._chkQ_56 = New System.Windows.Forms.CheckBox
        Me._chkQ_55 = New System.Windows.Forms.CheckBox
        Me._chkQ_54 = New System.Windows.Forms.CheckBox
        Me._chkQ_53 = New System.Windows.Forms.CheckBox
        Me._chkQ_52 = New System.Windows.Forms.CheckBox
        Me._chkQ_51 = New System.Windows.Forms.CheckBox
        Me._chkQ_50 = New System.Windows.Forms.CheckBox
        Me._chkQ_49 = New System.Windows.Forms.CheckBox
        Me._chkQ_46 = New System.Windows.Forms.CheckBox
        Me._chkQ_45 = New System.Windows.Forms.CheckBox
        Me._chkQ_60 = New System.Windows.Forms.CheckBox
        Me._chkQ_59 = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me._chkQ_35 = New System.Windows.Forms.CheckBox
        Me._chkQ_36 = New System.Windows.Forms.CheckBox
        Me._chkQ_37 = New System.Windows.Forms.CheckBox
        Me._chkQ_38 = New System.Windows.Forms.CheckBox
        Me._chkQ_21 = New System.Windows.Forms.CheckBox
        Me._chkQ_22 = New System.Windows.Forms.CheckBox
        Me._chkQ_23 = New System.Windows.Forms.CheckBox
        Me._chkQ_24 = New System.Windows.Forms.CheckBox
        Me._chkQ_25 = New System.Windows.Forms.CheckBox
        Me._chkQ_26 = New System.Windows.Forms.CheckBox
        Me._chkQ_27 = New System.Windows.Forms.CheckBox
        Me._chkQ_28 = New System.Windows.Forms.CheckBox
        Me._chkQ_29 = New System.Windows.Forms.CheckBox
        Me._chkQ_30 = New System.Windows.Forms.CheckBox
        Me._chkQ_31 = New System.Windows.Forms.CheckBox
        Me._chkQ_32 = New System.Windows.Forms.CheckBox
        Me._chkQ_33 = New System.Windows.Forms.CheckBox
        Me._chkQ_34 = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me._chkQ_1 = New System.Windows.Forms.CheckBox
        Me._chkQ_2 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me._chkQ_20 = New System.Windows.Forms.CheckBox
        Me._chkQ_19 = New System.Windows.Forms.CheckBox
        Me._chkQ_3 = New System.Windows.Forms.CheckBox
        Me._chkQ_4 = New System.Windows.Forms.CheckBox
        Me._chkQ_18 = New System.Windows.Forms.CheckBox
        Me._chkQ_17 = New System.Windows.Forms.CheckBox
        Me._chkQ_16 = New System.Windows.Forms.CheckBox
        Me._chkQ_15 = New System.Windows.Forms.CheckBox
        Me._chkQ_14 = New System.Windows.Forms.CheckBox
        Me._chkQ_13 = New System.Windows.Forms.CheckBox
        Me._chkQ_12 = New System.Windows.Forms.CheckBox
        Me._chkQ_11 = New System.Windows.Forms.CheckBox
        Me._chkQ_10 = New System.Windows.Forms.CheckBox
        Me._chkQ_9 = New System.Windows.Forms.CheckBox
        Me._chkQ_8 = New System.Windows.Forms.CheckBox
        Me._chkQ_7 = New System.Windows.Forms.CheckBox
        Me._chkQ_6 = New System.Windows.Forms.CheckBox
        Me._chkQ_5 = New System.Windows.Forms.CheckBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkQ = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.LowRETabPage = New System.Windows.Forms.TabPage
        Me.HighRETabPage = New System.Windows.Forms.TabPage
        Me.NormalRETabPage = New System.Windows.Forms.TabPage
        Me.HighRQTabPage = New System.Windows.Forms.TabPage
        Me.LowRQMaleTabPage = New System.Windows.Forms.TabPage
        Me.LowRQFemaleTabPage = New System.Windows.Forms.TabPage
        Me.NormalRQTabPage = New System.Windows.Forms.TabPage
        Me.Frame16.SuspendLayout()
        Me.Frame34.SuspendLayout()
        Me.Frame35.SuspendLayout()
        Me.Frame32.SuspendLayout()
        Me.Frame33.SuspendLayout()
        Me.Frame15.SuspendLayout()
        Me.Frame30.SuspendLayout()
        Me.Frame31.SuspendLayout()
        Me.Frame28.SuspendLayout()
        Me.Frame29.SuspendLayout()
        Me.Frame14.SuspendLayout()
        Me.Frame26.SuspendLayout()
        Me.Frame27.SuspendLayout()
        Me.Frame24.SuspendLayout()
        Me.Frame25.SuspendLayout()
        Me.Frame13.SuspendLayout()
        Me.Frame20.SuspendLayout()
        Me.Frame21.SuspendLayout()
        Me.Frame22.SuspendLayout()
        Me.Frame23.SuspendLayout()
        Me.Frame17.SuspendLayout()
        Me.Frame11.SuspendLayout()
        Me.Frame19.SuspendLayout()
        Me.Frame18.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Frame12.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        CType(Me.chkQ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.LowRETabPage.SuspendLayout()
        Me.HighRETabPage.SuspendLayout()
        Me.NormalRETabPage.SuspendLayout()
        Me.HighRQTabPage.SuspendLayout()
        Me.LowRQMaleTabPage.SuspendLayout()
        Me.LowRQFemaleTabPage.SuspendLayout()
        Me.NormalRQTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(593, 578)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(89, 29)
        Me.Command1.TabIndex = 7
        Me.Command1.Text = "Save && Close"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame16
        '
        Me.Frame16.BackColor = System.Drawing.SystemColors.Control
        Me.Frame16.Controls.Add(Me.Frame34)
        Me.Frame16.Controls.Add(Me.Frame32)
        Me.Frame16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame16.Location = New System.Drawing.Point(3, 3)
        Me.Frame16.Name = "Frame16"
        Me.Frame16.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame16.Size = New System.Drawing.Size(701, 517)
        Me.Frame16.TabIndex = 97
        Me.Frame16.TabStop = False
        '
        'Frame34
        '
        Me.Frame34.BackColor = System.Drawing.SystemColors.Control
        Me.Frame34.Controls.Add(Me.Frame35)
        Me.Frame34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame34.Location = New System.Drawing.Point(4, 92)
        Me.Frame34.Name = "Frame34"
        Me.Frame34.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame34.Size = New System.Drawing.Size(677, 93)
        Me.Frame34.TabIndex = 219
        Me.Frame34.TabStop = False
        Me.Frame34.Text = "Client"
        '
        'Frame35
        '
        Me.Frame35.BackColor = System.Drawing.SystemColors.Control
        Me.Frame35.Controls.Add(Me._chkQ_137)
        Me.Frame35.Controls.Add(Me._chkQ_138)
        Me.Frame35.Controls.Add(Me._chkQ_139)
        Me.Frame35.Controls.Add(Me._chkQ_140)
        Me.Frame35.Controls.Add(Me.Label69)
        Me.Frame35.Controls.Add(Me.Label68)
        Me.Frame35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame35.Location = New System.Drawing.Point(12, 20)
        Me.Frame35.Name = "Frame35"
        Me.Frame35.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame35.Size = New System.Drawing.Size(661, 65)
        Me.Frame35.TabIndex = 220
        Me.Frame35.TabStop = False
        '
        '_chkQ_137
        '
        Me._chkQ_137.AutoSize = True
        Me._chkQ_137.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_137.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_137, CType(137, Short))
        Me._chkQ_137.Location = New System.Drawing.Point(360, 12)
        Me._chkQ_137.Name = "_chkQ_137"
        Me._chkQ_137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_137.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_137.TabIndex = 224
        Me._chkQ_137.Text = "Yes"
        Me._chkQ_137.UseVisualStyleBackColor = False
        '
        '_chkQ_138
        '
        Me._chkQ_138.AutoSize = True
        Me._chkQ_138.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_138.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_138, CType(138, Short))
        Me._chkQ_138.Location = New System.Drawing.Point(404, 12)
        Me._chkQ_138.Name = "_chkQ_138"
        Me._chkQ_138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_138.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_138.TabIndex = 223
        Me._chkQ_138.Text = "No"
        Me._chkQ_138.UseVisualStyleBackColor = False
        '
        '_chkQ_139
        '
        Me._chkQ_139.AutoSize = True
        Me._chkQ_139.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_139.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_139, CType(139, Short))
        Me._chkQ_139.Location = New System.Drawing.Point(360, 40)
        Me._chkQ_139.Name = "_chkQ_139"
        Me._chkQ_139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_139.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_139.TabIndex = 222
        Me._chkQ_139.Text = "Yes"
        Me._chkQ_139.UseVisualStyleBackColor = False
        '
        '_chkQ_140
        '
        Me._chkQ_140.AutoSize = True
        Me._chkQ_140.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_140.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_140, CType(140, Short))
        Me._chkQ_140.Location = New System.Drawing.Point(404, 40)
        Me._chkQ_140.Name = "_chkQ_140"
        Me._chkQ_140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_140.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_140.TabIndex = 221
        Me._chkQ_140.Text = "No"
        Me._chkQ_140.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(4, 36)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(341, 25)
        Me.Label69.TabIndex = 226
        Me.Label69.Text = "2. Are you having difficulty losing weight?"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.SystemColors.Control
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(4, 12)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(345, 25)
        Me.Label68.TabIndex = 225
        Me.Label68.Text = "1. Do you store your fat predominantly on the abdomen?"
        '
        'Frame32
        '
        Me.Frame32.BackColor = System.Drawing.SystemColors.Control
        Me.Frame32.Controls.Add(Me.Frame33)
        Me.Frame32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame32.Location = New System.Drawing.Point(4, 12)
        Me.Frame32.Name = "Frame32"
        Me.Frame32.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame32.Size = New System.Drawing.Size(677, 77)
        Me.Frame32.TabIndex = 211
        Me.Frame32.TabStop = False
        Me.Frame32.Text = "Practitioner"
        '
        'Frame33
        '
        Me.Frame33.BackColor = System.Drawing.SystemColors.Control
        Me.Frame33.Controls.Add(Me._chkQ_136)
        Me.Frame33.Controls.Add(Me._chkQ_135)
        Me.Frame33.Controls.Add(Me._chkQ_134)
        Me.Frame33.Controls.Add(Me._chkQ_133)
        Me.Frame33.Controls.Add(Me.Label67)
        Me.Frame33.Controls.Add(Me.Label66)
        Me.Frame33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame33.Location = New System.Drawing.Point(12, 24)
        Me.Frame33.Name = "Frame33"
        Me.Frame33.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame33.Size = New System.Drawing.Size(661, 49)
        Me.Frame33.TabIndex = 212
        Me.Frame33.TabStop = False
        '
        '_chkQ_136
        '
        Me._chkQ_136.AutoSize = True
        Me._chkQ_136.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_136.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_136.Enabled = False
        Me._chkQ_136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_136, CType(136, Short))
        Me._chkQ_136.Location = New System.Drawing.Point(320, 28)
        Me._chkQ_136.Name = "_chkQ_136"
        Me._chkQ_136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_136.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_136.TabIndex = 216
        Me._chkQ_136.Text = "No"
        Me._chkQ_136.UseVisualStyleBackColor = False
        '
        '_chkQ_135
        '
        Me._chkQ_135.AutoSize = True
        Me._chkQ_135.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_135.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_135.Enabled = False
        Me._chkQ_135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_135, CType(135, Short))
        Me._chkQ_135.Location = New System.Drawing.Point(276, 28)
        Me._chkQ_135.Name = "_chkQ_135"
        Me._chkQ_135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_135.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_135.TabIndex = 215
        Me._chkQ_135.Text = "Yes"
        Me._chkQ_135.UseVisualStyleBackColor = False
        '
        '_chkQ_134
        '
        Me._chkQ_134.AutoSize = True
        Me._chkQ_134.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_134.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_134.Enabled = False
        Me._chkQ_134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_134, CType(134, Short))
        Me._chkQ_134.Location = New System.Drawing.Point(320, 12)
        Me._chkQ_134.Name = "_chkQ_134"
        Me._chkQ_134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_134.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_134.TabIndex = 214
        Me._chkQ_134.Text = "No"
        Me._chkQ_134.UseVisualStyleBackColor = False
        '
        '_chkQ_133
        '
        Me._chkQ_133.AutoSize = True
        Me._chkQ_133.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_133.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_133.Enabled = False
        Me._chkQ_133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_133, CType(133, Short))
        Me._chkQ_133.Location = New System.Drawing.Point(276, 12)
        Me._chkQ_133.Name = "_chkQ_133"
        Me._chkQ_133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_133.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_133.TabIndex = 213
        Me._chkQ_133.Text = "Yes"
        Me._chkQ_133.UseVisualStyleBackColor = False
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(4, 28)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(261, 17)
        Me.Label67.TabIndex = 218
        Me.Label67.Text = "2. Is the mean FECO2 score below normal?"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(4, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(269, 17)
        Me.Label66.TabIndex = 217
        Me.Label66.Text = "1. Is the mean FECO2 score above normal?"
        '
        'Frame15
        '
        Me.Frame15.BackColor = System.Drawing.SystemColors.Control
        Me.Frame15.Controls.Add(Me.Frame30)
        Me.Frame15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame15.Location = New System.Drawing.Point(3, 3)
        Me.Frame15.Name = "Frame15"
        Me.Frame15.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame15.Size = New System.Drawing.Size(701, 517)
        Me.Frame15.TabIndex = 96
        Me.Frame15.TabStop = False
        '
        'Frame30
        '
        Me.Frame30.BackColor = System.Drawing.SystemColors.Control
        Me.Frame30.Controls.Add(Me.Frame31)
        Me.Frame30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame30.Location = New System.Drawing.Point(0, 11)
        Me.Frame30.Name = "Frame30"
        Me.Frame30.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame30.Size = New System.Drawing.Size(689, 99)
        Me.Frame30.TabIndex = 197
        Me.Frame30.TabStop = False
        Me.Frame30.Text = "Practitioner"
        '
        'Frame31
        '
        Me.Frame31.BackColor = System.Drawing.SystemColors.Control
        Me.Frame31.Controls.Add(Me._chkQ_132)
        Me.Frame31.Controls.Add(Me._chkQ_110)
        Me.Frame31.Controls.Add(Me._chkQ_131)
        Me.Frame31.Controls.Add(Me._chkQ_109)
        Me.Frame31.Controls.Add(Me._chkQ_108)
        Me.Frame31.Controls.Add(Me._chkQ_107)
        Me.Frame31.Controls.Add(Me.Label63)
        Me.Frame31.Controls.Add(Me.Label62)
        Me.Frame31.Controls.Add(Me.Label19)
        Me.Frame31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame31.Location = New System.Drawing.Point(12, 20)
        Me.Frame31.Name = "Frame31"
        Me.Frame31.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame31.Size = New System.Drawing.Size(657, 76)
        Me.Frame31.TabIndex = 198
        Me.Frame31.TabStop = False
        '
        '_chkQ_132
        '
        Me._chkQ_132.AutoSize = True
        Me._chkQ_132.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_132.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_132, CType(132, Short))
        Me._chkQ_132.Location = New System.Drawing.Point(409, 56)
        Me._chkQ_132.Name = "_chkQ_132"
        Me._chkQ_132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_132.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_132.TabIndex = 242
        Me._chkQ_132.Text = "No"
        Me._chkQ_132.UseVisualStyleBackColor = False
        '
        '_chkQ_110
        '
        Me._chkQ_110.AutoSize = True
        Me._chkQ_110.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_110.Enabled = False
        Me._chkQ_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_110, CType(110, Short))
        Me._chkQ_110.Location = New System.Drawing.Point(409, 34)
        Me._chkQ_110.Name = "_chkQ_110"
        Me._chkQ_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_110.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_110.TabIndex = 202
        Me._chkQ_110.Text = "No"
        Me._chkQ_110.UseVisualStyleBackColor = False
        '
        '_chkQ_131
        '
        Me._chkQ_131.AutoSize = True
        Me._chkQ_131.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_131.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_131, CType(131, Short))
        Me._chkQ_131.Location = New System.Drawing.Point(365, 56)
        Me._chkQ_131.Name = "_chkQ_131"
        Me._chkQ_131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_131.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_131.TabIndex = 241
        Me._chkQ_131.Text = "Yes"
        Me._chkQ_131.UseVisualStyleBackColor = False
        '
        '_chkQ_109
        '
        Me._chkQ_109.AutoSize = True
        Me._chkQ_109.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_109.Enabled = False
        Me._chkQ_109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_109, CType(109, Short))
        Me._chkQ_109.Location = New System.Drawing.Point(365, 34)
        Me._chkQ_109.Name = "_chkQ_109"
        Me._chkQ_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_109.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_109.TabIndex = 201
        Me._chkQ_109.Text = "Yes"
        Me._chkQ_109.UseVisualStyleBackColor = False
        '
        '_chkQ_108
        '
        Me._chkQ_108.AutoSize = True
        Me._chkQ_108.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_108.Enabled = False
        Me._chkQ_108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_108, CType(108, Short))
        Me._chkQ_108.Location = New System.Drawing.Point(409, 12)
        Me._chkQ_108.Name = "_chkQ_108"
        Me._chkQ_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_108.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_108.TabIndex = 200
        Me._chkQ_108.Text = "No"
        Me._chkQ_108.UseVisualStyleBackColor = False
        '
        '_chkQ_107
        '
        Me._chkQ_107.AutoSize = True
        Me._chkQ_107.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_107.Enabled = False
        Me._chkQ_107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_107, CType(107, Short))
        Me._chkQ_107.Location = New System.Drawing.Point(365, 12)
        Me._chkQ_107.Name = "_chkQ_107"
        Me._chkQ_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_107.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_107.TabIndex = 199
        Me._chkQ_107.Text = "Yes"
        Me._chkQ_107.UseVisualStyleBackColor = False
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.SystemColors.Control
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(4, 34)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(261, 17)
        Me.Label63.TabIndex = 204
        Me.Label63.Text = "2. Is the mean FECO2 score below normal?"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.SystemColors.Control
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(4, 12)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(261, 29)
        Me.Label62.TabIndex = 203
        Me.Label62.Text = "1. Is the mean FECO2 score above normal?"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(3, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(363, 17)
        Me.Label19.TabIndex = 240
        Me.Label19.Text = "3. Did the client score highly in the carbohydrate intolerance questionnaire?"
        '
        'Frame28
        '
        Me.Frame28.BackColor = System.Drawing.SystemColors.Control
        Me.Frame28.Controls.Add(Me.Frame29)
        Me.Frame28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame28.Location = New System.Drawing.Point(3, 119)
        Me.Frame28.Name = "Frame28"
        Me.Frame28.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame28.Size = New System.Drawing.Size(689, 272)
        Me.Frame28.TabIndex = 171
        Me.Frame28.TabStop = False
        Me.Frame28.Text = "Client"
        '
        'Frame29
        '
        Me.Frame29.BackColor = System.Drawing.SystemColors.Control
        Me.Frame29.Controls.Add(Me.Label58)
        Me.Frame29.Controls.Add(Me._chkQ_120)
        Me.Frame29.Controls.Add(Me._chkQ_129)
        Me.Frame29.Controls.Add(Me._chkQ_119)
        Me.Frame29.Controls.Add(Me._chkQ_130)
        Me.Frame29.Controls.Add(Me._chkQ_127)
        Me.Frame29.Controls.Add(Me._chkQ_128)
        Me.Frame29.Controls.Add(Me._chkQ_125)
        Me.Frame29.Controls.Add(Me._chkQ_126)
        Me.Frame29.Controls.Add(Me._chkQ_111)
        Me.Frame29.Controls.Add(Me._chkQ_112)
        Me.Frame29.Controls.Add(Me._chkQ_113)
        Me.Frame29.Controls.Add(Me._chkQ_114)
        Me.Frame29.Controls.Add(Me._chkQ_115)
        Me.Frame29.Controls.Add(Me._chkQ_116)
        Me.Frame29.Controls.Add(Me._chkQ_117)
        Me.Frame29.Controls.Add(Me._chkQ_118)
        Me.Frame29.Controls.Add(Me._chkQ_121)
        Me.Frame29.Controls.Add(Me._chkQ_122)
        Me.Frame29.Controls.Add(Me._chkQ_123)
        Me.Frame29.Controls.Add(Me._chkQ_124)
        Me.Frame29.Controls.Add(Me.Label65)
        Me.Frame29.Controls.Add(Me.Label64)
        Me.Frame29.Controls.Add(Me.Label61)
        Me.Frame29.Controls.Add(Me.Label60)
        Me.Frame29.Controls.Add(Me.Label59)
        Me.Frame29.Controls.Add(Me.Label57)
        Me.Frame29.Controls.Add(Me.Label54)
        Me.Frame29.Controls.Add(Me.Label47)
        Me.Frame29.Controls.Add(Me.Label46)
        Me.Frame29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame29.Location = New System.Drawing.Point(12, 20)
        Me.Frame29.Name = "Frame29"
        Me.Frame29.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame29.Size = New System.Drawing.Size(657, 229)
        Me.Frame29.TabIndex = 172
        Me.Frame29.TabStop = False
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(4, 186)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(337, 17)
        Me.Label58.TabIndex = 193
        Me.Label58.Text = "10. Are you currently pre-menopausal, pre-menstrual or menstruating?"
        '
        '_chkQ_120
        '
        Me._chkQ_120.AutoSize = True
        Me._chkQ_120.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_120.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_120, CType(120, Short))
        Me._chkQ_120.Location = New System.Drawing.Point(410, 186)
        Me._chkQ_120.Name = "_chkQ_120"
        Me._chkQ_120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_120.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_120.TabIndex = 177
        Me._chkQ_120.Text = "No"
        Me._chkQ_120.UseVisualStyleBackColor = False
        '
        '_chkQ_129
        '
        Me._chkQ_129.AutoSize = True
        Me._chkQ_129.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_129.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_129, CType(129, Short))
        Me._chkQ_129.Location = New System.Drawing.Point(366, 169)
        Me._chkQ_129.Name = "_chkQ_129"
        Me._chkQ_129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_129.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_129.TabIndex = 209
        Me._chkQ_129.Text = "Yes"
        Me._chkQ_129.UseVisualStyleBackColor = False
        '
        '_chkQ_119
        '
        Me._chkQ_119.AutoSize = True
        Me._chkQ_119.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_119.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_119, CType(119, Short))
        Me._chkQ_119.Location = New System.Drawing.Point(366, 186)
        Me._chkQ_119.Name = "_chkQ_119"
        Me._chkQ_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_119.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_119.TabIndex = 178
        Me._chkQ_119.Text = "Yes"
        Me._chkQ_119.UseVisualStyleBackColor = False
        '
        '_chkQ_130
        '
        Me._chkQ_130.AutoSize = True
        Me._chkQ_130.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_130.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_130, CType(130, Short))
        Me._chkQ_130.Location = New System.Drawing.Point(410, 169)
        Me._chkQ_130.Name = "_chkQ_130"
        Me._chkQ_130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_130.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_130.TabIndex = 208
        Me._chkQ_130.Text = "No"
        Me._chkQ_130.UseVisualStyleBackColor = False
        '
        '_chkQ_127
        '
        Me._chkQ_127.AutoSize = True
        Me._chkQ_127.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_127.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_127, CType(127, Short))
        Me._chkQ_127.Location = New System.Drawing.Point(366, 153)
        Me._chkQ_127.Name = "_chkQ_127"
        Me._chkQ_127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_127.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_127.TabIndex = 206
        Me._chkQ_127.Text = "Yes"
        Me._chkQ_127.UseVisualStyleBackColor = False
        '
        '_chkQ_128
        '
        Me._chkQ_128.AutoSize = True
        Me._chkQ_128.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_128.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_128, CType(128, Short))
        Me._chkQ_128.Location = New System.Drawing.Point(410, 153)
        Me._chkQ_128.Name = "_chkQ_128"
        Me._chkQ_128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_128.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_128.TabIndex = 205
        Me._chkQ_128.Text = "No"
        Me._chkQ_128.UseVisualStyleBackColor = False
        '
        '_chkQ_125
        '
        Me._chkQ_125.AutoSize = True
        Me._chkQ_125.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_125.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_125, CType(125, Short))
        Me._chkQ_125.Location = New System.Drawing.Point(366, 125)
        Me._chkQ_125.Name = "_chkQ_125"
        Me._chkQ_125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_125.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_125.TabIndex = 188
        Me._chkQ_125.Text = "Yes"
        Me._chkQ_125.UseVisualStyleBackColor = False
        '
        '_chkQ_126
        '
        Me._chkQ_126.AutoSize = True
        Me._chkQ_126.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_126.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_126, CType(126, Short))
        Me._chkQ_126.Location = New System.Drawing.Point(410, 125)
        Me._chkQ_126.Name = "_chkQ_126"
        Me._chkQ_126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_126.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_126.TabIndex = 187
        Me._chkQ_126.Text = "No"
        Me._chkQ_126.UseVisualStyleBackColor = False
        '
        '_chkQ_111
        '
        Me._chkQ_111.AutoSize = True
        Me._chkQ_111.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_111.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_111, CType(111, Short))
        Me._chkQ_111.Location = New System.Drawing.Point(366, 12)
        Me._chkQ_111.Name = "_chkQ_111"
        Me._chkQ_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_111.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_111.TabIndex = 186
        Me._chkQ_111.Text = "Yes"
        Me._chkQ_111.UseVisualStyleBackColor = False
        '
        '_chkQ_112
        '
        Me._chkQ_112.AutoSize = True
        Me._chkQ_112.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_112, CType(112, Short))
        Me._chkQ_112.Location = New System.Drawing.Point(410, 12)
        Me._chkQ_112.Name = "_chkQ_112"
        Me._chkQ_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_112.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_112.TabIndex = 185
        Me._chkQ_112.Text = "No"
        Me._chkQ_112.UseVisualStyleBackColor = False
        '
        '_chkQ_113
        '
        Me._chkQ_113.AutoSize = True
        Me._chkQ_113.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_113, CType(113, Short))
        Me._chkQ_113.Location = New System.Drawing.Point(366, 28)
        Me._chkQ_113.Name = "_chkQ_113"
        Me._chkQ_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_113.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_113.TabIndex = 184
        Me._chkQ_113.Text = "Yes"
        Me._chkQ_113.UseVisualStyleBackColor = False
        '
        '_chkQ_114
        '
        Me._chkQ_114.AutoSize = True
        Me._chkQ_114.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_114.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_114, CType(114, Short))
        Me._chkQ_114.Location = New System.Drawing.Point(410, 28)
        Me._chkQ_114.Name = "_chkQ_114"
        Me._chkQ_114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_114.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_114.TabIndex = 183
        Me._chkQ_114.Text = "No"
        Me._chkQ_114.UseVisualStyleBackColor = False
        '
        '_chkQ_115
        '
        Me._chkQ_115.AutoSize = True
        Me._chkQ_115.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_115, CType(115, Short))
        Me._chkQ_115.Location = New System.Drawing.Point(366, 60)
        Me._chkQ_115.Name = "_chkQ_115"
        Me._chkQ_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_115.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_115.TabIndex = 182
        Me._chkQ_115.Text = "Yes"
        Me._chkQ_115.UseVisualStyleBackColor = False
        '
        '_chkQ_116
        '
        Me._chkQ_116.AutoSize = True
        Me._chkQ_116.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_116, CType(116, Short))
        Me._chkQ_116.Location = New System.Drawing.Point(410, 60)
        Me._chkQ_116.Name = "_chkQ_116"
        Me._chkQ_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_116.Size = New System.Drawing.Size(40, 17)
        Me._chkQ_116.TabIndex = 181
        Me._chkQ_116.Text = "No"
        Me._chkQ_116.UseVisualStyleBackColor = False
        '
        '_chkQ_117
        '
        Me._chkQ_117.AutoSize = True
        Me._chkQ_117.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_117.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_117, CType(117, Short))
        Me._chkQ_117.Location = New System.Drawing.Point(366, 76)
        Me._chkQ_117.Name = "_chkQ_117"
        Me._chkQ_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkQ_117.Size = New System.Drawing.Size(44, 17)
        Me._chkQ_117.TabIndex = 180
        Me._chkQ_117.Text = "Yes"
        Me._chkQ_117.UseVisualStyleBackColor = False
        '
        '_chkQ_118
        '
        Me._chkQ_118.AutoSize = True
        Me._chkQ_118.BackColor = System.Drawing.SystemColors.Control
        Me._chkQ_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkQ_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkQ.SetIndex(Me._chkQ_118, CType(118, Short))
        Me._chkQ_118.Location = New System.Drawing.Point(410, 76)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
#End Region
End Class
