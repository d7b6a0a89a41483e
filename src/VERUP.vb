''' <summary>
''' Copies 221 files from the running assembly's folder into every target folder the user ticks; the
''' text boxes _Text2_0 to _Text2_220 hold the file names. Check_CheckedChanged shows the run button
''' and the custom-folder entry only when they apply, and Command3_Click fills that entry from a
''' file dialog. Command1_Click works in four passes: build the folder list, check that every folder
''' exists, check that every source file exists, then copy. Because the checks come before any copy,
''' a missing folder or source file stops the run with nothing written. Both Cancel and a finished
''' run close the form.
''' </summary>
Friend Class VerUP
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	''' <summary>
	''' The base constructor runs first, then InitializeComponent. Every handler below reads the
	''' control fields, which stay Nothing until they are assigned, so InitializeComponent must run
	''' before any event can fire.
	''' </summary>
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' With Disposing True, the component container is released before the base class cleans up.
	''' With False, only the base cleanup runs.
	''' </summary>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			' The container field may never have been assigned, so it is tested for Nothing before
			' Dispose is called on it.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	''' <summary>
	''' Container released by Dispose; it can be Nothing.
	''' </summary>
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Each _Text2_n box holds one file name relative to the program's folder. Command1_Click finds
	''' the boxes by the string "_Text2_" &amp; n, not through these fields. So each box's Name
	''' property must match that pattern, and the numbers must run from 0 to 220 with no gaps.
	''' </summary>
	Public _Text2_69 As System.Windows.Forms.TextBox
	Public _Text2_68 As System.Windows.Forms.TextBox
	Public _Text2_67 As System.Windows.Forms.TextBox
	Public _Text2_66 As System.Windows.Forms.TextBox
	Public _Text2_65 As System.Windows.Forms.TextBox
	Public _Text2_64 As System.Windows.Forms.TextBox
	Public _Text2_63 As System.Windows.Forms.TextBox
	Public _Text2_62 As System.Windows.Forms.TextBox
	Public _Text2_61 As System.Windows.Forms.TextBox
	Public _Text2_60 As System.Windows.Forms.TextBox
	Public _Text2_59 As System.Windows.Forms.TextBox
	Public _Text2_58 As System.Windows.Forms.TextBox
	Public _Text2_57 As System.Windows.Forms.TextBox
	Public _Text2_56 As System.Windows.Forms.TextBox
	Public _Text2_55 As System.Windows.Forms.TextBox
	Public Frame2 As System.Windows.Forms.GroupBox
	Public Option2 As System.Windows.Forms.RadioButton
	Public _Text2_54 As System.Windows.Forms.TextBox
	Public _Text2_53 As System.Windows.Forms.TextBox
	Public _Text2_52 As System.Windows.Forms.TextBox
	Public _Text2_51 As System.Windows.Forms.TextBox
	Public _Text2_50 As System.Windows.Forms.TextBox
	Public _Text2_49 As System.Windows.Forms.TextBox
	Public _Text2_48 As System.Windows.Forms.TextBox
	Public _Text2_47 As System.Windows.Forms.TextBox
	Public _Text2_46 As System.Windows.Forms.TextBox
	Public _Text2_45 As System.Windows.Forms.TextBox
	Public _Text2_44 As System.Windows.Forms.TextBox
	Public _Text2_43 As System.Windows.Forms.TextBox
	Public _Text2_42 As System.Windows.Forms.TextBox
	Public _Text2_41 As System.Windows.Forms.TextBox
	Public _Text2_40 As System.Windows.Forms.TextBox
	Public _Text2_39 As System.Windows.Forms.TextBox
	Public _Text2_38 As System.Windows.Forms.TextBox
	Public _Text2_37 As System.Windows.Forms.TextBox
	Public _Text2_36 As System.Windows.Forms.TextBox
	Public _Text2_35 As System.Windows.Forms.TextBox
	Public _Text2_34 As System.Windows.Forms.TextBox
	Public _Text2_33 As System.Windows.Forms.TextBox
	Public _Text2_32 As System.Windows.Forms.TextBox
	Public _Text2_31 As System.Windows.Forms.TextBox
	Public _Text2_30 As System.Windows.Forms.TextBox
	Public _Text2_29 As System.Windows.Forms.TextBox
	Public _Text2_28 As System.Windows.Forms.TextBox
	Public _Text2_27 As System.Windows.Forms.TextBox
	Public _Text2_26 As System.Windows.Forms.TextBox
	Public _Text2_25 As System.Windows.Forms.TextBox
	Public _Text2_24 As System.Windows.Forms.TextBox
	Public _Text2_23 As System.Windows.Forms.TextBox
	Public _Text2_22 As System.Windows.Forms.TextBox
	Public _Text2_21 As System.Windows.Forms.TextBox
	Public _Text2_20 As System.Windows.Forms.TextBox
	Public _Text2_19 As System.Windows.Forms.TextBox
	Public _Text2_18 As System.Windows.Forms.TextBox
	Public _Text2_17 As System.Windows.Forms.TextBox
	Public _Text2_16 As System.Windows.Forms.TextBox
	Public _Text2_15 As System.Windows.Forms.TextBox
	Public _Text2_14 As System.Windows.Forms.TextBox
	Public _Text2_13 As System.Windows.Forms.TextBox
	Public _Text2_12 As System.Windows.Forms.TextBox
	Public _Text2_11 As System.Windows.Forms.TextBox
	Public _Text2_10 As System.Windows.Forms.TextBox
	Public _Text2_9 As System.Windows.Forms.TextBox
	Public _Text2_8 As System.Windows.Forms.TextBox
	Public _Text2_7 As System.Windows.Forms.TextBox
	Public _Text2_6 As System.Windows.Forms.TextBox
	Public _Text2_5 As System.Windows.Forms.TextBox
	Public _Text2_4 As System.Windows.Forms.TextBox
	Public _Text2_3 As System.Windows.Forms.TextBox
	Public _Text2_2 As System.Windows.Forms.TextBox
	Public _Text2_1 As System.Windows.Forms.TextBox
	Public _Text2_0 As System.Windows.Forms.TextBox
	Public Voice1 As AxKsOCX.AxVoice
	Public Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Check4 As System.Windows.Forms.CheckBox
	Public WithEvents Check3 As System.Windows.Forms.CheckBox
	Public WithEvents Check2 As System.Windows.Forms.CheckBox
	Public WithEvents Check1 As System.Windows.Forms.CheckBox
	Public WithEvents Command3 As System.Windows.Forms.Button
	''' <summary>
	''' Extra target folder, used only when Check3 is ticked. Command1_Click refuses it when it is
	''' empty, then requires it to exist as a directory.
	''' </summary>
	Public Text1 As System.Windows.Forms.TextBox
	Public Label4 As System.Windows.Forms.Label
	Public Label3 As System.Windows.Forms.Label
	''' <summary>
	''' Dialog opened by Command3. Its FileName, the full path of the chosen file, is written to
	''' Text1 only when the user answers OK.
	''' </summary>
	Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public Label2 As System.Windows.Forms.Label
	Public Label1 As System.Windows.Forms.Label
	Public AxVoice1 As AxKsOCX.AxVoice
	Public _Text2_70 As System.Windows.Forms.TextBox
	Public _Text2_71 As System.Windows.Forms.TextBox
	Public _Text2_72 As System.Windows.Forms.TextBox
	Public _Text2_73 As System.Windows.Forms.TextBox
	Public _Text2_74 As System.Windows.Forms.TextBox
	Public _Text2_75 As System.Windows.Forms.TextBox
	Public _Text2_76 As System.Windows.Forms.TextBox
	Public _Text2_77 As System.Windows.Forms.TextBox
	Public _Text2_78 As System.Windows.Forms.TextBox
	Public _Text2_79 As System.Windows.Forms.TextBox
	Public _Text2_80 As System.Windows.Forms.TextBox
	Public _Text2_81 As System.Windows.Forms.TextBox
	Public _Text2_82 As System.Windows.Forms.TextBox
	Public _Text2_83 As System.Windows.Forms.TextBox
	Public _Text2_84 As System.Windows.Forms.TextBox
	Public _Text2_85 As System.Windows.Forms.TextBox
	Public _Text2_86 As System.Windows.Forms.TextBox
	Public _Text2_87 As System.Windows.Forms.TextBox
	Public _Text2_88 As System.Windows.Forms.TextBox
	Public _Text2_89 As System.Windows.Forms.TextBox
	Public _Text2_90 As System.Windows.Forms.TextBox
	Public _Text2_91 As System.Windows.Forms.TextBox
	Public _Text2_92 As System.Windows.Forms.TextBox
	Public _Text2_93 As System.Windows.Forms.TextBox
	Public _Text2_94 As System.Windows.Forms.TextBox
	Public _Text2_95 As System.Windows.Forms.TextBox
	Public _Text2_96 As System.Windows.Forms.TextBox
	Public _Text2_97 As System.Windows.Forms.TextBox
	Public _Text2_98 As System.Windows.Forms.TextBox
	Public _Text2_99 As System.Windows.Forms.TextBox
	Public _Text2_100 As System.Windows.Forms.TextBox
	Public _Text2_101 As System.Windows.Forms.TextBox
	Public _Text2_102 As System.Windows.Forms.TextBox
	Public _Text2_103 As System.Windows.Forms.TextBox
	Public _Text2_124 As System.Windows.Forms.TextBox
	Public _Text2_117 As System.Windows.Forms.TextBox
	Public _Text2_116 As System.Windows.Forms.TextBox
	Public _Text2_115 As System.Windows.Forms.TextBox
	Public _Text2_114 As System.Windows.Forms.TextBox
	Public _Text2_113 As System.Windows.Forms.TextBox
	Public _Text2_112 As System.Windows.Forms.TextBox
	Public _Text2_111 As System.Windows.Forms.TextBox
	Public _Text2_110 As System.Windows.Forms.TextBox
	Public _Text2_109 As System.Windows.Forms.TextBox
	Public _Text2_108 As System.Windows.Forms.TextBox
	Public _Text2_107 As System.Windows.Forms.TextBox
	Public _Text2_106 As System.Windows.Forms.TextBox
	Public _Text2_105 As System.Windows.Forms.TextBox
	Public _Text2_104 As System.Windows.Forms.TextBox
	Public _Text2_123 As System.Windows.Forms.TextBox
	Public _Text2_122 As System.Windows.Forms.TextBox
	Public _Text2_121 As System.Windows.Forms.TextBox
	Public _Text2_120 As System.Windows.Forms.TextBox
	Public _Text2_119 As System.Windows.Forms.TextBox
	Public _Text2_118 As System.Windows.Forms.TextBox
	Public _Text2_125 As System.Windows.Forms.TextBox
	Public _Text2_126 As System.Windows.Forms.TextBox
	Public _Text2_149 As System.Windows.Forms.TextBox
	Public _Text2_148 As System.Windows.Forms.TextBox
	Public _Text2_146 As System.Windows.Forms.TextBox
	Public _Text2_145 As System.Windows.Forms.TextBox
	Public _Text2_144 As System.Windows.Forms.TextBox
	Public _Text2_143 As System.Windows.Forms.TextBox
	Public _Text2_142 As System.Windows.Forms.TextBox
	Public _Text2_141 As System.Windows.Forms.TextBox
	Public _Text2_140 As System.Windows.Forms.TextBox
	Public _Text2_139 As System.Windows.Forms.TextBox
	Public _Text2_138 As System.Windows.Forms.TextBox
	Public _Text2_137 As System.Windows.Forms.TextBox
	Public _Text2_136 As System.Windows.Forms.TextBox
	Public _Text2_135 As System.Windows.Forms.TextBox
	Public _Text2_134 As System.Windows.Forms.TextBox
	Public _Text2_133 As System.Windows.Forms.TextBox
	Public _Text2_132 As System.Windows.Forms.TextBox
	Public _Text2_131 As System.Windows.Forms.TextBox
	Public _Text2_130 As System.Windows.Forms.TextBox
	Public _Text2_129 As System.Windows.Forms.TextBox
	Public _Text2_128 As System.Windows.Forms.TextBox
	Public _Text2_127 As System.Windows.Forms.TextBox
	Public _Text2_147 As System.Windows.Forms.TextBox
	Public _Text2_150 As System.Windows.Forms.TextBox
	Public _Text2_151 As System.Windows.Forms.TextBox
	Public _Text2_152 As System.Windows.Forms.TextBox
	Public _Text2_153 As System.Windows.Forms.TextBox
	Public _Text2_154 As System.Windows.Forms.TextBox
	Public _Text2_155 As System.Windows.Forms.TextBox
	Public _Text2_156 As System.Windows.Forms.TextBox
	Public _Text2_157 As System.Windows.Forms.TextBox
	Public _Text2_158 As System.Windows.Forms.TextBox
	Public _Text2_159 As System.Windows.Forms.TextBox
	Public _Text2_160 As System.Windows.Forms.TextBox
	Public _Text2_161 As System.Windows.Forms.TextBox
	Public _Text2_162 As System.Windows.Forms.TextBox
	Public _Text2_163 As System.Windows.Forms.TextBox
	Public _Text2_164 As System.Windows.Forms.TextBox
	Public _Text2_165 As System.Windows.Forms.TextBox
	Public _Text2_166 As System.Windows.Forms.TextBox
	Public _Text2_167 As System.Windows.Forms.TextBox
	Public _Text2_168 As System.Windows.Forms.TextBox
	Public _Text2_169 As System.Windows.Forms.TextBox
	Public _Text2_170 As System.Windows.Forms.TextBox
	Public _Text2_171 As System.Windows.Forms.TextBox
	Public _Text2_181 As System.Windows.Forms.TextBox
	Public _Text2_180 As System.Windows.Forms.TextBox
	Public _Text2_179 As System.Windows.Forms.TextBox
	Public _Text2_178 As System.Windows.Forms.TextBox
	Public _Text2_177 As System.Windows.Forms.TextBox
	Public _Text2_176 As System.Windows.Forms.TextBox
	Public _Text2_175 As System.Windows.Forms.TextBox
	Public _Text2_174 As System.Windows.Forms.TextBox
	Public _Text2_173 As System.Windows.Forms.TextBox
	Public _Text2_172 As System.Windows.Forms.TextBox
	Public _Text2_182 As System.Windows.Forms.TextBox
	Public _Text2_183 As System.Windows.Forms.TextBox
	Public _Text2_184 As System.Windows.Forms.TextBox
	Public _Text2_185 As System.Windows.Forms.TextBox
	Public _Text2_186 As System.Windows.Forms.TextBox
	Public _Text2_187 As System.Windows.Forms.TextBox
	Public _Text2_188 As System.Windows.Forms.TextBox
	Public _Text2_189 As System.Windows.Forms.TextBox
	Public _Text2_190 As System.Windows.Forms.TextBox
	Public _Text2_191 As System.Windows.Forms.TextBox
	Public _Text2_192 As System.Windows.Forms.TextBox
	Public _Text2_193 As System.Windows.Forms.TextBox
	Public _Text2_194 As System.Windows.Forms.TextBox
	Public _Text2_195 As System.Windows.Forms.TextBox
	Public _Text2_196 As System.Windows.Forms.TextBox
	Public _Text2_197 As System.Windows.Forms.TextBox
	Public _Text2_198 As System.Windows.Forms.TextBox
	Public _Text2_199 As System.Windows.Forms.TextBox
	Public _Text2_200 As System.Windows.Forms.TextBox
	Public _Text2_201 As System.Windows.Forms.TextBox
	Public _Text2_202 As System.Windows.Forms.TextBox
	Public _Text2_203 As System.Windows.Forms.TextBox
	Public _Text2_204 As System.Windows.Forms.TextBox
	Public _Text2_205 As System.Windows.Forms.TextBox
	Public _Text2_206 As System.Windows.Forms.TextBox
	Public _Text2_207 As System.Windows.Forms.TextBox
	Public _Text2_208 As System.Windows.Forms.TextBox
	Public _Text2_209 As System.Windows.Forms.TextBox
	Public _Text2_210 As System.Windows.Forms.TextBox
	Public _Text2_211 As System.Windows.Forms.TextBox
	Public _Text2_212 As System.Windows.Forms.TextBox
	Public _Text2_213 As System.Windows.Forms.TextBox
	Public _Text2_214 As System.Windows.Forms.TextBox
	Public _Text2_215 As System.Windows.Forms.TextBox
	Public _Text2_216 As System.Windows.Forms.TextBox
	Public _Text2_219 As System.Windows.Forms.TextBox
	Public _Text2_218 As System.Windows.Forms.TextBox
	Public _Text2_217 As System.Windows.Forms.TextBox
	Public _Text2_220 As System.Windows.Forms.TextBox
#End Region

	' チェックされた「ＤＫシステム」のフォルダがあれば「実行」を、Check3 なら Text1 と「参照」を出します。
	Private Sub Check_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckedChanged, Check2.CheckedChanged, Check3.CheckedChanged, Check4.CheckedChanged
		' Or on Booleans is True when any box is ticked. For example, with only Check4 ticked,
		' False Or False Or False Or True gives True and the run button appears. Unticking the
		' last box hides it again.
		Command1.Visible = Check1.Checked Or Check2.Checked Or Check3.Checked Or Check4.Checked
		' The free folder entry, its browse button and both labels follow Check3 alone, whatever
		' the other three boxes say.
		Text1.Visible = Check3.Checked
		Command3.Visible = Check3.Checked
		Label3.Visible = Check3.Checked
		Label4.Visible = Check3.Checked
	End Sub

	' 参照
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		' On Cancel, or if the dialog is closed, Text1 keeps its previous text.
		If CommonDialog1Open.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			Text1.Text = CommonDialog1Open.FileName
		End If
	End Sub

	' 実行: UPDATE.exe と同じフォルダにある _Text2_0 … _Text2_220 のファイルを、チェックされたフォルダごとに上書きコピーします。
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' The source folder comes from the assembly file's location, not the current directory.
		' The files are therefore found whichever folder the program was started from.
		Dim AppPath As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
		Dim Folders As New List(Of String)
		Dim Folder As String
		Dim FileName As String
		Dim i As Integer
		' Folders are added in the order Check1, Check2, Check4, Check3, and copying follows that
		' order. For example, Check1 and Check3 ticked gives the fixed folder first, then
		' Text1.Text, for 2 × 221 = 442 copies.
		If Check1.Checked Then Folders.Add("C:\DKシステム")
		If Check2.Checked Then Folders.Add("C:\Program Files\DKシステム")
		If Check4.Checked Then Folders.Add("C:\Program Files (x86)\DKシステム")
		If Check3.Checked Then
			' Only an empty string is refused here. Whitespace, or a path to a file, passes on to
			' the directory check below and is reported there.
			If Text1.Text = "" Then
				MsgBox("「ＤＫシステム」のフォルダを入力して下さい。", MsgBoxStyle.Exclamation)
				Exit Sub
			End If
			' Duplicates are not removed. If Text1 names one of the fixed folders, that folder
			' receives every file twice, and the overwrite flag lets the second copy replace the
			' first.
			Folders.Add(Text1.Text)
		End If
		' Every folder is checked before any file is touched, and the first missing one is
		' reported. A bad path therefore leaves all folders unchanged.
		For Each Folder In Folders
			If Not System.IO.Directory.Exists(Folder) Then
				MsgBox("「" & Folder & "」のフォルダが見つかりません。", MsgBoxStyle.Exclamation)
				Exit Sub
			End If
		Next Folder
		' Every source file is confirmed before copying starts. If a name has no box in Controls,
		' the lookup returns Nothing and reading .Text throws instead of showing a message.
		For i = 0 To 220
			' The string indexer of Controls matches a control's Name without regard to case, and
			' it searches only the form's direct children. A box placed inside Frame1 or Frame2
			' would not be found.
			FileName = Me.Controls("_Text2_" & i).Text
			' The name is joined to AppPath. If a box held an absolute path, Path.Combine would
			' return that path unchanged, and the file would be read from there.
			If Not System.IO.File.Exists(System.IO.Path.Combine(AppPath, FileName)) Then
				MsgBox("「" & FileName & "」が見つかりません。アップデートを中止します。", MsgBoxStyle.Exclamation)
				Exit Sub
			End If
		Next i
		' Copying runs folder by folder, and within each folder in box order 0 to 220.
		For Each Folder In Folders
			For i = 0 To 220
				FileName = Me.Controls("_Text2_" & i).Text
				' Only IOException, which covers files in use and missing directories, and
				' UnauthorizedAccessException are caught. Any other exception leaves the handler
				' without this message.
				Try
					' The True argument lets File.Copy replace an existing target. Without it,
					' every file already present would raise IOException and stop the run.
					System.IO.File.Copy(System.IO.Path.Combine(AppPath, FileName), System.IO.Path.Combine(Folder, FileName), True)
				Catch ex As Exception When TypeOf ex Is System.IO.IOException Or TypeOf ex Is UnauthorizedAccessException
					' 使用中や読み取り専用のファイルは上書きできません。
					MsgBox("「" & System.IO.Path.Combine(Folder, FileName) & "」にコピーできませんでした。アップデートを中止します。" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
					' Copies already made are kept. Earlier folders, and the earlier files of this
					' folder, are already updated. A rerun after the cause is cleared copies the
					' whole list again.
					Exit Sub
				End Try
			Next i
		Next Folder
		' Reached only when every file was copied to every listed folder.
		MsgBox("ＤＫシステムのアップデートが完了しました。", MsgBoxStyle.Information)
		' Closing a modeless form also disposes it, so the form cannot be used again after a
		' successful run.
		Me.Close()
	End Sub

	' キャンセル
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Closes without copying. Only Command1_Click writes files, so no folder has been changed.
		Me.Close()
	End Sub
End Class
