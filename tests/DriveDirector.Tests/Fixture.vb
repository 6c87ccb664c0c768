Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test a drives root of its own and runs the windows on the test's thread, whose posted events
''' Pump lets through.
''' </summary>
Friend Module Fixture

    Public ReadOnly CD As String() = {"media=CDRW", "capacity=737280000", "read=4233000", "write=1764000,706000"}

    ''' <summary>
    ''' The program's default window instances, as its main menu opens them.
    ''' </summary>
    Friend ReadOnly Property Forms As Global.Drive_Director.My.MyProject.MyForms
        Get
            Return Global.Drive_Director.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The main menu, shown.
    ''' </summary>
    Friend ReadOnly Property Menu As MainForm
        Get
            Forms.MainForm.Show()
            Return Forms.MainForm
        End Get
    End Property

    ''' <summary>
    ''' A new, empty drives root that the burning engine uses from now on.
    ''' </summary>
    Public Function NewDrivesRoot() As String
        Dim root As String = Path.Combine(Path.GetTempPath(), "drives-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(root)
        Environment.SetEnvironmentVariable("FOXSDK_DRIVES", root)
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Return root
    End Function

    ''' <summary>
    ''' Adds a drive with a disc holding the given files (name, text); Nothing leaves the drive without a disc.
    ''' Returns the disc's folder.
    ''' </summary>
    Public Function AddDrive(ByVal root As String, ByVal name As String, ByVal settings As String(), ParamArray files As String()) As String
        Dim drive As String = Path.Combine(root, name)
        Dim disc As String = Path.Combine(drive, "disc")
        Directory.CreateDirectory(drive)
        File.WriteAllLines(Path.Combine(drive, "drive.ini"), settings)
        If files IsNot Nothing Then
            Directory.CreateDirectory(disc)
            For i As Integer = 0 To files.Length - 1 Step 2
                Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(disc, files(i))))
                File.WriteAllText(Path.Combine(disc, files(i)), files(i + 1))
            Next
        End If
        Return disc
    End Function

    ''' <summary>
    ''' Lets the window's messages and posted events run until the condition holds.
    ''' </summary>
    Public Sub Pump(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While Not condition()
            If watch.Elapsed.TotalSeconds > seconds Then Throw New TimeoutException("The window did not get there in time.")
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Once a window whose type name holds the text is shown, e.g. a message box or a modal window that the
    ''' click under test opens, runs the action on it and closes it. Returns the titles of those it closed.
    ''' </summary>
    Public Function WhenShown(ByVal typeName As String, Optional ByVal action As Action(Of Form) = Nothing) As List(Of String)
        Dim closed As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name.Contains(typeName) AndAlso f.Visible Then
                        timer.Stop()
                        closed.Add(f.Text)
                        If action IsNot Nothing Then action(f)
                        f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Return closed
    End Function

    ''' <summary>
    ''' Clicks a button that the window keeps private.
    ''' </summary>
    Public Sub Click(ByVal form As Form, ByVal name As String)
        DirectCast(form.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' The text of a window's control that the window keeps private.
    ''' </summary>
    Public Function TextOf(ByVal form As Form, ByVal name As String) As String
        Return form.Controls.Find(name, True)(0).Text
    End Function

    ''' <summary>
    ''' Opens a tab of the window's main tab control, as a click on it does.
    ''' </summary>
    Public Sub ShowTab(ByVal form As Form, ByVal index As Integer)
        DirectCast(form.Controls.Find("MainTabControl", True)(0), DevComponents.DotNetBar.TabControl).SelectedTabIndex = index
    End Sub
End Module
