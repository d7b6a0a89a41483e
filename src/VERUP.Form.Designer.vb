Partial Class VerUP
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeForm()
        Dim resources As System.ComponentModel.ComponentResourceManager
        resources = New System.ComponentModel.ComponentResourceManager(GetType(VerUP))
        Me._Text2_198.Size = New System.Drawing.Size(161, 19)
        Me._Text2_198.TabIndex = 215
        Me._Text2_198.Text = "HARI_900.PRP"
        Me._Text2_198.Visible = False
        Me._Text2_199.AcceptsReturn = True
        Me._Text2_199.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_199.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_199.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_199.Location = New System.Drawing.Point(1491, 728)
        Me._Text2_199.MaxLength = 0
        Me._Text2_199.Name = "_Text2_199"
        Me._Text2_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_199.Size = New System.Drawing.Size(161, 19)
        Me._Text2_199.TabIndex = 216
        Me._Text2_199.Text = "HARI_900_23R.PRP"
        Me._Text2_199.Visible = False
        Me._Text2_200.AcceptsReturn = True
        Me._Text2_200.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_200.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_200.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_200.Location = New System.Drawing.Point(656, 753)
        Me._Text2_200.MaxLength = 0
        Me._Text2_200.Name = "_Text2_200"
        Me._Text2_200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_200.Size = New System.Drawing.Size(161, 19)
        Me._Text2_200.TabIndex = 217
        Me._Text2_200.Text = "HARI_900_R.PRP"
        Me._Text2_200.Visible = False
        Me._Text2_201.AcceptsReturn = True
        Me._Text2_201.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_201.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_201.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_201.Location = New System.Drawing.Point(823, 753)
        Me._Text2_201.MaxLength = 0
        Me._Text2_201.Name = "_Text2_201"
        Me._Text2_201.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_201.Size = New System.Drawing.Size(161, 19)
        Me._Text2_201.TabIndex = 218
        Me._Text2_201.Text = "Massage_900.PRP"
        Me._Text2_201.Visible = False
        Me._Text2_202.AcceptsReturn = True
        Me._Text2_202.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_202.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_202.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_202.Location = New System.Drawing.Point(990, 753)
        Me._Text2_202.MaxLength = 0
        Me._Text2_202.Name = "_Text2_202"
        Me._Text2_202.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_202.Size = New System.Drawing.Size(161, 19)
        Me._Text2_202.TabIndex = 219
        Me._Text2_202.Text = "Massage_900_23R.PRP"
        Me._Text2_202.Visible = False
        Me._Text2_203.AcceptsReturn = True
        Me._Text2_203.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_203.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_203.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_203.Location = New System.Drawing.Point(1157, 753)
        Me._Text2_203.MaxLength = 0
        Me._Text2_203.Name = "_Text2_203"
        Me._Text2_203.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_203.Size = New System.Drawing.Size(161, 19)
        Me._Text2_203.TabIndex = 220
        Me._Text2_203.Text = "Massage_900_R.PRP"
        Me._Text2_203.Visible = False
        Me._Text2_204.AcceptsReturn = True
        Me._Text2_204.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_204.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_204.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_204.Location = New System.Drawing.Point(1324, 753)
        Me._Text2_204.MaxLength = 0
        Me._Text2_204.Name = "_Text2_204"
        Me._Text2_204.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_204.Size = New System.Drawing.Size(161, 19)
        Me._Text2_204.TabIndex = 221
        Me._Text2_204.Text = "SEJUTU2024_HR.PRP"
        Me._Text2_204.Visible = False
        Me._Text2_205.AcceptsReturn = True
        Me._Text2_205.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_205.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_205.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_205.Location = New System.Drawing.Point(1491, 753)
        Me._Text2_205.MaxLength = 0
        Me._Text2_205.Name = "_Text2_205"
        Me._Text2_205.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_205.Size = New System.Drawing.Size(161, 19)
        Me._Text2_205.TabIndex = 222
        Me._Text2_205.Text = "SEJUTU2024_MR.PRP"
        Me._Text2_205.Visible = False
        Me._Text2_206.AcceptsReturn = True
        Me._Text2_206.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_206.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_206.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_206.Location = New System.Drawing.Point(656, 778)
        Me._Text2_206.MaxLength = 0
        Me._Text2_206.Name = "_Text2_206"
        Me._Text2_206.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_206.Size = New System.Drawing.Size(161, 19)
        Me._Text2_206.TabIndex = 224
        Me._Text2_206.Text = "RYOUSHUU_2024m.PRP"
        Me._Text2_206.Visible = False
        Me._Text2_207.AcceptsReturn = True
        Me._Text2_207.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_207.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_207.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_207.Location = New System.Drawing.Point(823, 778)
        Me._Text2_207.MaxLength = 0
        Me._Text2_207.Name = "_Text2_207"
        Me._Text2_207.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_207.Size = New System.Drawing.Size(161, 19)
        Me._Text2_207.TabIndex = 223
        Me._Text2_207.Text = "RYOUSHUU_2024h.PRP"
        Me._Text2_207.Visible = False
        Me._Text2_208.AcceptsReturn = True
        Me._Text2_208.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_208.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_208.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_208.Location = New System.Drawing.Point(990, 778)
        Me._Text2_208.MaxLength = 0
        Me._Text2_208.Name = "_Text2_208"
        Me._Text2_208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_208.Size = New System.Drawing.Size(161, 19)
        Me._Text2_208.TabIndex = 225
        Me._Text2_208.Text = "Massage_900_13R.PRP"
        Me._Text2_208.Visible = False
        Me._Text2_209.AcceptsReturn = True
        Me._Text2_209.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_209.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_209.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_209.Location = New System.Drawing.Point(1157, 778)
        Me._Text2_209.MaxLength = 0
        Me._Text2_209.Name = "_Text2_209"
        Me._Text2_209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_209.Size = New System.Drawing.Size(161, 19)
        Me._Text2_209.TabIndex = 226
        Me._Text2_209.Text = "HARI_900_13R.PRP"
        Me._Text2_209.Visible = False
        Me._Text2_210.AcceptsReturn = True
        Me._Text2_210.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_210.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_210.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_210.Location = New System.Drawing.Point(1324, 778)
        Me._Text2_210.MaxLength = 0
        Me._Text2_210.Name = "_Text2_210"
        Me._Text2_210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_210.Size = New System.Drawing.Size(161, 19)
        Me._Text2_210.TabIndex = 227
        Me._Text2_210.Text = "soukatu_700_hh1.PRP"
        Me._Text2_210.Visible = False
        Me._Text2_211.AcceptsReturn = True
        Me._Text2_211.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_211.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_211.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_211.Location = New System.Drawing.Point(1491, 778)
        Me._Text2_211.MaxLength = 0
        Me._Text2_211.Name = "_Text2_211"
        Me._Text2_211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_211.Size = New System.Drawing.Size(161, 19)
        Me._Text2_211.TabIndex = 228
        Me._Text2_211.Text = "soukatu_700_hh2.PRP"
        Me._Text2_211.Visible = False
        Me._Text2_212.AcceptsReturn = True
        Me._Text2_212.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_212.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_212.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_212.Location = New System.Drawing.Point(656, 803)
        Me._Text2_212.MaxLength = 0
        Me._Text2_212.Name = "_Text2_212"
        Me._Text2_212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_212.Size = New System.Drawing.Size(161, 19)
        Me._Text2_212.TabIndex = 229
        Me._Text2_212.Text = "soukatu_700_hm1.PRP"
        Me._Text2_212.Visible = False
        Me._Text2_213.AcceptsReturn = True
        Me._Text2_213.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_213.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_213.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_213.Location = New System.Drawing.Point(823, 803)
        Me._Text2_213.MaxLength = 0
        Me._Text2_213.Name = "_Text2_213"
        Me._Text2_213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_213.Size = New System.Drawing.Size(161, 19)
        Me._Text2_213.TabIndex = 230
        Me._Text2_213.Text = "soukatu_700_hm2.PRP"
        Me._Text2_213.Visible = False
        Me._Text2_214.AcceptsReturn = True
        Me._Text2_214.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_214.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_214.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_214.Location = New System.Drawing.Point(990, 803)
        Me._Text2_214.MaxLength = 0
        Me._Text2_214.Name = "_Text2_214"
        Me._Text2_214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_214.Size = New System.Drawing.Size(161, 19)
        Me._Text2_214.TabIndex = 231
        Me._Text2_214.Text = "kokuho_shuukei.PRP"
        Me._Text2_214.Visible = False
        Me._Text2_215.AcceptsReturn = True
        Me._Text2_215.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_215.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_215.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_215.Location = New System.Drawing.Point(1157, 803)
        Me._Text2_215.MaxLength = 0
        Me._Text2_215.Name = "_Text2_215"
        Me._Text2_215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_215.Size = New System.Drawing.Size(161, 19)
        Me._Text2_215.TabIndex = 232
        Me._Text2_215.Text = "koukishuukei.PRP"
        Me._Text2_215.Visible = False
        Me._Text2_216.AcceptsReturn = True
        Me._Text2_216.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_216.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_216.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_216.Location = New System.Drawing.Point(1324, 803)
        Me._Text2_216.MaxLength = 0
        Me._Text2_216.Name = "_Text2_216"
        Me._Text2_216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_216.Size = New System.Drawing.Size(161, 19)
        Me._Text2_216.TabIndex = 233
        Me._Text2_216.Text = "soushuukei.PRP"
        Me._Text2_216.Visible = False
        Me._Text2_219.AcceptsReturn = True
        Me._Text2_219.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_219.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_219.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_219.Location = New System.Drawing.Point(336, 713)
        Me._Text2_219.MaxLength = 0
        Me._Text2_219.Name = "_Text2_219"
        Me._Text2_219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_219.Size = New System.Drawing.Size(161, 19)
        Me._Text2_219.TabIndex = 236
        Me._Text2_219.Text = "soushuukei_am.PRP"
        Me._Text2_219.Visible = False
        Me._Text2_218.AcceptsReturn = True
        Me._Text2_218.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_218.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_218.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_218.Location = New System.Drawing.Point(169, 713)
        Me._Text2_218.MaxLength = 0
        Me._Text2_218.Name = "_Text2_218"
        Me._Text2_218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_218.Size = New System.Drawing.Size(161, 19)
        Me._Text2_218.TabIndex = 235
        Me._Text2_218.Text = "koukishuukei_am.PRP"
        Me._Text2_218.Visible = False
        Me._Text2_217.AcceptsReturn = True
        Me._Text2_217.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_217.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_217.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_217.Location = New System.Drawing.Point(2, 713)
        Me._Text2_217.MaxLength = 0
        Me._Text2_217.Name = "_Text2_217"
        Me._Text2_217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_217.Size = New System.Drawing.Size(161, 19)
        Me._Text2_217.TabIndex = 234
        Me._Text2_217.Text = "kokuho_shuukei_am.PRP"
        Me._Text2_217.Visible = False
        Me._Text2_220.AcceptsReturn = True
        Me._Text2_220.BackColor = System.Drawing.SystemColors.Window
        Me._Text2_220.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text2_220.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text2_220.Location = New System.Drawing.Point(2, 738)
        Me._Text2_220.MaxLength = 0
        Me._Text2_220.Name = "_Text2_220"
        Me._Text2_220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text2_220.Size = New System.Drawing.Size(161, 19)
        Me._Text2_220.TabIndex = 237
        Me._Text2_220.Text = "vb6jp_copy.exe"
        Me._Text2_220.Visible = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(638, 697)
        Me.Controls.Add(_Text2_220)
        Me.Controls.Add(_Text2_219)
        Me.Controls.Add(_Text2_218)
        Me.Controls.Add(_Text2_217)
        Me.Controls.Add(_Text2_216)
        Me.Controls.Add(_Text2_215)
        Me.Controls.Add(_Text2_214)
        Me.Controls.Add(_Text2_213)
        Me.Controls.Add(_Text2_212)
        Me.Controls.Add(_Text2_211)
        Me.Controls.Add(_Text2_210)
        Me.Controls.Add(_Text2_209)
        Me.Controls.Add(_Text2_208)
        Me.Controls.Add(_Text2_206)
        Me.Controls.Add(_Text2_207)
        Me.Controls.Add(_Text2_205)
        Me.Controls.Add(_Text2_204)
        Me.Controls.Add(_Text2_203)
        Me.Controls.Add(_Text2_202)
        Me.Controls.Add(_Text2_201)
        Me.Controls.Add(_Text2_200)
        Me.Controls.Add(_Text2_199)
        Me.Controls.Add(_Text2_198)
        Me.Controls.Add(_Text2_197)
        Me.Controls.Add(_Text2_196)
        Me.Controls.Add(_Text2_195)
        Me.Controls.Add(_Text2_194)
        Me.Controls.Add(_Text2_193)
        Me.Controls.Add(_Text2_192)
        Me.Controls.Add(_Text2_191)
        Me.Controls.Add(_Text2_190)
        Me.Controls.Add(_Text2_189)
        Me.Controls.Add(_Text2_188)
        Me.Controls.Add(_Text2_182)
        Me.Controls.Add(_Text2_183)
        Me.Controls.Add(_Text2_184)
        Me.Controls.Add(_Text2_185)
        Me.Controls.Add(_Text2_186)
        Me.Controls.Add(_Text2_187)
        Me.Controls.Add(_Text2_181)
        Me.Controls.Add(_Text2_180)
        Me.Controls.Add(_Text2_179)
        Me.Controls.Add(_Text2_178)
        Me.Controls.Add(_Text2_177)
        Me.Controls.Add(_Text2_176)
        Me.Controls.Add(_Text2_175)
        Me.Controls.Add(_Text2_174)
        Me.Controls.Add(_Text2_173)
        Me.Controls.Add(_Text2_172)
        Me.Controls.Add(_Text2_171)
        Me.Controls.Add(_Text2_170)
        Me.Controls.Add(_Text2_169)
        Me.Controls.Add(_Text2_168)
        Me.Controls.Add(_Text2_167)
        Me.Controls.Add(_Text2_166)
        Me.Controls.Add(_Text2_165)
        Me.Controls.Add(_Text2_164)
        Me.Controls.Add(_Text2_163)
        Me.Controls.Add(_Text2_162)
        Me.Controls.Add(_Text2_161)
        Me.Controls.Add(_Text2_160)
        Me.Controls.Add(_Text2_159)
        Me.Controls.Add(_Text2_158)
        Me.Controls.Add(_Text2_157)
        Me.Controls.Add(_Text2_156)
        Me.Controls.Add(_Text2_155)
        Me.Controls.Add(_Text2_154)
        Me.Controls.Add(_Text2_153)
        Me.Controls.Add(_Text2_152)
        Me.Controls.Add(_Text2_151)
        Me.Controls.Add(_Text2_150)
        Me.Controls.Add(_Text2_149)
        Me.Controls.Add(_Text2_148)
        Me.Controls.Add(_Text2_146)
        Me.Controls.Add(_Text2_145)
        Me.Controls.Add(_Text2_144)
        Me.Controls.Add(_Text2_143)
        Me.Controls.Add(_Text2_142)
        Me.Controls.Add(_Text2_141)
        Me.Controls.Add(_Text2_140)
        Me.Controls.Add(_Text2_139)
        Me.Controls.Add(_Text2_138)
        Me.Controls.Add(_Text2_137)
        Me.Controls.Add(_Text2_136)
        Me.Controls.Add(_Text2_135)
        Me.Controls.Add(_Text2_134)
        Me.Controls.Add(_Text2_133)
        Me.Controls.Add(_Text2_132)
        Me.Controls.Add(_Text2_131)
        Me.Controls.Add(_Text2_130)
        Me.Controls.Add(_Text2_129)
        Me.Controls.Add(_Text2_128)
        Me.Controls.Add(_Text2_127)
        Me.Controls.Add(_Text2_147)
        Me.Controls.Add(_Text2_126)
        Me.Controls.Add(_Text2_125)
        Me.Controls.Add(_Text2_123)
        Me.Controls.Add(_Text2_122)
        Me.Controls.Add(_Text2_121)
        Me.Controls.Add(_Text2_120)
        Me.Controls.Add(_Text2_119)
        Me.Controls.Add(_Text2_118)
        Me.Controls.Add(_Text2_117)
        Me.Controls.Add(_Text2_116)
        Me.Controls.Add(_Text2_115)
        Me.Controls.Add(_Text2_114)
        Me.Controls.Add(_Text2_113)
        Me.Controls.Add(_Text2_112)
        Me.Controls.Add(_Text2_111)
        Me.Controls.Add(_Text2_110)
        Me.Controls.Add(_Text2_109)
        Me.Controls.Add(_Text2_108)
        Me.Controls.Add(_Text2_107)
        Me.Controls.Add(_Text2_106)
        Me.Controls.Add(_Text2_105)
        Me.Controls.Add(_Text2_104)
        Me.Controls.Add(_Text2_124)
        Me.Controls.Add(_Text2_103)
        Me.Controls.Add(_Text2_102)
        Me.Controls.Add(_Text2_101)
        Me.Controls.Add(_Text2_100)
        Me.Controls.Add(_Text2_99)
        Me.Controls.Add(_Text2_98)
        Me.Controls.Add(_Text2_97)
        Me.Controls.Add(_Text2_96)
        Me.Controls.Add(_Text2_95)
        Me.Controls.Add(_Text2_94)
        Me.Controls.Add(_Text2_93)
        Me.Controls.Add(_Text2_92)
        Me.Controls.Add(_Text2_91)
        Me.Controls.Add(_Text2_90)
        Me.Controls.Add(_Text2_89)
        Me.Controls.Add(_Text2_88)
        Me.Controls.Add(_Text2_87)
        Me.Controls.Add(_Text2_86)
        Me.Controls.Add(_Text2_85)
        Me.Controls.Add(_Text2_84)
        Me.Controls.Add(_Text2_83)
        Me.Controls.Add(_Text2_82)
        Me.Controls.Add(_Text2_81)
        Me.Controls.Add(_Text2_80)
        Me.Controls.Add(_Text2_79)
        Me.Controls.Add(_Text2_78)
        Me.Controls.Add(_Text2_77)
        Me.Controls.Add(_Text2_76)
        Me.Controls.Add(_Text2_75)
        Me.Controls.Add(_Text2_74)
        Me.Controls.Add(_Text2_73)
        Me.Controls.Add(_Text2_72)
        Me.Controls.Add(_Text2_71)
        Me.Controls.Add(_Text2_70)
        Me.Controls.Add(AxVoice1)
        Me.Controls.Add(_Text2_69)
        Me.Controls.Add(_Text2_68)
        Me.Controls.Add(_Text2_67)
        Me.Controls.Add(_Text2_66)
        Me.Controls.Add(_Text2_65)
        Me.Controls.Add(_Text2_64)
        Me.Controls.Add(_Text2_63)
        Me.Controls.Add(_Text2_62)
        Me.Controls.Add(_Text2_61)
        Me.Controls.Add(_Text2_60)
        Me.Controls.Add(_Text2_59)
        Me.Controls.Add(_Text2_58)
        Me.Controls.Add(_Text2_57)
        Me.Controls.Add(_Text2_56)
        Me.Controls.Add(_Text2_55)
        Me.Controls.Add(Frame2)
        Me.Controls.Add(_Text2_54)
        Me.Controls.Add(_Text2_53)
        Me.Controls.Add(_Text2_52)
        Me.Controls.Add(_Text2_51)
        Me.Controls.Add(_Text2_50)
        Me.Controls.Add(_Text2_49)
        Me.Controls.Add(_Text2_48)
        Me.Controls.Add(_Text2_47)
        Me.Controls.Add(_Text2_46)
        Me.Controls.Add(_Text2_45)
        Me.Controls.Add(_Text2_44)
        Me.Controls.Add(_Text2_43)
        Me.Controls.Add(_Text2_42)
        Me.Controls.Add(_Text2_41)
        Me.Controls.Add(_Text2_40)
        Me.Controls.Add(_Text2_39)
        Me.Controls.Add(_Text2_38)
        Me.Controls.Add(_Text2_37)
        Me.Controls.Add(_Text2_36)
        Me.Controls.Add(_Text2_35)
        Me.Controls.Add(_Text2_34)
        Me.Controls.Add(_Text2_33)
        Me.Controls.Add(_Text2_32)
        Me.Controls.Add(_Text2_31)
        Me.Controls.Add(_Text2_30)
        Me.Controls.Add(_Text2_29)
        Me.Controls.Add(_Text2_28)
        Me.Controls.Add(_Text2_27)
        Me.Controls.Add(_Text2_26)
        Me.Controls.Add(_Text2_25)
        Me.Controls.Add(_Text2_24)
        Me.Controls.Add(_Text2_23)
        Me.Controls.Add(_Text2_22)
        Me.Controls.Add(_Text2_21)
        Me.Controls.Add(_Text2_20)
        Me.Controls.Add(_Text2_19)
        Me.Controls.Add(_Text2_18)
        Me.Controls.Add(_Text2_17)
        Me.Controls.Add(_Text2_16)
        Me.Controls.Add(_Text2_15)
        Me.Controls.Add(_Text2_14)
        Me.Controls.Add(_Text2_13)
        Me.Controls.Add(_Text2_12)
        Me.Controls.Add(_Text2_11)
        Me.Controls.Add(_Text2_10)
        Me.Controls.Add(_Text2_9)
        Me.Controls.Add(_Text2_8)
        Me.Controls.Add(_Text2_7)
        Me.Controls.Add(_Text2_6)
        Me.Controls.Add(_Text2_5)
        Me.Controls.Add(_Text2_4)
        Me.Controls.Add(_Text2_3)
        Me.Controls.Add(_Text2_2)
        Me.Controls.Add(_Text2_1)
        Me.Controls.Add(_Text2_0)
        Me.Controls.Add(Voice1)
        Me.Controls.Add(Frame1)
        Me.Controls.Add(Command2)
        Me.Controls.Add(Command1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VerUP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ＤＫシステムのアップデート"
        Me.Frame2.ResumeLayout(False)
        CType(Me.Voice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.AxVoice1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
