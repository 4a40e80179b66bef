' Sets up the main window when it loads, saves its size and position to an XML settings file,
' fades it in and out, and opens help pages from the menu. On load, the form checks the clock
' against a fixed window and ends the program outside it. It then makes sure the company and app
' folders exist and calls CreateSettings before StoredSettings.ReadSettings, so the settings file
' exists before it is read. ResizeEnd and Move each reload settingsxml0, change two nodes and save
' the whole file again. The four help items share set001: "1" opens a page at once, and any other
' value asks first.
Imports System.IO
Imports System.Xml
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '################################ Find out Trial Time Limit
        Dim ini As Date = #1/1/1980#    'Initial Date
        ' tdate is a ULong, so the Double from TotalSeconds is rounded when it is stored. The
        ' program ends unless the seconds since 1/1/1980 fall at or above 1010674784 and below
        ' 1020351584.
        Dim tdate As ULong 'Span duration
        ' Date.Now is local time, so the count changes with the machine's clock and time zone.
        Dim dur As TimeSpan = Date.Now.Subtract(ini)
        tdate = dur.TotalSeconds
        If tdate >= 1020351584 Then
            End
        ElseIf tdate < 1010674784 Then
            End
        End If

        '######### Get path to AppData
        Dim AppData As String = System.IO.Path.GetFullPath( _
        System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) _
        & "\" & CompanyFolder)
        '######### Check to see if our company folder is created
        If Not System.IO.Directory.Exists(AppData) Then
            ' The company folder is created on its own first, so the app folder below can be made
            ' inside it.
            My.Computer.FileSystem.CreateDirectory(AppData)
        End If
        '######### Get path to our application folder
        Dim AppFolderPath As String = System.IO.Path.GetFullPath( _
        System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) _
        & "\" & CompanyFolder _
        & "\" & AppFolder)
        '######### Check to see if our app folder is created
        If Not System.IO.Directory.Exists(AppFolderPath) Then
            My.Computer.FileSystem.CreateDirectory(AppFolderPath)
        End If
        '######### If our settings file(s) are not there, create them

        CreateSettings()
        Me.Text = AppTitle

        ' ReadSettings fills WinLeft, WinTop and set003, which the lines below depend on.
        Call StoredSettings.ReadSettings()     'Retrieval of last information

        ' These are the values read from settings, not screen bounds checked here. Form1_Move only
        ' keeps coordinates in range when it saves them.
        Me.Left = WinLeft                      '          Place form window in relation to screen
        Me.Top = WinTop                        '          -- same --

        ' VB's Or evaluates both comparisons. An empty or "0" value falls back to the current
        ' user's Desktop path.
        If set003 = "" Or set003 = "0" Then
            set003 = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        End If


        ControlsOver()


        ' Setting SelectedIndex to 0 throws ArgumentOutOfRangeException if the combo box has no
        ' items at this point.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0


        ' Redo starts disabled because nothing can be redone yet.
        RedoToolStripMenuItem.Enabled = False


    End Sub

    ''' <summary>
    ''' TimerO is stopped first so a fade-in tick cannot raise Opacity during the fade. The loop
    ''' runs 17 steps from 100% down to 20%, sleeping 5 ms each. End then stops the whole process.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        TimerO.Enabled = False
        For Percent As Integer = 100 To 20 Step -5
            Me.Opacity = Percent / 100
            Refresh()
            Threading.Thread.Sleep(5)
        Next
        End
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' The settings file is reloaded on every ResizeEnd and only WinWidth and WinHeight change. A
    ''' missing node makes InnerText throw, and that error is swallowed by the general Catch. Only
    ''' FileNotFoundException shows a message.
    ''' </summary>
    Private Sub Form1_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        Dim XmlDoc As New Xml.XmlDocument
        Try
            XmlDoc.Load(settingsxml0)
            Dim WidthNode As Xml.XmlNode = XmlDoc.SelectSingleNode("Data/WinWidth")
            Dim HeightNode As Xml.XmlNode = XmlDoc.SelectSingleNode("Data/WinHeight")
            ' The Integer width is turned into text by an implicit conversion.
            WidthNode.InnerText = Me.Width
            HeightNode.InnerText = Me.Height
            XmlDoc.Save(settingsxml0)
        Catch ex As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Move fires repeatedly while the window is dragged, so the file is loaded and saved on each
    ''' step.
    ''' </summary>
    Private Sub Form1_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move
        Dim XmlDoc As New Xml.XmlDocument
        Try
            XmlDoc.Load(settingsxml0)
            Dim LeftNode As Xml.XmlNode = XmlDoc.SelectSingleNode("Data/WinLeft")
            Dim TopNode As Xml.XmlNode = XmlDoc.SelectSingleNode("Data/WinTop")
            ' Stored coordinates fall back to 360,240 when either is negative, Left exceeds 2560
            ' or Top exceeds 1920. For example, Left = -10 saves "360" and "240" and leaves the
            ' window where it is.
            If Me.Left < 0 Or Me.Top < 0 Then
                LeftNode.InnerText = "360"
                TopNode.InnerText = "240"
            ElseIf Me.Left > 2560 Or Me.Top > 1920 Then
                LeftNode.InnerText = "360"
                TopNode.InnerText = "240"
            Else
                LeftNode.InnerText = Me.Left
                TopNode.InnerText = Me.Top
            End If
            XmlDoc.Save(settingsxml0)
        Catch ex As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Each tick adds 0.25, so from 0 the form is fully opaque after four ticks, and the timer then
    ''' stops itself.
    ''' </summary>
    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        Me.Opacity += 0.25
        If Me.Opacity >= 1 Then
            TimerO.Enabled = False
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        TimerO.Enabled = False
        ' This fade takes 101 steps down to 0. Sleep(0) only gives up the rest of the time slice,
        ' so it finishes faster than the close-time fade.
        For Percent As Integer = 100 To 0 Step -1
            Me.Opacity = Percent / 100
            Refresh()
            Threading.Thread.Sleep(0)
        Next
        End
    End Sub

    Private Sub MyAppsWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyAppsWebsiteToolStripMenuItem.Click
        ' Process.Start with a web address hands it to the system's default browser.
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://www.developer.example/quicktime/eng/edicede.php")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web",
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://www.developer.example/quicktime/eng/edicede.php")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same confirmation rule as the website item, for the user's guide page.
    ''' </summary>
    Private Sub UsersGuideToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://www.developer.example/quicktime/eng/edicede/usersguide.php")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web",
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://www.developer.example/quicktime/eng/edicede/usersguide.php")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule again; the address fragment points the page at its history section.
    ''' </summary>
    Private Sub VersionHistoryToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionHistoryToolStripMenuItem.Click
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://www.developer.example/quicktime/eng/edicede.php#history")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web",
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://www.developer.example/quicktime/eng/edicede.php#history")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule, opening the support page.
    ''' </summary>
    Private Sub SupportToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://support.developer.example/?p=2475")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web",
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://support.developer.example/?p=2475")
            End If
        End If
    End Sub


#Region "Form1 Controls Declaration"

#End Region

End Class
