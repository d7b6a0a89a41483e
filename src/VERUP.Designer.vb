Partial Friend Class VerUP
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._Text2_69 = New System.Windows.Forms.TextBox
		Me._Text2_68 = New System.Windows.Forms.TextBox
		Me._Text2_67 = New System.Windows.Forms.TextBox
		Me._Text2_66 = New System.Windows.Forms.TextBox
		Me._Text2_65 = New System.Windows.Forms.TextBox
		Me._Text2_64 = New System.Windows.Forms.TextBox
		Me._Text2_63 = New System.Windows.Forms.TextBox
		Me._Text2_62 = New System.Windows.Forms.TextBox
		Me._Text2_61 = New System.Windows.Forms.TextBox
		Me._Text2_60 = New System.Windows.Forms.TextBox
		Me._Text2_59 = New System.Windows.Forms.TextBox
		Me._Text2_58 = New System.Windows.Forms.TextBox
		Me._Text2_57 = New System.Windows.Forms.TextBox
		Me._Text2_56 = New System.Windows.Forms.TextBox
		Me._Text2_55 = New System.Windows.Forms.TextBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me._Text2_54 = New System.Windows.Forms.TextBox
		Me._Text2_53 = New System.Windows.Forms.TextBox
		Me._Text2_52 = New System.Windows.Forms.TextBox
		Me._Text2_51 = New System.Windows.Forms.TextBox
		Me._Text2_50 = New System.Windows.Forms.TextBox
		Me._Text2_49 = New System.Windows.Forms.TextBox
		Me._Text2_48 = New System.Windows.Forms.TextBox
		Me._Text2_47 = New System.Windows.Forms.TextBox
		Me._Text2_46 = New System.Windows.Forms.TextBox
		Me._Text2_45 = New System.Windows.Forms.TextBox
		Me._Text2_44 = New System.Windows.Forms.TextBox
		Me._Text2_43 = New System.Windows.Forms.TextBox
		Me._Text2_42 = New System.Windows.Forms.TextBox
		Me._Text2_41 = New System.Windows.Forms.TextBox
		Me._Text2_40 = New System.Windows.Forms.TextBox
		Me._Text2_39 = New System.Windows.Forms.TextBox
		Me._Text2_38 = New System.Windows.Forms.TextBox
		Me._Text2_37 = New System.Windows.Forms.TextBox
		Me._Text2_36 = New System.Windows.Forms.TextBox
		Me._Text2_35 = New System.Windows.Forms.TextBox
		Me._Text2_34 = New System.Windows.Forms.TextBox
		Me._Text2_33 = New System.Windows.Forms.TextBox
		Me._Text2_32 = New System.Windows.Forms.TextBox
		Me._Text2_31 = New System.Windows.Forms.TextBox
		Me._Text2_30 = New System.Windows.Forms.TextBox
		Me._Text2_29 = New System.Windows.Forms.TextBox
		Me._Text2_28 = New System.Windows.Forms.TextBox
		Me._Text2_27 = New System.Windows.Forms.TextBox
		Me._Text2_26 = New System.Windows.Forms.TextBox
		Me._Text2_25 = New System.Windows.Forms.TextBox
		Me._Text2_24 = New System.Windows.Forms.TextBox
		Me._Text2_23 = New System.Windows.Forms.TextBox
		Me._Text2_22 = New System.Windows.Forms.TextBox
		Me._Text2_21 = New System.Windows.Forms.TextBox
		Me._Text2_20 = New System.Windows.Forms.TextBox
		Me._Text2_19 = New System.Windows.Forms.TextBox
		Me._Text2_18 = New System.Windows.Forms.TextBox
		Me._Text2_17 = New System.Windows.Forms.TextBox
		Me._Text2_16 = New System.Windows.Forms.TextBox
		Me._Text2_15 = New System.Windows.Forms.TextBox
		Me._Text2_14 = New System.Windows.Forms.TextBox
		Me._Text2_13 = New System.Windows.Forms.TextBox
		Me._Text2_12 = New System.Windows.Forms.TextBox
		Me._Text2_11 = New System.Windows.Forms.TextBox
		Me._Text2_10 = New System.Windows.Forms.TextBox
		Me._Text2_9 = New System.Windows.Forms.TextBox
		Me._Text2_8 = New System.Windows.Forms.TextBox
		Me._Text2_7 = New System.Windows.Forms.TextBox
		Me._Text2_6 = New System.Windows.Forms.TextBox
		Me._Text2_5 = New System.Windows.Forms.TextBox
		Me._Text2_4 = New System.Windows.Forms.TextBox
		Me._Text2_3 = New System.Windows.Forms.TextBox
		Me._Text2_2 = New System.Windows.Forms.TextBox
		Me._Text2_1 = New System.Windows.Forms.TextBox
		Me._Text2_0 = New System.Windows.Forms.TextBox
		Me.Voice1 = New AxKsOCX.AxVoice
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Check4 = New System.Windows.Forms.CheckBox
		Me.Check3 = New System.Windows.Forms.CheckBox
		Me.Check2 = New System.Windows.Forms.CheckBox
		Me.Check1 = New System.Windows.Forms.CheckBox
		Me.Command3 = New System.Windows.Forms.Button
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.AxVoice1 = New AxKsOCX.AxVoice
		Me._Text2_70 = New System.Windows.Forms.TextBox
		Me._Text2_71 = New System.Windows.Forms.TextBox
		Me._Text2_72 = New System.Windows.Forms.TextBox
		Me._Text2_73 = New System.Windows.Forms.TextBox
		Me._Text2_74 = New System.Windows.Forms.TextBox
		Me._Text2_75 = New System.Windows.Forms.TextBox
		Me._Text2_76 = New System.Windows.Forms.TextBox
		Me._Text2_77 = New System.Windows.Forms.TextBox
		Me._Text2_78 = New System.Windows.Forms.TextBox
		Me._Text2_79 = New System.Windows.Forms.TextBox
		Me._Text2_80 = New System.Windows.Forms.TextBox
		Me._Text2_81 = New System.Windows.Forms.TextBox
		Me._Text2_82 = New System.Windows.Forms.TextBox
		Me._Text2_83 = New System.Windows.Forms.TextBox
		Me._Text2_84 = New System.Windows.Forms.TextBox
		Me._Text2_85 = New System.Windows.Forms.TextBox
		Me._Text2_86 = New System.Windows.Forms.TextBox
		Me._Text2_87 = New System.Windows.Forms.TextBox
		Me._Text2_88 = New System.Windows.Forms.TextBox
		Me._Text2_89 = New System.Windows.Forms.TextBox
		Me._Text2_90 = New System.Windows.Forms.TextBox
		Me._Text2_91 = New System.Windows.Forms.TextBox
		Me._Text2_92 = New System.Windows.Forms.TextBox
		Me._Text2_93 = New System.Windows.Forms.TextBox
		Me._Text2_94 = New System.Windows.Forms.TextBox
		Me._Text2_95 = New System.Windows.Forms.TextBox
		Me._Text2_96 = New System.Windows.Forms.TextBox
		Me._Text2_97 = New System.Windows.Forms.TextBox
		Me._Text2_98 = New System.Windows.Forms.TextBox
		Me._Text2_99 = New System.Windows.Forms.TextBox
		Me._Text2_100 = New System.Windows.Forms.TextBox
		Me._Text2_101 = New System.Windows.Forms.TextBox
		Me._Text2_102 = New System.Windows.Forms.TextBox
		Me._Text2_103 = New System.Windows.Forms.TextBox
		Me._Text2_124 = New System.Windows.Forms.TextBox
		Me._Text2_117 = New System.Windows.Forms.TextBox
		Me._Text2_116 = New System.Windows.Forms.TextBox
		Me._Text2_115 = New System.Windows.Forms.TextBox
		Me._Text2_114 = New System.Windows.Forms.TextBox
		Me._Text2_113 = New System.Windows.Forms.TextBox
		Me._Text2_112 = New System.Windows.Forms.TextBox
		Me._Text2_111 = New System.Windows.Forms.TextBox
		Me._Text2_110 = New System.Windows.Forms.TextBox
		Me._Text2_109 = New System.Windows.Forms.TextBox
		Me._Text2_108 = New System.Windows.Forms.TextBox
		Me._Text2_107 = New System.Windows.Forms.TextBox
		Me._Text2_106 = New System.Windows.Forms.TextBox
		Me._Text2_105 = New System.Windows.Forms.TextBox
		Me._Text2_104 = New System.Windows.Forms.TextBox
		Me._Text2_123 = New System.Windows.Forms.TextBox
		Me._Text2_122 = New System.Windows.Forms.TextBox
		Me._Text2_121 = New System.Windows.Forms.TextBox
		Me._Text2_120 = New System.Windows.Forms.TextBox
		Me._Text2_119 = New System.Windows.Forms.TextBox
		Me._Text2_118 = New System.Windows.Forms.TextBox
		Me._Text2_125 = New System.Windows.Forms.TextBox
		Me._Text2_126 = New System.Windows.Forms.TextBox
		Me._Text2_149 = New System.Windows.Forms.TextBox
		Me._Text2_148 = New System.Windows.Forms.TextBox
		Me._Text2_146 = New System.Windows.Forms.TextBox
		Me._Text2_145 = New System.Windows.Forms.TextBox
		Me._Text2_144 = New System.Windows.Forms.TextBox
		Me._Text2_143 = New System.Windows.Forms.TextBox
		Me._Text2_142 = New System.Windows.Forms.TextBox
		Me._Text2_141 = New System.Windows.Forms.TextBox
		Me._Text2_140 = New System.Windows.Forms.TextBox
		Me._Text2_139 = New System.Windows.Forms.TextBox
		Me._Text2_138 = New System.Windows.Forms.TextBox
		Me._Text2_137 = New System.Windows.Forms.TextBox
		Me._Text2_136 = New System.Windows.Forms.TextBox
		Me._Text2_135 = New System.Windows.Forms.TextBox
		Me._Text2_134 = New System.Windows.Forms.TextBox
		Me._Text2_133 = New System.Windows.Forms.TextBox
		Me._Text2_132 = New System.Windows.Forms.TextBox
		Me._Text2_131 = New System.Windows.Forms.TextBox
		Me._Text2_130 = New System.Windows.Forms.TextBox
		Me._Text2_129 = New System.Windows.Forms.TextBox
		Me._Text2_128 = New System.Windows.Forms.TextBox
		Me._Text2_127 = New System.Windows.Forms.TextBox
		Me._Text2_147 = New System.Windows.Forms.TextBox
		Me._Text2_150 = New System.Windows.Forms.TextBox
		Me._Text2_151 = New System.Windows.Forms.TextBox
		Me._Text2_152 = New System.Windows.Forms.TextBox
		Me._Text2_153 = New System.Windows.Forms.TextBox
		Me._Text2_154 = New System.Windows.Forms.TextBox
		Me._Text2_155 = New System.Windows.Forms.TextBox
		Me._Text2_156 = New System.Windows.Forms.TextBox
		Me._Text2_157 = New System.Windows.Forms.TextBox
		Me._Text2_158 = New System.Windows.Forms.TextBox
		Me._Text2_159 = New System.Windows.Forms.TextBox
		Me._Text2_160 = New System.Windows.Forms.TextBox
		Me._Text2_161 = New System.Windows.Forms.TextBox
		Me._Text2_162 = New System.Windows.Forms.TextBox
		Me._Text2_163 = New System.Windows.Forms.TextBox
		Me._Text2_164 = New System.Windows.Forms.TextBox
		Me._Text2_165 = New System.Windows.Forms.TextBox
		Me._Text2_166 = New System.Windows.Forms.TextBox
		Me._Text2_167 = New System.Windows.Forms.TextBox
		Me._Text2_168 = New System.Windows.Forms.TextBox
		Me._Text2_169 = New System.Windows.Forms.TextBox
		Me._Text2_170 = New System.Windows.Forms.TextBox
		Me._Text2_171 = New System.Windows.Forms.TextBox
		Me._Text2_181 = New System.Windows.Forms.TextBox
		Me._Text2_180 = New System.Windows.Forms.TextBox
		Me._Text2_179 = New System.Windows.Forms.TextBox
		Me._Text2_178 = New System.Windows.Forms.TextBox
		Me._Text2_177 = New System.Windows.Forms.TextBox
		Me._Text2_176 = New System.Windows.Forms.TextBox
		Me._Text2_175 = New System.Windows.Forms.TextBox
		Me._Text2_174 = New System.Windows.Forms.TextBox
		Me._Text2_173 = New System.Windows.Forms.TextBox
		Me._Text2_172 = New System.Windows.Forms.TextBox
		Me._Text2_182 = New System.Windows.Forms.TextBox
		Me._Text2_183 = New System.Windows.Forms.TextBox
		Me._Text2_184 = New System.Windows.Forms.TextBox
		Me._Text2_185 = New System.Windows.Forms.TextBox
		Me._Text2_186 = New System.Windows.Forms.TextBox
		Me._Text2_187 = New System.Windows.Forms.TextBox
		Me._Text2_188 = New System.Windows.Forms.TextBox
		Me._Text2_189 = New System.Windows.Forms.TextBox
		Me._Text2_190 = New System.Windows.Forms.TextBox
		Me._Text2_191 = New System.Windows.Forms.TextBox
		Me._Text2_192 = New System.Windows.Forms.TextBox
		Me._Text2_193 = New System.Windows.Forms.TextBox
		Me._Text2_194 = New System.Windows.Forms.TextBox
		Me._Text2_195 = New System.Windows.Forms.TextBox
		Me._Text2_196 = New System.Windows.Forms.TextBox
		Me._Text2_197 = New System.Windows.Forms.TextBox
		Me._Text2_198 = New System.Windows.Forms.TextBox
		Me._Text2_199 = New System.Windows.Forms.TextBox
		Me._Text2_200 = New System.Windows.Forms.TextBox
		Me._Text2_201 = New System.Windows.Forms.TextBox
		Me._Text2_202 = New System.Windows.Forms.TextBox
		Me._Text2_203 = New System.Windows.Forms.TextBox
		Me._Text2_204 = New System.Windows.Forms.TextBox
		Me._Text2_205 = New System.Windows.Forms.TextBox
		Me._Text2_206 = New System.Windows.Forms.TextBox
		Me._Text2_207 = New System.Windows.Forms.TextBox
		Me._Text2_208 = New System.Windows.Forms.TextBox
		Me._Text2_209 = New System.Windows.Forms.TextBox
		Me._Text2_210 = New System.Windows.Forms.TextBox
		Me._Text2_211 = New System.Windows.Forms.TextBox
		Me._Text2_212 = New System.Windows.Forms.TextBox
		Me._Text2_213 = New System.Windows.Forms.TextBox
		Me._Text2_214 = New System.Windows.Forms.TextBox
		Me._Text2_215 = New System.Windows.Forms.TextBox
		Me._Text2_216 = New System.Windows.Forms.TextBox
		Me._Text2_219 = New System.Windows.Forms.TextBox
		Me._Text2_218 = New System.Windows.Forms.TextBox
		Me._Text2_217 = New System.Windows.Forms.TextBox
		Me._Text2_220 = New System.Windows.Forms.TextBox
		Me.Frame2.SuspendLayout()
		CType(Me.Voice1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame1.SuspendLayout()
		CType(Me.AxVoice1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_Text2_69
		'
		Me._Text2_69.AcceptsReturn = True
		Me._Text2_69.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_69.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_69.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_69.Location = New System.Drawing.Point(990, 438)
		Me._Text2_69.MaxLength = 0
		Me._Text2_69.Name = "_Text2_69"
		Me._Text2_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_69.Size = New System.Drawing.Size(161, 19)
		Me._Text2_69.TabIndex = 84
		Me._Text2_69.Text = "Massage_670_27.PRP"
		Me._Text2_69.Visible = False
		'
		'_Text2_68
		'
		Me._Text2_68.AcceptsReturn = True
		Me._Text2_68.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_68.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_68.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_68.Location = New System.Drawing.Point(990, 416)
		Me._Text2_68.MaxLength = 0
		Me._Text2_68.Name = "_Text2_68"
		Me._Text2_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_68.Size = New System.Drawing.Size(161, 19)
		Me._Text2_68.TabIndex = 83
		Me._Text2_68.Text = "Massage_670_232.PRP"
		Me._Text2_68.Visible = False
		'
		'_Text2_67
		'
		Me._Text2_67.AcceptsReturn = True
		Me._Text2_67.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_67.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_67.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_67.Location = New System.Drawing.Point(990, 392)
		Me._Text2_67.MaxLength = 0
		Me._Text2_67.Name = "_Text2_67"
		Me._Text2_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_67.Size = New System.Drawing.Size(161, 19)
		Me._Text2_67.TabIndex = 82
		Me._Text2_67.Text = "Massage_670_23.PRP"
		Me._Text2_67.Visible = False
		'
		'_Text2_66
		'
		Me._Text2_66.AcceptsReturn = True
		Me._Text2_66.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_66.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_66.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_66.Location = New System.Drawing.Point(990, 369)
		Me._Text2_66.MaxLength = 0
		Me._Text2_66.Name = "_Text2_66"
		Me._Text2_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_66.Size = New System.Drawing.Size(161, 19)
		Me._Text2_66.TabIndex = 81
		Me._Text2_66.Text = "Massage_670_1724.PRP"
		Me._Text2_66.Visible = False
		'
		'_Text2_65
		'
		Me._Text2_65.AcceptsReturn = True
		Me._Text2_65.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_65.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_65.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_65.Location = New System.Drawing.Point(990, 345)
		Me._Text2_65.MaxLength = 0
		Me._Text2_65.Name = "_Text2_65"
		Me._Text2_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_65.Size = New System.Drawing.Size(161, 19)
		Me._Text2_65.TabIndex = 80
		Me._Text2_65.Text = "Massage_670_13.PRP"
		Me._Text2_65.Visible = False
		'
		'_Text2_64
		'
		Me._Text2_64.AcceptsReturn = True
		Me._Text2_64.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_64.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_64.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_64.Location = New System.Drawing.Point(990, 319)
		Me._Text2_64.MaxLength = 0
		Me._Text2_64.Name = "_Text2_64"
		Me._Text2_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_64.Size = New System.Drawing.Size(161, 19)
		Me._Text2_64.TabIndex = 79
		Me._Text2_64.Text = "Massage_670R_29.PRP"
		Me._Text2_64.Visible = False
		'
		'_Text2_63
		'
		Me._Text2_63.AcceptsReturn = True
		Me._Text2_63.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_63.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_63.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_63.Location = New System.Drawing.Point(990, 295)
		Me._Text2_63.MaxLength = 0
		Me._Text2_63.Name = "_Text2_63"
		Me._Text2_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_63.Size = New System.Drawing.Size(161, 19)
		Me._Text2_63.TabIndex = 78
		Me._Text2_63.Text = "Massage_670R_27.PRP"
		Me._Text2_63.Visible = False
		'
		'_Text2_62
		'
		Me._Text2_62.AcceptsReturn = True
		Me._Text2_62.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_62.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_62.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_62.Location = New System.Drawing.Point(990, 270)
		Me._Text2_62.MaxLength = 0
		Me._Text2_62.Name = "_Text2_62"
		Me._Text2_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_62.Size = New System.Drawing.Size(161, 19)
		Me._Text2_62.TabIndex = 77
		Me._Text2_62.Text = "Massage_670R_232.PRP"
		Me._Text2_62.Visible = False
		'
		'_Text2_61
		'
		Me._Text2_61.AcceptsReturn = True
		Me._Text2_61.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_61.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_61.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_61.Location = New System.Drawing.Point(990, 246)
		Me._Text2_61.MaxLength = 0
		Me._Text2_61.Name = "_Text2_61"
		Me._Text2_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_61.Size = New System.Drawing.Size(161, 19)
		Me._Text2_61.TabIndex = 76
		Me._Text2_61.Text = "Massage_670R_23.PRP"
		Me._Text2_61.Visible = False
		'
		'_Text2_60
		'
		Me._Text2_60.AcceptsReturn = True
		Me._Text2_60.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_60.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_60.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_60.Location = New System.Drawing.Point(990, 222)
		Me._Text2_60.MaxLength = 0
		Me._Text2_60.Name = "_Text2_60"
		Me._Text2_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_60.Size = New System.Drawing.Size(161, 19)
		Me._Text2_60.TabIndex = 75
		Me._Text2_60.Text = "Massage_670R_1724.PRP"
		Me._Text2_60.Visible = False
		'
		'_Text2_59
		'
		Me._Text2_59.AcceptsReturn = True
		Me._Text2_59.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_59.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_59.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_59.Location = New System.Drawing.Point(990, 198)
		Me._Text2_59.MaxLength = 0
		Me._Text2_59.Name = "_Text2_59"
		Me._Text2_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_59.Size = New System.Drawing.Size(161, 19)
		Me._Text2_59.TabIndex = 74
		Me._Text2_59.Text = "Massage_670R_13.PRP"
		Me._Text2_59.Visible = False
		'
		'_Text2_58
		'
		Me._Text2_58.AcceptsReturn = True
		Me._Text2_58.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_58.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_58.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_58.Location = New System.Drawing.Point(990, 174)
		Me._Text2_58.MaxLength = 0
		Me._Text2_58.Name = "_Text2_58"
		Me._Text2_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_58.Size = New System.Drawing.Size(161, 19)
		Me._Text2_58.TabIndex = 73
		Me._Text2_58.Text = "Massage_670R.PRP"
		Me._Text2_58.Visible = False
		'
		'_Text2_57
		'
		Me._Text2_57.AcceptsReturn = True
		Me._Text2_57.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_57.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_57.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_57.Location = New System.Drawing.Point(990, 150)
		Me._Text2_57.MaxLength = 0
		Me._Text2_57.Name = "_Text2_57"
		Me._Text2_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_57.Size = New System.Drawing.Size(161, 19)
		Me._Text2_57.TabIndex = 72
		Me._Text2_57.Text = "Massage_670.PRP"
		Me._Text2_57.Visible = False
		'
		'_Text2_56
		'
		Me._Text2_56.AcceptsReturn = True
		Me._Text2_56.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_56.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_56.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_56.Location = New System.Drawing.Point(990, 126)
		Me._Text2_56.MaxLength = 0
		Me._Text2_56.Name = "_Text2_56"
		Me._Text2_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_56.Size = New System.Drawing.Size(161, 19)
		Me._Text2_56.TabIndex = 71
		Me._Text2_56.Text = "Massage_550_29.PRP"
		Me._Text2_56.Visible = False
		'
		'_Text2_55
		'
		Me._Text2_55.AcceptsReturn = True
		Me._Text2_55.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_55.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_55.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_55.Location = New System.Drawing.Point(990, 102)
		Me._Text2_55.MaxLength = 0
		Me._Text2_55.Name = "_Text2_55"
		Me._Text2_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_55.Size = New System.Drawing.Size(161, 19)
		Me._Text2_55.TabIndex = 70
		Me._Text2_55.Text = "Massage_550_27.PRP"
		Me._Text2_55.Visible = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Frame2.Controls.Add(Me.Option2)
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(108, 165)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(399, 121)
		Me.Frame2.TabIndex = 69
		Me.Frame2.TabStop = False
		'
		'Option2
		'
		Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(208, Byte), Integer))
		Me.Option2.Checked = True
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Location = New System.Drawing.Point(58, 49)
		Me.Option2.Name = "Option2"
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Size = New System.Drawing.Size(311, 29)
		Me.Option2.TabIndex = 1
		Me.Option2.TabStop = True
		Me.Option2.Text = ChrW(12288) & "Ｖｅｒ ６．７０以降から、バージョンアップ。"
		Me.Option2.UseVisualStyleBackColor = False
		'
		'_Text2_54
		'
		Me._Text2_54.AcceptsReturn = True
		Me._Text2_54.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_54.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_54.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_54.Location = New System.Drawing.Point(990, 78)
		Me._Text2_54.MaxLength = 0
		Me._Text2_54.Name = "_Text2_54"
		Me._Text2_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_54.Size = New System.Drawing.Size(161, 19)
		Me._Text2_54.TabIndex = 68
		Me._Text2_54.Text = "Massage_550_24.PRP"
		Me._Text2_54.Visible = False
		'
		'_Text2_53
		'
		Me._Text2_53.AcceptsReturn = True
		Me._Text2_53.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_53.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_53.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_53.Location = New System.Drawing.Point(990, 54)
		Me._Text2_53.MaxLength = 0
		Me._Text2_53.Name = "_Text2_53"
		Me._Text2_53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_53.Size = New System.Drawing.Size(161, 19)
		Me._Text2_53.TabIndex = 67
		Me._Text2_53.Text = "Massage_550_232.PRP"
		Me._Text2_53.Visible = False
		'
		'_Text2_52
		'
		Me._Text2_52.AcceptsReturn = True
		Me._Text2_52.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_52.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_52.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_52.Location = New System.Drawing.Point(990, 32)
		Me._Text2_52.MaxLength = 0
		Me._Text2_52.Name = "_Text2_52"
		Me._Text2_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_52.Size = New System.Drawing.Size(161, 19)
		Me._Text2_52.TabIndex = 66
		Me._Text2_52.Text = "Massage_550_23.PRP"
		Me._Text2_52.Visible = False
		'
		'_Text2_51
		'
		Me._Text2_51.AcceptsReturn = True
		Me._Text2_51.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_51.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_51.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_51.Location = New System.Drawing.Point(823, 636)
		Me._Text2_51.MaxLength = 0
		Me._Text2_51.Name = "_Text2_51"
		Me._Text2_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_51.Size = New System.Drawing.Size(161, 19)
		Me._Text2_51.TabIndex = 65
		Me._Text2_51.Text = "Massage_550_1724.PRP"
		Me._Text2_51.Visible = False
		'
		'_Text2_50
		'
		Me._Text2_50.AcceptsReturn = True
		Me._Text2_50.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_50.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_50.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_50.Location = New System.Drawing.Point(823, 611)
		Me._Text2_50.MaxLength = 0
		Me._Text2_50.Name = "_Text2_50"
		Me._Text2_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_50.Size = New System.Drawing.Size(161, 19)
		Me._Text2_50.TabIndex = 64
		Me._Text2_50.Text = "Massage_550_13.PRP"
		Me._Text2_50.Visible = False
		'
		'_Text2_49
		'
		Me._Text2_49.AcceptsReturn = True
		Me._Text2_49.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_49.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_49.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_49.Location = New System.Drawing.Point(823, 586)
		Me._Text2_49.MaxLength = 0
		Me._Text2_49.Name = "_Text2_49"
		Me._Text2_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_49.Size = New System.Drawing.Size(161, 19)
		Me._Text2_49.TabIndex = 63
		Me._Text2_49.Text = "Massage_550.PRP"
		Me._Text2_49.Visible = False
		'
		'_Text2_48
		'
		Me._Text2_48.AcceptsReturn = True
		Me._Text2_48.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_48.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_48.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_48.Location = New System.Drawing.Point(823, 560)
		Me._Text2_48.MaxLength = 0
		Me._Text2_48.Name = "_Text2_48"
		Me._Text2_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_48.Size = New System.Drawing.Size(161, 19)
		Me._Text2_48.TabIndex = 62
		Me._Text2_48.Text = "Massage_400_29.PRP"
		Me._Text2_48.Visible = False
		'
		'_Text2_47
		'
		Me._Text2_47.AcceptsReturn = True
		Me._Text2_47.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_47.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_47.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_47.Location = New System.Drawing.Point(823, 536)
		Me._Text2_47.MaxLength = 0
		Me._Text2_47.Name = "_Text2_47"
		Me._Text2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_47.Size = New System.Drawing.Size(161, 19)
		Me._Text2_47.TabIndex = 61
		Me._Text2_47.Text = "Massage_400_23.PRP"
		Me._Text2_47.Visible = False
		'
		'_Text2_46
		'
		Me._Text2_46.AcceptsReturn = True
		Me._Text2_46.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_46.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_46.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_46.Location = New System.Drawing.Point(823, 512)
		Me._Text2_46.MaxLength = 0
		Me._Text2_46.Name = "_Text2_46"
		Me._Text2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_46.Size = New System.Drawing.Size(161, 19)
		Me._Text2_46.TabIndex = 60
		Me._Text2_46.Text = "Massage_400_1724.PRP"
		Me._Text2_46.Visible = False
		'
		'_Text2_45
		'
		Me._Text2_45.AcceptsReturn = True
		Me._Text2_45.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_45.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_45.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_45.Location = New System.Drawing.Point(823, 488)
		Me._Text2_45.MaxLength = 0
		Me._Text2_45.Name = "_Text2_45"
		Me._Text2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_45.Size = New System.Drawing.Size(161, 19)
		Me._Text2_45.TabIndex = 59
		Me._Text2_45.Text = "Massage_400.PRP"
		Me._Text2_45.Visible = False
		'
		'_Text2_44
		'
		Me._Text2_44.AcceptsReturn = True
		Me._Text2_44.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_44.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_44.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_44.Location = New System.Drawing.Point(823, 464)
		Me._Text2_44.MaxLength = 0
		Me._Text2_44.Name = "_Text2_44"
		Me._Text2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_44.Size = New System.Drawing.Size(161, 19)
		Me._Text2_44.TabIndex = 58
		Me._Text2_44.Text = "Massage_1161.PRP"
		Me._Text2_44.Visible = False
		'
		'_Text2_43
		'
		Me._Text2_43.AcceptsReturn = True
		Me._Text2_43.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_43.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_43.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_43.Location = New System.Drawing.Point(823, 440)
		Me._Text2_43.MaxLength = 0
		Me._Text2_43.Name = "_Text2_43"
		Me._Text2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_43.Size = New System.Drawing.Size(161, 19)
		Me._Text2_43.TabIndex = 57
		Me._Text2_43.Text = "KOUTEI2_1.PRP"
		Me._Text2_43.Visible = False
		'
		'_Text2_42
		'
		Me._Text2_42.AcceptsReturn = True
		Me._Text2_42.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_42.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_42.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_42.Location = New System.Drawing.Point(823, 416)
		Me._Text2_42.MaxLength = 0
		Me._Text2_42.Name = "_Text2_42"
		Me._Text2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_42.Size = New System.Drawing.Size(161, 19)
		Me._Text2_42.TabIndex = 56
		Me._Text2_42.Text = "KOUTEI2.PRP"
		Me._Text2_42.Visible = False
		'
		'_Text2_41
		'
		Me._Text2_41.AcceptsReturn = True
		Me._Text2_41.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_41.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_41.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_41.Location = New System.Drawing.Point(823, 392)
		Me._Text2_41.MaxLength = 0
		Me._Text2_41.Name = "_Text2_41"
		Me._Text2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_41.Size = New System.Drawing.Size(161, 19)
		Me._Text2_41.TabIndex = 55
		Me._Text2_41.Text = "KOUTEI1_1.PRP"
		Me._Text2_41.Visible = False
		'
		'_Text2_40
		'
		Me._Text2_40.AcceptsReturn = True
		Me._Text2_40.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_40.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_40.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_40.Location = New System.Drawing.Point(823, 368)
		Me._Text2_40.MaxLength = 0
		Me._Text2_40.Name = "_Text2_40"
		Me._Text2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_40.Size = New System.Drawing.Size(161, 19)
		Me._Text2_40.TabIndex = 54
		Me._Text2_40.Text = "KOUTEI1.PRP"
		Me._Text2_40.Visible = False
		'
		'_Text2_39
		'
		Me._Text2_39.AcceptsReturn = True
		Me._Text2_39.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_39.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_39.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_39.Location = New System.Drawing.Point(823, 344)
		Me._Text2_39.MaxLength = 0
		Me._Text2_39.Name = "_Text2_39"
		Me._Text2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_39.Size = New System.Drawing.Size(161, 19)
		Me._Text2_39.TabIndex = 53
		Me._Text2_39.Text = "HELP.TXT"
		Me._Text2_39.Visible = False
		'
		'_Text2_38
		'
		Me._Text2_38.AcceptsReturn = True
		Me._Text2_38.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_38.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_38.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_38.Location = New System.Drawing.Point(823, 320)
		Me._Text2_38.MaxLength = 0
		Me._Text2_38.Name = "_Text2_38"
		Me._Text2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_38.Size = New System.Drawing.Size(161, 19)
		Me._Text2_38.TabIndex = 52
		Me._Text2_38.Text = "HELP.PDF"
		Me._Text2_38.Visible = False
		'
		'_Text2_37
		'
		Me._Text2_37.AcceptsReturn = True
		Me._Text2_37.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_37.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_37.Location = New System.Drawing.Point(823, 295)
		Me._Text2_37.MaxLength = 0
		Me._Text2_37.Name = "_Text2_37"
		Me._Text2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_37.Size = New System.Drawing.Size(161, 19)
		Me._Text2_37.TabIndex = 51
		Me._Text2_37.Text = "HARI_JS1_13.PRP"
		Me._Text2_37.Visible = False
		'
		'_Text2_36
		'
		Me._Text2_36.AcceptsReturn = True
		Me._Text2_36.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_36.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_36.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_36.Location = New System.Drawing.Point(823, 272)
		Me._Text2_36.MaxLength = 0
		Me._Text2_36.Name = "_Text2_36"
		Me._Text2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_36.Size = New System.Drawing.Size(161, 19)
		Me._Text2_36.TabIndex = 50
		Me._Text2_36.Text = "HARI_750_27.PRP"
		Me._Text2_36.Visible = False
		'
		'_Text2_35
		'
		Me._Text2_35.AcceptsReturn = True
		Me._Text2_35.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_35.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_35.Location = New System.Drawing.Point(823, 247)
		Me._Text2_35.MaxLength = 0
		Me._Text2_35.Name = "_Text2_35"
		Me._Text2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_35.Size = New System.Drawing.Size(161, 19)
		Me._Text2_35.TabIndex = 49
		Me._Text2_35.Text = "HARI_750_232.PRP"
		Me._Text2_35.Visible = False
		'
		'_Text2_34
		'
		Me._Text2_34.AcceptsReturn = True
		Me._Text2_34.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_34.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_34.Location = New System.Drawing.Point(823, 224)
		Me._Text2_34.MaxLength = 0
		Me._Text2_34.Name = "_Text2_34"
		Me._Text2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_34.Size = New System.Drawing.Size(161, 19)
		Me._Text2_34.TabIndex = 48
		Me._Text2_34.Text = "HARI_750_23.PRP"
		Me._Text2_34.Visible = False
		'
		'_Text2_33
		'
		Me._Text2_33.AcceptsReturn = True
		Me._Text2_33.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_33.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_33.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_33.Location = New System.Drawing.Point(823, 200)
		Me._Text2_33.MaxLength = 0
		Me._Text2_33.Name = "_Text2_33"
		Me._Text2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_33.Size = New System.Drawing.Size(161, 19)
		Me._Text2_33.TabIndex = 47
		Me._Text2_33.Text = "HARI_750.PRP"
		Me._Text2_33.Visible = False
		'
		'_Text2_32
		'
		Me._Text2_32.AcceptsReturn = True
		Me._Text2_32.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_32.Location = New System.Drawing.Point(823, 176)
		Me._Text2_32.MaxLength = 0
		Me._Text2_32.Name = "_Text2_32"
		Me._Text2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_32.Size = New System.Drawing.Size(161, 19)
		Me._Text2_32.TabIndex = 46
		Me._Text2_32.Text = "HARI_700_34.PRP"
		Me._Text2_32.Visible = False
		'
		'_Text2_31
		'
		Me._Text2_31.AcceptsReturn = True
		Me._Text2_31.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_31.Location = New System.Drawing.Point(823, 151)
		Me._Text2_31.MaxLength = 0
		Me._Text2_31.Name = "_Text2_31"
		Me._Text2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_31.Size = New System.Drawing.Size(161, 19)
		Me._Text2_31.TabIndex = 45
		Me._Text2_31.Text = "HARI_700_27.PRP"
		Me._Text2_31.Visible = False
		'
		'_Text2_30
		'
		Me._Text2_30.AcceptsReturn = True
		Me._Text2_30.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_30.Location = New System.Drawing.Point(823, 128)
		Me._Text2_30.MaxLength = 0
		Me._Text2_30.Name = "_Text2_30"
		Me._Text2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_30.Size = New System.Drawing.Size(161, 19)
		Me._Text2_30.TabIndex = 44
		Me._Text2_30.Text = "HARI_700_232.PRP"
		Me._Text2_30.Visible = False
		'
		'_Text2_29
		'
		Me._Text2_29.AcceptsReturn = True
		Me._Text2_29.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_29.Location = New System.Drawing.Point(823, 103)
		Me._Text2_29.MaxLength = 0
		Me._Text2_29.Name = "_Text2_29"
		Me._Text2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_29.Size = New System.Drawing.Size(161, 19)
		Me._Text2_29.TabIndex = 43
		Me._Text2_29.Text = "HARI_700.PRP"
		Me._Text2_29.Visible = False
		'
		'_Text2_28
		'
		Me._Text2_28.AcceptsReturn = True
		Me._Text2_28.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_28.Location = New System.Drawing.Point(823, 78)
		Me._Text2_28.MaxLength = 0
		Me._Text2_28.Name = "_Text2_28"
		Me._Text2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_28.Size = New System.Drawing.Size(161, 19)
		Me._Text2_28.TabIndex = 42
		Me._Text2_28.Text = "HARI_670_29.PRP"
		Me._Text2_28.Visible = False
		'
		'_Text2_27
		'
		Me._Text2_27.AcceptsReturn = True
		Me._Text2_27.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_27.Location = New System.Drawing.Point(823, 56)
		Me._Text2_27.MaxLength = 0
		Me._Text2_27.Name = "_Text2_27"
		Me._Text2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_27.Size = New System.Drawing.Size(161, 19)
		Me._Text2_27.TabIndex = 41
		Me._Text2_27.Text = "HARI_670_27.PRP"
		Me._Text2_27.Visible = False
		'
		'_Text2_26
		'
		Me._Text2_26.AcceptsReturn = True
		Me._Text2_26.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_26.Location = New System.Drawing.Point(823, 32)
		Me._Text2_26.MaxLength = 0
		Me._Text2_26.Name = "_Text2_26"
		Me._Text2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_26.Size = New System.Drawing.Size(161, 19)
		Me._Text2_26.TabIndex = 40
		Me._Text2_26.Text = "HARI_670_232.PRP"
		Me._Text2_26.Visible = False
		'
		'_Text2_25
		'
		Me._Text2_25.AcceptsReturn = True
		Me._Text2_25.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_25.Location = New System.Drawing.Point(656, 636)
		Me._Text2_25.MaxLength = 0
		Me._Text2_25.Name = "_Text2_25"
		Me._Text2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_25.Size = New System.Drawing.Size(161, 19)
		Me._Text2_25.TabIndex = 39
		Me._Text2_25.Text = "HARI_670_23.PRP"
		Me._Text2_25.Visible = False
		'
		'_Text2_24
		'
		Me._Text2_24.AcceptsReturn = True
		Me._Text2_24.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_24.Location = New System.Drawing.Point(656, 611)
		Me._Text2_24.MaxLength = 0
		Me._Text2_24.Name = "_Text2_24"
		Me._Text2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_24.Size = New System.Drawing.Size(161, 19)
		Me._Text2_24.TabIndex = 38
		Me._Text2_24.Text = "HARI_670_1724.PRP"
		Me._Text2_24.Visible = False
		'
		'_Text2_23
		'
		Me._Text2_23.AcceptsReturn = True
		Me._Text2_23.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_23.Location = New System.Drawing.Point(656, 586)
		Me._Text2_23.MaxLength = 0
		Me._Text2_23.Name = "_Text2_23"
		Me._Text2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_23.Size = New System.Drawing.Size(161, 19)
		Me._Text2_23.TabIndex = 37
		Me._Text2_23.Text = "HARI_670_13.PRP"
		Me._Text2_23.Visible = False
		'
		'_Text2_22
		'
		Me._Text2_22.AcceptsReturn = True
		Me._Text2_22.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_22.Location = New System.Drawing.Point(656, 561)
		Me._Text2_22.MaxLength = 0
		Me._Text2_22.Name = "_Text2_22"
		Me._Text2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_22.Size = New System.Drawing.Size(161, 19)
		Me._Text2_22.TabIndex = 36
		Me._Text2_22.Text = "HARI_670R_29.PRP"
		Me._Text2_22.Visible = False
		'
		'_Text2_21
		'
		Me._Text2_21.AcceptsReturn = True
		Me._Text2_21.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_21.Location = New System.Drawing.Point(656, 536)
		Me._Text2_21.MaxLength = 0
		Me._Text2_21.Name = "_Text2_21"
		Me._Text2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_21.Size = New System.Drawing.Size(161, 19)
		Me._Text2_21.TabIndex = 35
		Me._Text2_21.Text = "HARI_670R_27.PRP"
		Me._Text2_21.Visible = False
		'
		'_Text2_20
		'
		Me._Text2_20.AcceptsReturn = True
		Me._Text2_20.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_20.Location = New System.Drawing.Point(656, 512)
		Me._Text2_20.MaxLength = 0
		Me._Text2_20.Name = "_Text2_20"
		Me._Text2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_20.Size = New System.Drawing.Size(161, 19)
		Me._Text2_20.TabIndex = 34
		Me._Text2_20.Text = "HARI_670R_232.PRP"
		Me._Text2_20.Visible = False
		'
		'_Text2_19
		'
		Me._Text2_19.AcceptsReturn = True
		Me._Text2_19.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_19.Location = New System.Drawing.Point(656, 488)
		Me._Text2_19.MaxLength = 0
		Me._Text2_19.Name = "_Text2_19"
		Me._Text2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_19.Size = New System.Drawing.Size(161, 19)
		Me._Text2_19.TabIndex = 33
		Me._Text2_19.Text = "HARI_670R_23.PRP"
		Me._Text2_19.Visible = False
		'
		'_Text2_18
		'
		Me._Text2_18.AcceptsReturn = True
		Me._Text2_18.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_18.Location = New System.Drawing.Point(656, 464)
		Me._Text2_18.MaxLength = 0
		Me._Text2_18.Name = "_Text2_18"
		Me._Text2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_18.Size = New System.Drawing.Size(161, 19)
		Me._Text2_18.TabIndex = 32
		Me._Text2_18.Text = "HARI_670R_1724.PRP"
		Me._Text2_18.Visible = False
		'
		'_Text2_17
		'
		Me._Text2_17.AcceptsReturn = True
		Me._Text2_17.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_17.Location = New System.Drawing.Point(656, 440)
		Me._Text2_17.MaxLength = 0
		Me._Text2_17.Name = "_Text2_17"
		Me._Text2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_17.Size = New System.Drawing.Size(161, 19)
		Me._Text2_17.TabIndex = 31
		Me._Text2_17.Text = "HARI_670R_13.PRP"
		Me._Text2_17.Visible = False
		'
		'_Text2_16
		'
		Me._Text2_16.AcceptsReturn = True
		Me._Text2_16.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_16.Location = New System.Drawing.Point(656, 416)
		Me._Text2_16.MaxLength = 0
		Me._Text2_16.Name = "_Text2_16"
		Me._Text2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_16.Size = New System.Drawing.Size(161, 19)
		Me._Text2_16.TabIndex = 30
		Me._Text2_16.Text = "HARI_670R.PRP"
		Me._Text2_16.Visible = False
		'
		'_Text2_15
		'
		Me._Text2_15.AcceptsReturn = True
		Me._Text2_15.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_15.Location = New System.Drawing.Point(656, 392)
		Me._Text2_15.MaxLength = 0
		Me._Text2_15.Name = "_Text2_15"
		Me._Text2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_15.Size = New System.Drawing.Size(161, 19)
		Me._Text2_15.TabIndex = 29
		Me._Text2_15.Text = "HARI_670.PRP"
		Me._Text2_15.Visible = False
		'
		'_Text2_14
		'
		Me._Text2_14.AcceptsReturn = True
		Me._Text2_14.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_14.Location = New System.Drawing.Point(656, 368)
		Me._Text2_14.MaxLength = 0
		Me._Text2_14.Name = "_Text2_14"
		Me._Text2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_14.Size = New System.Drawing.Size(161, 19)
		Me._Text2_14.TabIndex = 28
		Me._Text2_14.Text = "HARI_550_29.PRP"
		Me._Text2_14.Visible = False
		'
		'_Text2_13
		'
		Me._Text2_13.AcceptsReturn = True
		Me._Text2_13.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_13.Location = New System.Drawing.Point(656, 344)
		Me._Text2_13.MaxLength = 0
		Me._Text2_13.Name = "_Text2_13"
		Me._Text2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_13.Size = New System.Drawing.Size(161, 19)
		Me._Text2_13.TabIndex = 27
		Me._Text2_13.Text = "HARI_550_27.PRP"
		Me._Text2_13.Visible = False
		'
		'_Text2_12
		'
		Me._Text2_12.AcceptsReturn = True
		Me._Text2_12.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text2_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text2_12.Location = New System.Drawing.Point(656, 320)
		Me._Text2_12.MaxLength = 0
		Me._Text2_12.Name = "_Text2_12"
		Me._Text2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text2_12.Size = New System.Drawing.Size(161, 19)
		Me._Text2_12.TabIndex = 26
		Me._Text2_12.Text = "HARI_550_24.PRP"
		Me._Text2_12.Visible = False
		'
		'_Text2_11
		'
		Me._Text2_11.AcceptsReturn = True
		Me._Text2_11.BackColor = System.Drawing.SystemColors.Window
		Me._Text2_11.Cursor = System.Windows.Forms.Cursors.IBeam
		InitializeControls()
		InitializeFileList()
		InitializeForm()
	End Sub
#End Region
End Class
