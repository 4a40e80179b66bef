<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers. WithForm1 starts Form1 behind its trial check: the default instance, which
''' My.Application makes the main form and Preferences1, Startup1 and StoredSettings refer to. Its
''' Load and FormClosed handlers end the program, so they are taken off, and the steps that
''' Form1_Load takes after the check run in their place. AppData points at a temporary folder of
''' the tests'.
''' </summary>
Module Behind

    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private UiThread As Threading.Thread

    ''' <summary>
    ''' Runs Body on the UI thread with Form1 started in a new AppData folder, or in the one given
    ''' (the last one made), and disposes the form after.
    ''' </summary>
    Public Sub WithForm1(ByVal Body As Action(Of eDiceDE.Form1, String), Optional ByVal AppData As String = Nothing)
        OnUiThread(Sub()
                       If AppData Is Nothing Then
                           Dim Temp As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
                           Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(Temp, "config"))
                           IO.Directory.CreateDirectory(Temp)
                           AppData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
                       End If
                       Dim f As eDiceDE.Form1 = Global.eDiceDE.My.MyProject.Forms.Form1
                       GetType(Form).GetEvent("Load").RemoveEventHandler(f, [Delegate].CreateDelegate(GetType(EventHandler), f, "Form1_Load"))
                       GetType(Form).GetEvent("FormClosed").RemoveEventHandler(f, [Delegate].CreateDelegate(GetType(FormClosedEventHandler), f, "Form1_FormClosed"))
                       AddHandler f.Load, AddressOf BehindTrialCheck
                       Try
                           f.Show()
                           Pump(100)
                           Body(f, AppData)
                       Finally
                           f.Dispose()
                       End Try
                   End Sub)
    End Sub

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
        eDiceDE.StoredSettings.ReadSettings()
        f.Left = eDiceDE.StoredSettings.WinLeft
        f.Top = eDiceDE.StoredSettings.WinTop
        If eDiceDE.StoredSettings.set003 = "" Or eDiceDE.StoredSettings.set003 = "0" Then
            eDiceDE.StoredSettings.set003 = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        End If
        f.ControlsOver()
        f.ComboBox1.SelectedIndex = 0
        f.ComboBox2.SelectedIndex = 0
        f.RedoToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' One setting's text in the settings file.
    ''' </summary>
    Public Function Setting(ByVal File As String, ByVal Name As String) As String
        Dim XmlDoc As New Xml.XmlDocument
        XmlDoc.Load(File)
        Return XmlDoc.SelectSingleNode("Data/" & Name).InnerText
    End Function

    ''' <summary>
    ''' Runs Body on the one thread that all the tests' windows live on, as the program has one UI
    ''' thread: Mono's WinForms hands the worker's reports to the thread that first used it, and
    ''' xunit runs each test on any thread.
    ''' </summary>
    Public Sub OnUiThread(ByVal Body As Action)
        SyncLock Work
            If UiThread Is Nothing Then
                UiThread = New Threading.Thread(AddressOf RunUiThread)
                UiThread.IsBackground = True
                UiThread.SetApartmentState(Threading.ApartmentState.STA)
                UiThread.Start()
            End If
        End SyncLock
        Dim Failure As Exception = Nothing
        Dim Done As New Threading.ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         Done.Set()
                     End Try
                 End Sub)
        If Not Done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The UI thread hangs.")
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Sub RunUiThread()
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        For Each Job As Action In Work.GetConsumingEnumerable()
            Job()
        Next
    End Sub

    ''' <summary>
    ''' Runs the message loop until Done is true or about ms milliseconds have passed, so that the
    ''' form's timers tick and the worker's calls reach the form.
    ''' </summary>
    Public Sub Pump(ByVal ms As Integer, Optional ByVal Done As Func(Of Boolean) = Nothing)
        Dim Until As Date = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < Until AndAlso (Done Is Nothing OrElse Not Done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Hands the next window that opens over Form1 (the Save dialog, the About box) to Answer,
    ''' once. The returned timer is still enabled when none has opened.
    ''' </summary>
    Public Function OnDialog(ByVal Answer As Action(Of Form)) As Timer
        Dim T As New Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               For Each Fm As Form In Application.OpenForms
                                   If Fm.Visible AndAlso Not TypeOf Fm Is eDiceDE.Form1 Then
                                       T.Stop()
                                       Answer(Fm)
                                       Exit For
                                   End If
                               Next
                           End Sub
        T.Start()
        Return T
    End Function

    ''' <summary>
    ''' Calls a private member of o, such as an event handler that only a user's action raises.
    ''' </summary>
    Public Function CallPrivate(ByVal o As Object, ByVal Name As String, ByVal ParamArray Args As Object()) As Object
        Return o.GetType().GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(o, Args)
    End Function

End Module
