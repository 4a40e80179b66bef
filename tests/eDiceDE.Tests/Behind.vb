''' <summary>
''' Test helpers. StartForm1 starts Form1 behind its trial check: the default instance, which
''' My.Application makes the main form and Preferences1, Startup1 and B02_Read refer to. Its Load
''' and FormClosed handlers end the program, so they are taken off, and the steps that Form1_Load
''' takes after the check run here. AppData points at a temporary folder of the tests' own.
''' </summary>
Module Behind

    Public Function NewAppData() As String
        Dim Temp As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(Temp, "config"))
        IO.Directory.CreateDirectory(Temp)
        Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    End Function

    Public Function StartForm1() As eDiceDE.Form1
        Dim f As eDiceDE.Form1 = Global.eDiceDE.My.MyProject.Forms.Form1
        GetType(Form).GetEvent("Load").RemoveEventHandler(f, [Delegate].CreateDelegate(GetType(EventHandler), f, "Form1_Load"))
        GetType(Form).GetEvent("FormClosed").RemoveEventHandler(f, [Delegate].CreateDelegate(GetType(FormClosedEventHandler), f, "Form1_FormClosed"))

        AddHandler f.Load, AddressOf BehindTrialCheck
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>
    ''' What Form1_Load does after its trial check, in the same order.
    ''' </summary>
    Private Sub BehindTrialCheck(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As eDiceDE.Form1 = sender
        Dim AppData As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        IO.Directory.CreateDirectory(AppData & "\" & f.CompanyFolder)
        IO.Directory.CreateDirectory(AppData & "\" & f.CompanyFolder & "\" & f.AppFolder)
        f.CreateSettings()
        f.Text = f.AppTitle
        eDiceDE.B02_Read.ReadSettings()
        f.Left = eDiceDE.B02_Read.set0a
        f.Top = eDiceDE.B02_Read.set0b
        If eDiceDE.B02_Read.set003 = "" Or eDiceDE.B02_Read.set003 = "0" Then
            eDiceDE.B02_Read.set003 = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        End If
        f.ControlsOver()
        f.ComboBox1.SelectedIndex = 0
        f.ComboBox2.SelectedIndex = 0
        f.RedoToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs the message loop for about ms milliseconds, so that the form's timers tick.
    ''' </summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim Until As Date = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
