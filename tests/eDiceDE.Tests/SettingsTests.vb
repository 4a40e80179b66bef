''' <summary>
''' Follows the settings file across two starts. The first WithForm1 makes a new AppData folder, so
''' CreateSettings writes the defaults. The file is then edited, and the second start reuses the
''' same AppData, where the file must be read back rather than rewritten. A second test checks the
''' place stored when the window moves.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub FirstStartWritesTheDefaultsAndALaterStartReadsTheFileBack()
        Dim File As String = Nothing
        Dim AppData As String = Nothing
        WithForm1(Sub(f, Temp)
            AppData = Temp
            File = f.settingsxml0
            Assert.StartsWith(AppData, File)
            Assert.True(IO.File.Exists(File))
            Assert.Equal("360", Setting(File, "WinLeft"))
            Assert.Equal("240", Setting(File, "WinTop"))
            Assert.Equal(CStr(f.Width), Setting(File, "WinWidth"))
            Assert.Equal(CStr(f.Height), Setting(File, "WinHeight"))
            Assert.Equal("0", Setting(File, "set001"))
            ' The file keeps "0" for set003; only the value in memory becomes the Desktop, since
            ' BehindTrialCheck replaces "0" or "".
            Assert.Equal("0", Setting(File, "set003"))
            Assert.Equal("1", Setting(File, "set005"))
            Assert.Equal("", Setting(File, "set011"))
            Assert.Equal(New Drawing.Point(360, 240), f.Location)
            Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), eDiceDE.StoredSettings.set003)
        End Sub)

        ' Every value changes between the two starts, so the second start can show that it reads
        ' the file and not the defaults.
        Dim XmlDoc As New Xml.XmlDocument
        XmlDoc.Load(File)
        XmlDoc.SelectSingleNode("Data/WinLeft").InnerText = "100"
        XmlDoc.SelectSingleNode("Data/WinTop").InnerText = "120"
        XmlDoc.SelectSingleNode("Data/set001").InnerText = "1"
        XmlDoc.SelectSingleNode("Data/set003").InnerText = AppData
        XmlDoc.SelectSingleNode("Data/set005").InnerText = "0"
        XmlDoc.SelectSingleNode("Data/set011").InnerText = "$"
        XmlDoc.Save(File)

        WithForm1(Sub(f, Temp)
            ' The file exists now, so CreateSettings leaves the edit in place.
            Assert.Equal("1", Setting(File, "set001"))
            Assert.Equal(New Drawing.Point(100, 120), f.Location)
            Assert.Equal("1", eDiceDE.StoredSettings.set001)
            Assert.Equal(AppData, eDiceDE.StoredSettings.set003)
            Assert.Equal("0", eDiceDE.StoredSettings.set005)
            Assert.Equal("$", eDiceDE.StoredSettings.set011)
        End Sub, AppData)
    End Sub

    <Fact>
    Public Sub MovingTheWindowStoresItsPlaceOr360By240WhenOutOfRange()
        WithForm1(Sub(f, AppData)
            f.Location = New Drawing.Point(500, 300)
            Assert.Equal("500", Setting(f.settingsxml0, "WinLeft"))
            Assert.Equal("300", Setting(f.settingsxml0, "WinTop"))
            ' A Left of -10 is out of range, so 360 by 240 is stored instead.
            f.Location = New Drawing.Point(-10, 500)
            Assert.Equal("360", Setting(f.settingsxml0, "WinLeft"))
            Assert.Equal("240", Setting(f.settingsxml0, "WinTop"))
            ' An in-range move first, so the 360 and 240 checked after a Top of 2000 can come only
            ' from the range rule, not from the step before.
            f.Location = New Drawing.Point(100, 100)
            f.Location = New Drawing.Point(100, 2000)
            Assert.Equal("360", Setting(f.settingsxml0, "WinLeft"))
            Assert.Equal("240", Setting(f.settingsxml0, "WinTop"))
        End Sub)
    End Sub

End Class
