''' <summary>
''' Drives Form1's key generator the way a user would. Choose ticks character sets and picks sizes,
''' and Pump lets the form's timers turn those choices into the pool, the lengths and the button
''' states; then the buttons or the private xGen are used. Each test gets the default Form1 from
''' WithForm1 in a fresh AppData folder and checks the form's boxes, colours and the saved file.
''' Some steps call handlers or xGen directly, to catch the form between a change and the timers'
''' next tick.
''' </summary>
Public Class KeyTests

    ''' <summary>
    ''' Checks the given character sets and picks runs x characters, as a user does.
    ''' </summary>
    Private Shared Sub Choose(ByVal f As eDiceDE.Form1, ByVal Sets As CheckBox(), ByVal Runs As String, ByVal Chars As String)
        For Each Box As CheckBox In Sets
            Box.Checked = True
        Next
        f.ComboBox1.SelectedItem = Runs
        f.ComboBox2.SelectedItem = Chars
        ' Six hundred milliseconds lets the timers tick after the changes, so the pool, the
        ' lengths and GenButton1 and ToolButton2 reflect them before the caller goes on.
        Pump(600)
    End Sub

    <Fact>
    Public Sub TestMakesAKeyOfTheChosenForm()
        WithForm1(Sub(f, AppData)
            Choose(f, {f.CheckBox1, f.CheckBox3}, "4", "4")
            f.SeparateBox1.Text = "-"
            f.GenButton1.PerformClick()
            ' Four runs of four characters joined by the separator, taken only from lower-case
            ' letters and digits.
            Assert.Matches("^[a-z0-9]{4}(-[a-z0-9]{4}){3}$", f.PassBox1.Text)
            Dim Key As String = f.PassBox1.Text.Replace("-", "")
            ' Sixteen different characters: no character of the 36 in the pool repeats within one
            ' key.
            Assert.Equal(16, Key.Distinct().Count())
            Assert.Equal("16", f.LenBox1.Text)
            ' 36 to the 16th power is the number of 16-character strings over a pool of 36. The
            ' expected text keeps 15 significant figures of it with zeros after, grouped by
            ' "#,##0", and the default set011 is empty, so nothing is put in front.
            Assert.Equal("7,958,661,109,946,400,000,000,000", f.CombineBox1.Text)
            ' White marks a key as long as the one chosen; compare the dark red in the next test.
            Assert.Equal(Drawing.Color.White.ToArgb(), f.LenBox1.BackColor.ToArgb())

            ' The first-character rules, through xGen as the Test button calls it (each
            ' click also plays the sound, which holds a pool thread where there is no
            ' sound card).
            f.SeparateBox1.Text = ""
            f.CheckBox9.Checked = True
            For i As Integer = 1 To 30
                ' With no separator each key is 16 characters and must begin with a letter. If the
                ' first character were picked freely from 36, a digit would turn up in 30 tries
                ' with a chance of 1 - (26/36)^30, above 99.99%.
                Assert.Matches("^[a-z][a-z0-9]{15}$", CallPrivate(f, "xGen", f.InputBox0.Text))
            Next

            ' Both first-character options: a letter first, never a special character.
            f.CheckBox3.Checked = False
            f.CheckBox4.Checked = True
            f.CheckBox10.Checked = True
            Pump(600)
            For i As Integer = 1 To 30
                ' The pattern checks only that the first character is a letter.
                Assert.Matches("^[a-z]", CallPrivate(f, "xGen", f.InputBox0.Text))
            Next

            ' A click before the timers have caught up with a change: a length of "- Choose
            ' one -", or numbers alone once InputT1 has ticked but not OptionT1.
            f.CheckBox9.Checked = False
            ' Index 0 is "- Choose one -". The click comes before any Pump, so the timers have not
            ' seen the change, and the key is expected to be empty rather than left over from
            ' before.
            f.ComboBox1.SelectedIndex = 0
            f.GenButton1.PerformClick()
            Assert.Equal("", f.PassBox1.Text)
            f.CheckBox9.Checked = True
            f.ComboBox1.SelectedItem = "4"
            f.CheckBox1.Checked = False
            f.CheckBox4.Checked = False
            f.CheckBox3.Checked = True
            ' Calling InputT1_Tick by hand turns the pool into digits alone while OptionT1 has not
            ' ticked, so CheckBox9 is still checked although the pool has no letter.
            CallPrivate(f, "InputT1_Tick", Nothing, Nothing)
            ' Sixteen characters are asked for, but ten digits used once each give a key of 10
            ' digits; the letter-first rule cannot be met and a key still comes out.
            Assert.Matches("^[0-9]{10}$", CallPrivate(f, "xGen", f.InputBox0.Text))
            f.CheckBox10.Checked = False
            Assert.Matches("^[0-9]{10}$", CallPrivate(f, "xGen", f.InputBox0.Text))
        End Sub)
    End Sub

    <Fact>
    Public Sub AKeyLongerThanThePoolIsShortAndMarked()
        WithForm1(Sub(f, AppData)
            ' Digits alone: 4 runs of 4 ask for 16 characters from a pool of 10.
            Choose(f, {f.CheckBox3}, "4", "4")
            f.GenButton1.PerformClick()
            Assert.Equal("10", f.LenBox1.Text)
            ' The length box turns dark red (192, 0, 0) instead of white to mark the shortfall.
            Assert.Equal(Drawing.Color.FromArgb(192, 0, 0).ToArgb(), f.LenBox1.BackColor.ToArgb())
        End Sub)
    End Sub

    <Fact>
    Public Sub PoolAndReadyRulesEnableTestAndThrowDice()
        WithForm1(Sub(f, AppData)
            Pump(600)
            ' With no set and no length chosen, neither GenButton1 nor ToolButton2 is enabled.
            Assert.False(f.GenButton1.Enabled)
            Assert.False(f.ToolButton2.Enabled)

            Choose(f, {f.CheckBox1, f.CheckBox3}, "4", "4")
            ' 26 letters and 10 digits, in that order in InputBox0, make a pool of 36.
            Assert.Equal("36", f.MaxBox1.Text)
            Assert.Equal("abcdefghijklmnopqrstuvwxyz0123456789", f.InputBox0.Text)
            Assert.True(f.GenButton1.Enabled)
            ' ToolButton2 also waits for a number of keys in SetsBox1, which GenButton1 does not
            ' need.
            Assert.False(f.ToolButton2.Enabled)

            f.SetsBox1.Text = "5"
            Pump(600)
            Assert.True(f.ToolButton2.Enabled)
            ' ValidPBox1 stays hidden, as a key of 16 fits a pool of 36.
            Assert.False(f.ValidPBox1.Visible)

            f.ComboBox2.SelectedIndex = 0
            Pump(600)
            Assert.False(f.GenButton1.Enabled)
            Assert.False(f.ToolButton2.Enabled)

            ' Numbers alone: the first-character options are cleared and disabled, and a key of
            ' 16 is longer than the pool of 10, which blocks a batch while set005 is "1".
            f.CheckBox9.Checked = True
            f.CheckBox10.Checked = True
            f.CheckBox1.Checked = False
            f.ComboBox2.SelectedItem = "4"
            Pump(600)
            ' The Or is False only when the box is both unchecked and disabled.
            Assert.False(f.CheckBox9.Checked Or f.CheckBox9.Enabled)
            Assert.False(f.CheckBox10.Checked Or f.CheckBox10.Enabled)
            Assert.True(f.GenButton1.Enabled)
            Assert.True(f.ValidPBox1.Visible)
            Assert.False(f.ToolButton2.Enabled)

            ' The field is set directly in StoredSettings, as SaveButton1_Click does, and the form
            ' is expected to follow it after the next Pump without a restart.
            eDiceDE.StoredSettings.set005 = "0"
            Pump(600)
            Assert.False(f.ValidPBox1.Visible)
            Assert.True(f.ToolButton2.Enabled)
        End Sub)
    End Sub

    <Fact>
    Public Sub NumberOfKeysIsTrimmedToDigitsAndClamped()
        WithForm1(Sub(f, AppData)
            f.SetsBox1.Text = "12a"
            Pump(600)
            ' Any text that is not a digit is cut away, and the scroll bar follows the number.
            Assert.Equal("12", f.SetsBox1.Text)
            Assert.Equal(12, f.HScrollBar1.Value)

            f.SetsBox1.Text = "999999"
            Pump(600)
            ' Too large a number is clamped to the scroll bar's Maximum.
            Assert.Equal(CStr(f.HScrollBar1.Maximum), f.SetsBox1.Text)

            f.HScrollBar1.Value = 30
            ' Setting Value in code does not raise Scroll in WinForms, so the handler is called by
            ' hand, as at the end of a drag, to check that the box follows the bar.
            CallPrivate(f, "HScrollBar1_Scroll", f.HScrollBar1, New ScrollEventArgs(ScrollEventType.ThumbPosition, 30))
            Assert.Equal("30", f.SetsBox1.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub ABatchOfUniqueKeysIsSavedOneALine()
        WithForm1(Sub(f, AppData)
            Dim File As String = IO.Path.Combine(AppData, "keys.txt")
            Dim Folder As String = Nothing
            ' An existing folder, written with "/.." on purpose; the Save dialog is expected to
            ' open there with the path unchanged.
            eDiceDE.StoredSettings.set003 = AppData & "/.."
            ' 3 runs of 3 give 9-character keys; the ranges checked on the saved keys are the
            ' Greek letters and hiragana.
            Choose(f, {f.CheckBox5, f.CheckBox6}, "3", "3")
            f.SetsBox1.Text = "50"
            Pump(600)
            ' When the Save dialog opens, the handler records where it opened, types the path into
            ' its focused field and presses its accept button.
            Dim Answer As Timer = OnDialog(Sub(Dialog)
                                               Folder = Owner(Dialog).InitialDirectory
                                               Dialog.ActiveControl.Text = File
                                               CType(Dialog.AcceptButton, Button).PerformClick()
                                           End Sub)
            ' As under a debugger, a control used from the worker's thread throws.
            Control.CheckForIllegalCrossThreadCalls = True
            Try
                f.ToolButton2.PerformClick()
                ' Waits up to 30 seconds for the batch and the save, stopping early once Label0b
                ' shows.
                Pump(30000, Function() f.Label0b.Visible)
            Finally
                ' The flag is shared by all controls, so it is put back even when the batch fails,
                ' before later tests run.
                Control.CheckForIllegalCrossThreadCalls = False
            End Try
            Answer.Dispose()

            Assert.Equal("Complete...", f.Label0b.Text)
            Assert.Equal(AppData & "/..", Folder)
            Assert.Equal(100, f.ProgressBar1.Value)
            Assert.Equal("100% complete...", f.Label0c.Text)
            Dim Keys As String() = IO.File.ReadAllLines(File)
            Assert.Equal(50, Keys.Length)
            Assert.Equal(50, Keys.Distinct().Count())
            ' The file holds the listed keys in the same order, one per line.
            Assert.Equal(f.ListBox1.Items.Cast(Of String)().ToArray(), Keys)
            Assert.All(Keys, Sub(Key) Assert.Matches("^[\u0391-\u03C9\u3041-\u3093]{9}$", Key))
            Assert.True(f.GroupBox1.Enabled And f.ToolButton1.Enabled And Not f.CancelButton1.Enabled)
        End Sub)
    End Sub

    <Fact>
    Public Sub OneKeyIsNotSavedAndACancelledBatchOrSaveKeepsTheWindowUsable()
        WithForm1(Sub(f, AppData)
            Choose(f, {f.CheckBox1, f.CheckBox3}, "4", "4")
            Dim Answer As Timer = OnDialog(Sub(Dialog) Dialog.Close())
            f.SetsBox1.Text = "1"
            Pump(600)
            f.ToolButton2.PerformClick()
            Pump(600)
            ' A single key goes only to the list: Answer still enabled means OnDialog found no
            ' Save dialog.
            Assert.Equal(1, f.ListBox1.Items.Count)
            Assert.True(Answer.Enabled)

            ' Cancel stops a running batch: no Save dialog, the controls come back.
            f.SetsBox1.Text = "100000"
            Pump(600)
            f.ToolButton2.PerformClick()
            Pump(300)
            ' GroupBox1 is disabled while the batch of 100000 runs.
            Assert.False(f.GroupBox1.Enabled)
            f.CancelButton1.PerformClick()
            ' Waits for the worker to stop; the Pump(100) after it lets the completion reach the
            ' form before the checks.
            Pump(10000, Function() Not f.BackgroundWorker1.IsBusy)
            Pump(100)
            Assert.True(Answer.Enabled)
            Assert.True(f.GroupBox1.Enabled And f.MenuStrip1.Enabled And Not f.CancelButton1.Enabled)

            ' A batch started before the timers have seen "- Choose one -" makes the same empty
            ' key over and over; Cancel still stops it.
            f.SetsBox1.Text = "5"
            Pump(600)
            ' "- Choose one -" with no Pump, so the timers have not seen it when ToolButton2 is
            ' clicked.
            f.ComboBox1.SelectedIndex = 0
            f.ToolButton2.PerformClick()
            Pump(300)
            f.CancelButton1.PerformClick()
            Pump(10000, Function() Not f.BackgroundWorker1.IsBusy)
            Assert.False(f.BackgroundWorker1.IsBusy)
            f.ComboBox1.SelectedItem = "4"
            ' The length is put back and the old timer disposed, so only the next OnDialog
            ' answers.
            Answer.Dispose()

            ' A stored folder that does not exist: the Save dialog opens in AppData; closing it
            ' saves nothing.
            Dim Folder As String = Nothing
            ' A folder that was never created.
            eDiceDE.StoredSettings.set003 = IO.Path.Combine(AppData, "gone")
            Answer = OnDialog(Sub(Dialog)
                                  Folder = Owner(Dialog).InitialDirectory
                                  Dialog.Close()
                              End Sub)
            f.SetsBox1.Text = "2"
            Pump(600)
            f.ToolButton2.PerformClick()
            Pump(10000, Function() f.Label0b.Visible)
            Answer.Dispose()
            Assert.Equal("Canceled...", f.Label0b.Text)
            ' The dialog is expected to fall back to the full path of AppData.
            Assert.Equal(IO.Path.GetFullPath(AppData), Folder)
            Assert.True(f.GroupBox1.Enabled And Not f.CancelButton1.Enabled)
        End Sub)
    End Sub

    ''' <summary>
    ''' The SaveFileDialog behind Mono's dialog window.
    ''' </summary>
    Private Shared Function Owner(ByVal Dialog As Form) As SaveFileDialog
        ' Mono's file dialog window keeps its SaveFileDialog in a private field named owner;
        ' GetValue returns Object, which is converted on return.
        Return Dialog.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Dialog)
    End Function

End Class
