''' <summary>
''' Opens Preferences and About from Form1 and checks where they appear and what they show. Form1
''' must be disabled while Preferences is open and enabled again once it closes. The windows are the
''' default instances, the same ones Form1 opens.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub PreferencesSavesTheSettingsAndEnablesTheMainWindowAgain()
        WithForm1(Sub(f, AppData)
            ' OnClick is protected on Control; CallPrivate finds it among the inherited non-public
            ' instance methods and raises Click as a user's click would.
            CallPrivate(f.Label30, "OnClick", EventArgs.Empty)
            Dim p As eDiceDE.Preferences1 = Global.eDiceDE.My.MyProject.Forms.Preferences1
            Assert.True(p.Visible)
            Assert.False(f.Enabled)
            ' Here set003 is the Desktop, BehindTrialCheck's replacement for the stored "0".
            Assert.Equal(eDiceDE.StoredSettings.set003, p.FolderBox1.Text)

            p.WebCheckBox1.Checked = True
            p.FolderBox1.Text = AppData
            p.BlockCheckBox1.Checked = False
            p.SaveButton1.PerformClick()
            ' SaveButton1 closes the window, and its FormClosed handler enables Form1.
            Assert.True(f.Enabled)
            Assert.Equal("1", Setting(f.settingsxml0, "set001"))
            Assert.Equal(AppData, Setting(f.settingsxml0, "set003"))
            Assert.Equal("0", Setting(f.settingsxml0, "set005"))
            Assert.Equal("1", eDiceDE.StoredSettings.set001)
            Assert.Equal(AppData, eDiceDE.StoredSettings.set003)
            Assert.Equal("0", eDiceDE.StoredSettings.set005)
        End Sub)
    End Sub

    <Fact>
    Public Sub PreferencesOpensCentredThenWhereItWasLeft()
        WithForm1(Sub(f, AppData)
            f.PreferencesToolStripMenuItem.PerformClick()
            Dim p As eDiceDE.Preferences1 = Global.eDiceDE.My.MyProject.Forms.Preferences1
            Assert.Equal(f.Top, p.Top)
            ' The window opens centred across Form1 at the same top. With Form1 600 wide and the
            ' window 401 wide, CInt(199 / 2) rounds 99.5 to the even 100, so Left is Form1's Left
            ' plus 100.
            Assert.Equal(f.Left + CInt((f.Width - p.Width) / 2), p.Left)
            Assert.False(f.Enabled)
            p.Location = New Drawing.Point(50, 60)
            p.CancelButton1.PerformClick()
            Assert.True(f.Enabled)

            f.ToolButton1.PerformClick()
            ' Closing disposed the default instance, so a new one is fetched.
            p = Global.eDiceDE.My.MyProject.Forms.Preferences1
            ' The new window opens where the last one was closed, the place FormClosed copied into
            ' FormPLBox1 and FormPTBox1.
            Assert.Equal(New Drawing.Point(50, 60), p.Location)
            p.Close()
        End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAppStringsBelowTheMainWindowsTop()
        WithForm1(Sub(f, AppData)
            Dim Box As eDiceDE.Startup1 = Nothing
            Dim Place As Drawing.Point
            Dim Texts As String() = Nothing
            Dim Answer As Timer = OnDialog(Sub(Dialog)
                                               ' The tick reads the About box while it is open,
                                               ' then closes it with OK.
                                               Box = Dialog
                                               Place = Box.Location
                                               Texts = {Box.TitleLabel1.Text, Box.VersionLabel1.Text, Box.CopyrightLabel1.Text, Box.DescriptionLabel1.Text}
                                               Box.OKButton1.PerformClick()
                                           End Sub)
            f.AboutMyAppToolStripMenuItem.PerformClick()
            Answer.Dispose()
            Assert.Equal({f.AppTitle, f.AppVersion, f.AppCopyright, f.AppDescription}, Texts)
            ' The box is centred across Form1 and 100 pixels below its top.
            Assert.Equal(New Drawing.Point(f.Left + CInt((f.Width - Box.Width) / 2), f.Top + 100), Place)
            Assert.False(Box.Visible)
        End Sub)
    End Sub

End Class
