' Generates passwords from a character pool picked with check boxes, polling the controls on
' several timers. InputT1 builds the pool into InputBox0, and OptionT1 writes its length into
' MaxBox1. IntT1 and HScrollBar1 keep the batch count in Set1, the combo boxes set Num1, and
' TestT1 and GenT1 decide from Ready0, Set1, Num1 and Ready2 whether GenButton1 and ToolButton2
' are enabled. ToolButton2 makes one password directly or a duplicate-free batch on
' BackgroundWorker1. A finished batch goes to xExport, which writes it to a file and unlocks the
' form. Ready2 is false while a batch runs, so GenT1 keeps ToolButton2 disabled until a completion
' path sets it back to true.
Option Explicit On

Imports System.Windows.Forms
Imports System.IO    '*For Export System
Imports System.Media '*For Play Sound

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	Private Sub InputT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputT1.Tick
#Region "String Input"
		' The pool strings are reassigned on every tick, and OptionT1 reads these same fields to
		' count the pool.
		input1 = "abcdefghijklmnopqrstuvwxyz"
		input2 = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
		input3 = "0123456789"
		input4 = "!""#$%&'()*+,-./:;<=>?@[\]^_`{|}~"
		input5 = "ΑαΒβΓγΔδΕεΖζΗηΘθΙιΚκΛλΜμΝνΞξΟοΠπΡρΣσΤτΥυΦφΧχΨψΩω"
		input6 = "あいうえおかきくけこさしすせそたちつてとなにぬねのはひふへほまみむめもやゆよらりるれろわんがぎぐげござじずぜぞだぢづでどばびぶべぼぱぴぷぺぽ"
		input7 = "アイウエオカキクケコサシスセソタチツテトナニヌネノハヒフヘホマミムメモヤユヨラリルレロワンガギグゲゴザジズゼゾダヂヅデドバビブベボパピプペポ"

		If CheckBox1.Checked = True Then
			InputBox1.Text = input1
		Else
			InputBox1.Text = ""
		End If
		If CheckBox2.Checked = True Then
			InputBox2.Text = input2
		Else
			InputBox2.Text = ""
		End If
		If CheckBox3.Checked = True Then
			InputBox3.Text = input3
		Else
			InputBox3.Text = ""
		End If
		If CheckBox4.Checked = True Then
			InputBox4.Text = input4
		Else
			InputBox4.Text = ""
		End If
		If CheckBox5.Checked = True Then
			InputBox5.Text = input5
		Else
			InputBox5.Text = ""
		End If
		If CheckBox6.Checked = True Then
			InputBox6.Text = input6
		Else
			InputBox6.Text = ""
		End If
		If CheckBox7.Checked = True Then
			InputBox7.Text = input7
		Else
			InputBox7.Text = ""
		End If

		' The pool is the checked groups joined in a fixed order (lower, upper, digits, symbols,
		' Greek, hiragana, katakana); unchecked groups add nothing.
		InputBox0.Text = InputBox1.Text + _
		                 InputBox2.Text + _
		                 InputBox3.Text + _
		                 InputBox4.Text + _
		                 InputBox5.Text + _
		                 InputBox6.Text + _
		                 InputBox7.Text

#End Region
	End Sub

	Private Sub OptionT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionT1.Tick
#Region "Enable/Disable Option Setting"
		' CheckBox3 is not tested here, so with only digits (or nothing) selected CheckBox9 is
		' unchecked and greyed out.
		If (CheckBox1.Checked = False And
		    CheckBox2.Checked = False And
		    CheckBox4.Checked = False And
		    CheckBox5.Checked = False And
		    CheckBox6.Checked = False And
		    CheckBox7.Checked = False) Then
			CheckBox9.Checked = False
			CheckBox9.Enabled = False
		Else
			CheckBox9.Enabled = True
		End If

		' CheckBox10 is only usable while at least one of the two Latin letter groups is selected.
		If (CheckBox1.Checked = False And
		    CheckBox2.Checked = False) Then
			CheckBox10.Checked = False
			CheckBox10.Enabled = False
		Else
			CheckBox10.Enabled = True
		End If

		Dim Num01 As Integer
		Dim Num02 As Integer
		Dim Num03 As Integer
		Dim Num04 As Integer
		Dim Num05 As Integer
		Dim Num06 As Integer
		Dim Num07 As Integer
		' Lengths come from the fields last set by InputT1. For example, lower case plus digits
		' gives 26 + 10 = 36 in MaxBox1.
		If CheckBox1.Checked = True Then
			Num01 = Len(input1)
		Else
			Num01 = 0
		End If
		If CheckBox2.Checked = True Then
			Num02 = Len(input2)
		Else
			Num02 = 0
		End If
		If CheckBox3.Checked = True Then
			Num03 = Len(input3)
		Else
			Num03 = 0
		End If
		If CheckBox4.Checked = True Then
			Num04 = Len(input4)
		Else
			Num04 = 0
		End If
		If CheckBox5.Checked = True Then
			Num05 = Len(input5)
		Else
			Num05 = 0
		End If
		If CheckBox6.Checked = True Then
			Num06 = Len(input6)
		Else
			Num06 = 0
		End If
		If CheckBox7.Checked = True Then
			Num07 = Len(input7)
		Else
			Num07 = 0
		End If
		MaxBox1.Text = Num01 + _
		                Num02 + _
		                Num03 + _
		                Num04 + _
		                Num05 + _
		                Num06 + _
		                Num07

#End Region
	End Sub

	Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
		' Index 0 is never copied into NumBox1, so the first entry acts as "nothing chosen".
		If ComboBox1.SelectedIndex() >= 1 Then
			NumBox1.Text = ComboBox1.Text
		End If
		Try
			' Num1 is the product of both text boxes, for example 8 and 2 give 16. It stays 0
			' until both combos are past index 0, and a text that CInt rejects also leaves 0,
			' which TestT1 treats as not ready.
			If (ComboBox1.SelectedIndex() >= 1) And (ComboBox2.SelectedIndex() >= 1) Then
				Num1 = CInt(NumBox1.Text) * CInt(NumBox2.Text)
			Else
				Num1 = 0
			End If
		Catch ex As Exception
			Num1 = 0
		End Try
	End Sub

	Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
		If ComboBox2.SelectedIndex() >= 1 Then
			NumBox2.Text = ComboBox2.Text
		End If
		Try
			' Same calculation as in ComboBox1's handler, so Num1 is current whichever combo
			' changes last.
			If (ComboBox1.SelectedIndex() >= 1) And (ComboBox2.SelectedIndex() >= 1) Then
				Num1 = CInt(NumBox1.Text) * CInt(NumBox2.Text)
			Else
				Num1 = 0
			End If
		Catch ex As Exception
			Num1 = 0
		End Try
	End Sub

	Private Sub IntT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntT1.Tick
#Region "Interval Setting"
		Dim Str1 As String
		Dim Len1 As Integer
		Dim Chk1 As Integer
		Str1 = SetsBox1.Text
		Len1 = 0
		' Counts characters that are not ASCII digits.
		For Chk1 = 1 To Len(Str1)
			If (Mid(Str1, Chk1, 1) <> "0" And _
			    Mid(Str1, Chk1, 1) <> "1" And _
			    Mid(Str1, Chk1, 1) <> "2" And _
			    Mid(Str1, Chk1, 1) <> "3" And _
			    Mid(Str1, Chk1, 1) <> "4" And _
			    Mid(Str1, Chk1, 1) <> "5" And _
			    Mid(Str1, Chk1, 1) <> "6" And _
			    Mid(Str1, Chk1, 1) <> "7" And _
			    Mid(Str1, Chk1, 1) <> "8" And _
			    Mid(Str1, Chk1, 1) <> "9") Then
				Len1 += 1
			End If
		Next
		' Only the last character is removed per tick, so a stray character in the middle is
		' cleared over several ticks. For example, "1a2" becomes "1a" and then "1".
		If Len1 >= 1 Then
			SetsBox1.Text = Strings.Left(Str1, Len(Str1) - 1)
		End If

		Try
			If IsInteger(SetsBox1.Text) = True Then
				' Values above the scroll bar maximum are clamped and written back to SetsBox1. A
				' value the scroll bar refuses, such as one below its minimum, throws and leaves
				' Set1 at 0.
				If CInt(SetsBox1.Text) <= HScrollBar1.Maximum Then
					HScrollBar1.Value = CInt(SetsBox1.Text)
				Else
					HScrollBar1.Value = HScrollBar1.Maximum
					SetsBox1.Text = CStr(HScrollBar1.Value)
				End If
				Set1 = HScrollBar1.Value
			Else
				Set1 = 0
			End If
		Catch ex As Exception
			Set1 = 0
		End Try

#End Region
	End Sub

	Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
#Region "HScroll Bar Setting"
		' Keeps the text box and Set1 in step when the user drags instead of typing.
		SetsBox1.Text = CStr(HScrollBar1.Value)
		Set1 = HScrollBar1.Value
#End Region
	End Sub

	Private Sub TestT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestT1.Tick
#Region "Check the Ready of each Setting"
		Dim Rd0 As Integer
		If (CheckBox1.Checked = True) Or
		   (CheckBox2.Checked = True) Or
		   (CheckBox3.Checked = True) Or
		   (CheckBox4.Checked = True) Or
		   (CheckBox5.Checked = True) Or
		   (CheckBox6.Checked = True) Or
		   (CheckBox7.Checked = True) Then
			Rd0 = 1
		Else
			Rd0 = 0
		End If

		Dim Rd1 As Integer
		If Num1 = 0 Then
			Rd1 = 0
		Else
			Rd1 = 1
		End If

		Dim Rd2 As Integer
		If (ComboBox1.SelectedIndex() >= 1) And (ComboBox2.SelectedIndex() >= 1) Then
			Rd2 = 1
		Else
			Rd2 = 0
		End If

		' Ready0 needs at least one pool group, a nonzero Num1 and both combos chosen; GenT1 reads
		' it.
		If (Rd0 = 1 And Rd1 = 1 And Rd2 = 1) Then
			GenButton1.Enabled = True
			Ready0 = True
		Else
			GenButton1.Enabled = False
			Ready0 = False
		End If
#End Region
	End Sub

	Private Sub GenButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenButton1.Click
#Region "GenButton Click"
		' Shows a single password, separate from the batch in ListBox1.
		PassBox1.Text = xGen(InputBox0.Text)

		Dim soundPlayer As New SoundPlayer(My.Resources.diceroll1)
		Call soundPlayer.Play()

		' The box turns dark red when Num1 exceeds the pool size in MaxBox1.
		If Num1 > CInt(MaxBox1.Text) Then
			LenBox1.BackColor = System.Drawing.Color.FromArgb(&HC0, 0, 0)
		Else
			LenBox1.BackColor = System.Drawing.Color.White
		End If

		Try
			' Raises the pool size to the value in LenBox1 as a Double. For example, 36 ^ 8 =
			' 2,821,109,907,456. A non-numeric box throws, and the result is left blank.
			CombineBox1.Text = xFormat(CInt(MaxBox1.Text) ^ CInt(LenBox1.Text))
		Catch ex As Exception
			CombineBox1.Text = ""
		End Try

#End Region
	End Sub

	Private Function xFormat(ByVal num As Double) As String
		' The "#,##0" part groups thousands and drops decimals; StoredSettings.set011 is placed in
		' front of it inside the same format item.
		Return String.Format("{0:" + StoredSettings.set011 + "#,##0}", num)
	End Function

	Private Sub GenT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenT1.Tick
#Region "GenButton Setting"
		Dim Rd0 As Integer
		Dim Rd1 As Integer
		Dim Rd2 As Integer
		If Ready0 = True Then
			Rd0 = 1
		Else
			Rd0 = 0
		End If
		If Set1 >= 1 Then
			Rd1 = 1
		Else
			Rd1 = 0
		End If
		' Num1 above the pool size blocks batch generation and shows ValidPBox1 only when
		' StoredSettings.set005 is "1"; any other value lets it through.
		If Num1 > CInt(MaxBox1.Text) Then
			If StoredSettings.set005 = "1" Then
				Rd2 = 0
				ValidPBox1.Visible = True
			Else
				Rd2 = 1
				ValidPBox1.Visible = False
			End If
		Else
			Rd2 = 1
			ValidPBox1.Visible = False
		End If
		If Rd0 = 1 And Rd1 = 1 And Rd2 = 1 Then
			' Ready2 is the last gate, so ToolButton2 stays disabled while a batch is running or
			' being exported.
			If Ready2 = True Then
				ToolButton2.Enabled = True
			Else
				ToolButton2.Enabled = False
			End If
		Else
			ToolButton2.Enabled = False
		End If
#End Region
	End Sub

	Private Sub ToolButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton2.Click
#Region "Generate"
		' Guards against starting a second run, since RunWorkerAsync throws while the worker is
		' busy.
		If BackgroundWorker1.IsBusy Then
			Exit Sub
		End If

		Ready2 = False

		ListBox1.Items.Clear()

		' A single password is added synchronously and is not exported; Ready2 is restored at
		' once.
		If Set1 = 1 Then
			ListBox1.Items.Add(xGen(InputBox0.Text))
			Ready2 = True

		Else
			' Locks the settings while the worker runs. RunWorkerCompleted or xExport unlock them
			' again.
			Label0a.Visible = True
			CancelButton1.Enabled = True
			GroupBox1.Enabled = False
			GroupBox2.Enabled = False
			GroupBox3.Enabled = False
			GroupBox4.Enabled = False
			MenuStrip1.Enabled = False
			ToolButton1.Enabled = False

			BackgroundWorker1.RunWorkerAsync(10)

		End If
#End Region
	End Sub

	Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
#Region "Do Generate"
		Dim j As Integer
		Dim k As Integer
		Dim NewKey As String
		Dim i As Integer

		For j = 1 To Set1
			NewKey = ""
			' Each pass calls xGen again until the result matches no item already in ListBox1, so
			' the batch holds no duplicates. The loop ends once an unseen password turns up or a
			' cancellation is pending. xGen reads and writes the form's controls, so it runs on the
			' UI thread.
			Do
				k = 0
				NewKey = Invoke(New Func(Of String)(Function() xGen(InputBox0.Text)))
				For i = 0 To (ListBox1.Items.Count - 1)
					If ListBox1.Items(i) = NewKey Then
						k += 1
					End If
				Next
			Loop Until k = 0 Or BackgroundWorker1.CancellationPending

			' Passwords added before cancellation stay in ListBox1, but a cancelled run is not
			' exported.
			If BackgroundWorker1.CancellationPending = True Then
				e.Cancel = True
				Exit Sub
			End If

			' Invoke runs synchronously, so the item is in ListBox1 before the next duplicate
			' check.
			AddListBoxItem(NewKey)
			' VB's / yields a Double, which is rounded to Integer. For example, j = 1 and Set1 = 3
			' give 33; the last item always reports 100.
			BackgroundWorker1.ReportProgress(j / Set1 * 100)
		Next
#End Region
	End Sub

	Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
#Region "Display ProgressBar Value"
		' The worker raises this event on the UI thread, so the progress bar can be set directly.
		ProgressBar1.Value = e.ProgressPercentage
		Label0c.Text = e.ProgressPercentage & "% complete..."
#End Region
	End Sub

	Private Delegate Sub AddListBoxItemInvoker(ByVal item As Object)

	Private Sub AddListBoxItem(ByVal item As Object)
#Region "Delegate of ListBox1"
		' Called from the worker, the method re-enters itself on the UI thread through the
		' delegate. There InvokeRequired is false and the item is added.
		If ListBox1.InvokeRequired Then
			Dim invoker As AddListBoxItemInvoker = AddressOf AddListBoxItem
			ListBox1.Invoke(invoker, New Object() {item})
		Else
			ListBox1.Items.Add(item)
		End If
#End Region
	End Sub

	Private Sub CancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton1.Click
		' Only sets CancellationPending; DoWork sees it after the current duplicate-check loop.
		BackgroundWorker1.CancelAsync()
	End Sub

	Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
#Region "Complete Generate"
		' Or is used, so both an error and a cancellation restore the controls here.
		If e.Error IsNot Nothing Or e.Cancelled Then
			If e.Error IsNot Nothing Then
				Label1.Text = "An error has occured" + e.Error.Message
			End If
			' A failed or cancelled batch restores the controls but is not exported.
			Ready2 = True
			CancelButton1.Enabled = False
			GroupBox1.Enabled = True
			GroupBox2.Enabled = True
			GroupBox3.Enabled = True
			GroupBox4.Enabled = True
			MenuStrip1.Enabled = True
			ToolButton1.Enabled = True
			Label0a.Visible = False
		Else
			' Only a successful batch reaches export, and xExport takes over restoring the
			' controls.
			xExport()
		End If
#End Region
	End Sub

	Sub xExport()
#Region "Export Generated Text to a File"
		Dim xDir As String
		xDir = StoredSettings.set003
		' A saved folder that does not exist falls back to the user's ApplicationData folder.
		If Not (Directory.Exists(xDir)) Then
			xDir = Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
		End If

		Dim SaveFileDialog1 As New SaveFileDialog()
		SaveFileDialog1.Filter = "text files (*.txt)|*.txt|All files (*.*)|*.*"
		SaveFileDialog1.InitialDirectory = xDir

		If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

			Dim FileName As String = SaveFileDialog1.FileName

			Try
				Using sw As New StreamWriter(FileName)
					' One password per line, in ListBox1 order.
					For i As Integer = 0 To (ListBox1.Items.Count - 1)
						sw.WriteLine(ListBox1.Items(i))
					Next
				End Using
				Label0b.Visible = True
				Label0b.Text = "Complete..."
				Label0b.ForeColor = Drawing.Color.LimeGreen
			Catch ex As Exception
				Call MsgBox("An error has occured.")
				Ready2 = True
				CancelButton1.Enabled = False
				GroupBox1.Enabled = True
				GroupBox2.Enabled = True
				GroupBox3.Enabled = True
				GroupBox4.Enabled = True
				MenuStrip1.Enabled = True
				ToolButton1.Enabled = True
				Label0a.Visible = False
			Finally
				Ready2 = True
				CancelButton1.Enabled = False
				GroupBox1.Enabled = True
				GroupBox2.Enabled = True
				GroupBox3.Enabled = True
				GroupBox4.Enabled = True
				MenuStrip1.Enabled = True
				ToolButton1.Enabled = True
				LabelT1.Enabled = True
				Label0a.Visible = False
			End Try
		Else
			' Closing the dialog without a file still unlocks the form and shows a red
			' "Canceled..." notice.
			Ready2 = True
			CancelButton1.Enabled = False
			GroupBox1.Enabled = True
			GroupBox2.Enabled = True
			GroupBox3.Enabled = True
			GroupBox4.Enabled = True
			MenuStrip1.Enabled = True
			ToolButton1.Enabled = True
			Label0b.Visible = True
			Label0b.Text = "Canceled..."
			Label0b.ForeColor = Drawing.Color.Tomato
			LabelT1.Enabled = True
			Label0a.Visible = False
		End If

#End Region
	End Sub

	Private Sub LabelT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelT1.Tick
		' Hides the status text and stops itself, so each export or cancel shows the notice for
		' one timer interval.
		Label0b.Visible = False
		Label0b.ForeColor = Drawing.Color.LightGray
		LabelT1.Enabled = False
	End Sub

End Class
