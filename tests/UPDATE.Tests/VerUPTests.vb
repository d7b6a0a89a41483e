' VerUP as the program shows it: each test opens the form, clicks as a user would and answers
' the modal windows that a click opens from a timer.
Public Class VerUPTests
	Implements IDisposable

	Private ReadOnly Form As New VerUP
	' The folder that UPDATE.exe runs from, where the files of the update ship.
	Private ReadOnly AppPath As String = Path.GetDirectoryName(GetType(VerUP).Assembly.Location)
	' A DK system folder chosen through Check3 and Text1.
	Private ReadOnly Target As String = Path.Combine(Path.GetTempPath(), "DKシステム_" & Guid.NewGuid().ToString("N"))
	Private ReadOnly FileNames As New List(Of String)

	Public Sub New()
		Directory.CreateDirectory(Target)
		Form.Show()
		Application.DoEvents()
		For i As Integer = 0 To 220
			FileNames.Add(Form.Controls("_Text2_" & i).Text)
			File.WriteAllText(Path.Combine(AppPath, FileNames(i)), "new " & FileNames(i))
		Next
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		Form.Dispose()
		For Each FileName As String In FileNames
			File.Delete(Path.Combine(AppPath, FileName))
		Next
		Directory.Delete(Target, True)
	End Sub

	' Clicks the button and answers what it opens: a message box with OK, its text kept in the list
	' returned (Mono's MessageBox holds it in msgbox_text), any other dialog through AnswerDialog.
	Private Function Click(ByVal Button As Button, Optional ByVal AnswerDialog As Action(Of Form) = Nothing) As List(Of String)
		Dim Messages As New List(Of String)
		Dim Answer As New Timer With {.Interval = 100}
		AddHandler Answer.Tick, Sub()
			For Each Open As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
				If Open Is Form Then Continue For
				Dim Text = Open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
				If Text IsNot Nothing Then
					Messages.Add(CStr(Text.GetValue(Open)))
					CType(Open.AcceptButton, Button).PerformClick()
				Else
					AnswerDialog(Open)
				End If
			Next
		End Sub
		Answer.Start()
		Try
			Button.PerformClick()
		Finally
			Answer.Dispose()
		End Try
		Return Messages
	End Function

	<Fact>
	Public Sub ShowsTitleOption2AndOnlyCancel()
		Assert.Equal("ＤＫシステムのアップデート", Form.Text)
		Assert.True(Form.Option2.Checked)
		Assert.False(Form.Command1.Visible)
		Assert.True(Form.Command2.Visible)
	End Sub

	<Fact>
	Public Sub EachTickedFolderShowsRunAndCheck3ShowsTheFolderEntry()
		For Each Check As CheckBox In {Form.Check1, Form.Check2, Form.Check4}
			Check.Checked = True
			Assert.True(Form.Command1.Visible)
			Assert.False(Form.Text1.Visible)
			Check.Checked = False
			Assert.False(Form.Command1.Visible)
		Next
		Form.Check3.Checked = True
		Assert.True(Form.Command1.Visible)
		Assert.True(Form.Text1.Visible And Form.Command3.Visible And Form.Label3.Visible And Form.Label4.Visible)
		Form.Check1.Checked = True
		Form.Check3.Checked = False
		Assert.True(Form.Command1.Visible)
		Assert.False(Form.Text1.Visible Or Form.Command3.Visible Or Form.Label3.Visible Or Form.Label4.Visible)
	End Sub

	<Fact>
	Public Sub BrowseTakesTheChosenFileAndCancelKeepsText1()
		Dim Chosen As String = Path.Combine(Target, "HELP.TXT")
		File.WriteAllText(Chosen, "old")
		Form.Check3.Checked = True
		Click(Form.Command3, Sub(Dialog)
			' The file name box of Mono's file dialog, then 開く.
			Dialog.Controls.OfType(Of ComboBox)().First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = Chosen
			CType(Dialog.AcceptButton, Button).PerformClick()
		End Sub)
		Assert.Equal(Chosen, Form.Text1.Text)
		Form.Text1.Text = Target
		Click(Form.Command3, Sub(Dialog) CType(Dialog.CancelButton, Button).PerformClick())
		Assert.Equal(Target, Form.Text1.Text)
	End Sub

	<Fact>
	Public Sub RunCopiesEveryListedFileIntoTheChosenFolderAndCloses()
		File.WriteAllText(Path.Combine(Target, "HELP.TXT"), "old")
		Form.Check3.Checked = True
		Form.Text1.Text = Target
		' A file that the running DK system holds open can't be overwritten: a message, and the window stays.
		Using Running As New FileStream(Path.Combine(Target, "臨床電子DK.exe"), FileMode.Create, FileAccess.Write, FileShare.Read)
			Assert.Contains("臨床電子DK.exe", Assert.Single(Click(Form.Command1)))
			Assert.False(Form.IsDisposed)
		End Using
		Dim Messages = Click(Form.Command1)
		Assert.Equal(221, Directory.GetFiles(Target).Length)
		For Each FileName As String In FileNames
			Assert.Equal("new " & FileName, File.ReadAllText(Path.Combine(Target, FileName)))
		Next
		Assert.Contains("完了", Assert.Single(Messages))
		Assert.True(Form.IsDisposed)
	End Sub

	<Fact>
	Public Sub RunStopsOnAMistakeWithAMessageBeforeCopying()
		Form.Check3.Checked = True
		Assert.Contains("フォルダを入力", Assert.Single(Click(Form.Command1)))

		Form.Text1.Text = Target
		Form.Check1.Checked = True
		Assert.Contains("C:\DKシステム", Assert.Single(Click(Form.Command1)))

		Form.Check1.Checked = False
		File.Delete(Path.Combine(AppPath, "臨床電子DK.exe"))
		Assert.Contains("臨床電子DK.exe", Assert.Single(Click(Form.Command1)))

		Assert.Empty(Directory.GetFiles(Target))
		Assert.False(Form.IsDisposed)
	End Sub

	<Fact>
	Public Sub CancelClosesAndCopiesNothing()
		Form.Check3.Checked = True
		Form.Text1.Text = Target
		Assert.Empty(Click(Form.Command2))
		Assert.True(Form.IsDisposed)
		Assert.Empty(Directory.GetFiles(Target))
	End Sub
End Class
