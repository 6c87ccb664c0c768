' Stand-in for the FoxSDK burning engine (the real engine cannot be had). It burns by copying files into a drive
' folder's disc, makes images as ISO 9660 files (DiscUtils) and writes them back. Long work runs on a worker
' thread, one piece of work after the other; its events reach the caller through the SynchronizationContext
' that was current when the work was started. A shutdown request is only written to the log.
Imports System.IO
Imports System.Threading
Imports DiscUtils.Iso9660

Namespace FoxSDK

    Public Enum ProjectType
        CD_DVD_ROM
    End Enum

    Public Enum WriteMethod
        SessionAtOnce
    End Enum

    Public Enum Status
        Success
        OutOfSpace
        Failed
        UserAborted
    End Enum

    Public Enum State
        Idle
        Running
        Complete
        Aborted
    End Enum

    Public Enum ProcessType
        Burn
        Copy
        Read
        VerifyMedia
    End Enum

    Public Enum LogLvl
        LEVEL_NONE
        LEVEL_ERROR
        LEVEL_INFO
        LEVEL_TRACE
    End Enum

    Public Enum VerifyCategory
        Read_Error
        Data_Mismatch
    End Enum

    Public Module Descriptions
        ''' <summary>
        ''' The value's name as words.
        ''' </summary>
        <Runtime.CompilerServices.Extension()>
        Public Function GetDescription(ByVal value As [Enum]) As String
            Return value.ToString().Replace("_", " ")
        End Function
    End Module

    Public Structure ErrorCode
        Public Const NoError As Integer = 0, NoDevice As Integer = 1, NoDisc As Integer = 2, NoImage As Integer = 3
        Private ReadOnly m_Code As Integer

        Public Sub New(ByVal code As Integer)
            m_Code = code
        End Sub

        Public Shared Widening Operator CType(ByVal code As ErrorCode) As Integer
            Return code.m_Code
        End Operator

        Public Shared Operator >(ByVal left As ErrorCode, ByVal code As Integer) As Boolean
            Return left.m_Code > code
        End Operator

        Public Shared Operator <(ByVal left As ErrorCode, ByVal code As Integer) As Boolean
            Return left.m_Code < code
        End Operator

        Public Overrides Function ToString() As String
            Select Case m_Code
                Case NoError : Return "The operation completed successfully."
                Case NoDevice : Return "No drive was found."
                Case NoDisc : Return "There is no disc in the drive."
                Case NoImage : Return "No image file was given."
                Case Else : Return "Error " & m_Code & "."
            End Select
        End Function
    End Structure

    Public Class ProcessEventArgs
        Inherits EventArgs
        Public ReadOnly Property ProcessType As ProcessType
        Public ReadOnly Property Position As Long
        Public ReadOnly Property Percentage As Integer
        Public ReadOnly Property Description As String

        Friend Sub New(ByVal type As ProcessType, ByVal position As Long, ByVal total As Long, ByVal description As String)
            ProcessType = type
            Me.Position = position
            Percentage = If(total > 0, CInt(position * 100 \ total), 100)
            Me.Description = description
        End Sub

        Public ReadOnly Property Progress As Integer
            Get
                Return Percentage
            End Get
        End Property

        Public ReadOnly Property Info As String
            Get
                Return Description
            End Get
        End Property
    End Class

    Public Class BurnDoneEventArgs
        Inherits EventArgs
        Public ReadOnly Property Status As Status
        Public ReadOnly Property Errors As List(Of String)
        Public ReadOnly Property TotalTime As TimeSpan
        Public ReadOnly Property Info As String

        Friend Sub New(ByVal status As Status, ByVal errors As List(Of String), ByVal time As TimeSpan, ByVal info As String)
            Me.Status = status
            Me.Errors = errors
            TotalTime = time
            Me.Info = info
        End Sub

        Public ReadOnly Property Result As Status
            Get
                Return Status
            End Get
        End Property
    End Class

    Public Class EraseDoneEventArgs
        Inherits EventArgs
        Public Property Result As Status
    End Class

    Public Class AudioDecoderEventArgs
        Inherits EventArgs
        Public Property Result As Status
        Public Property Position As Integer
        Public Property SrcFullPath As String
        Public Property AudioTotalTimeSecond As Integer
    End Class

    Public Class AudioDecodeDoneEventArgs
        Inherits EventArgs
        Public Property Result As Status
        Public Property Position As Integer
    End Class

    Public Class VerifyErrorEventArgs
        Inherits EventArgs
        Public Property FileName As String
        Public Property Category As VerifyCategory
        Public Property Lba As Long

        Public ReadOnly Property Result As Status
            Get
                Return Status.Failed
            End Get
        End Property

        Public ReadOnly Property Description As String
            Get
                Return Category.GetDescription() & ": " & FileName
            End Get
        End Property
    End Class

    Public Class VerifyFileEventArgs
        Inherits EventArgs
        Public Property FileName As String
    End Class

    Public Class VerifyDoneEventArgs
        Inherits EventArgs
        Public Property BurnDoneEventArgs As BurnDoneEventArgs

        Public ReadOnly Property Status As Status
            Get
                Return BurnDoneEventArgs.Status
            End Get
        End Property

        Public ReadOnly Property Result As Status
            Get
                Return BurnDoneEventArgs.Status
            End Get
        End Property

        Public ReadOnly Property Description As String
            Get
                Return BurnDoneEventArgs.Info
            End Get
        End Property
    End Class

    ''' <summary>
    ''' What the project writes: single files and folders, each under its name on the disc.
    ''' </summary>
    Public Class ProjectFileSystem
        Public ReadOnly Property Files As New ProjectFiles
        Public ReadOnly Property Directories As New ProjectDirectories

        ''' <summary>
        ''' Each source file with its path on the disc.
        ''' </summary>
        Friend Function Entries() As List(Of KeyValuePair(Of String, String))
            Dim list As New List(Of KeyValuePair(Of String, String))(Files)
            For Each d As ProjectDirectory In Directories
                For Each src As String In d.Sources
                    For Each f As String In Directory.GetFiles(src, "*", SearchOption.AllDirectories)
                        list.Add(New KeyValuePair(Of String, String)(Path.Combine(d.Name, f.Substring(src.Length).TrimStart(Path.DirectorySeparatorChar)), f))
                    Next
                Next
            Next
            Return list
        End Function
    End Class

    Public Class ProjectFiles
        Inherits List(Of KeyValuePair(Of String, String))

        Public Overloads Sub Add(ByVal name As String, ByVal sourcePath As String)
            Add(New KeyValuePair(Of String, String)(name, sourcePath))
        End Sub
    End Class

    Public Class ProjectDirectory
        Public ReadOnly Property Name As String
        Friend ReadOnly Sources As New List(Of String)

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Sub AddContentsFromDirectory(ByVal sourcePath As String)
            Sources.Add(Path.GetFullPath(sourcePath))
        End Sub
    End Class

    Public Class ProjectDirectories
        Inherits List(Of ProjectDirectory)

        Public Overloads Sub Add(ByVal name As String)
            Add(New ProjectDirectory(name))
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ProjectDirectory
            Get
                Return Find(Function(d) d.Name = name)
            End Get
        End Property
    End Class

    Public Class Capabilities
        Public Property MaximumReadingSpeed As Integer
        Public Property MaximumWritingSpeed As Integer
        Public Property MaximumBurningSpeed As Integer
    End Class

    Public Class DriveInfo
        ''' <summary>
        ''' 1 while the burner's drive has no disc in it, else 0 (also for an image file).
        ''' </summary>
        Public Property Disktype As Integer
    End Class

    Public Class BurnerDataStruct
        Private ReadOnly m_Burner As Burner
        Public Property Highspeed As Integer

        Friend Sub New(ByVal burner As Burner)
            m_Burner = burner
        End Sub

        Public ReadOnly Property DriveInfo As DriveInfo
            Get
                Dim d As Disc = m_Burner.Disc
                Return New DriveInfo With {.Disktype = If(d IsNot Nothing AndAlso Not d.Folder.HasDisc, 1, 0)}
            End Get
        End Property
    End Class

    Public Class Burner
        Private Shared ReadOnly m_LogLock As New Object
        Private Shared m_Queue As Tasks.Task = Tasks.Task.FromResult(0)
        Private m_Disc As Disc
        Private m_Source As DriveFolder
        Private m_Image As String
        Private m_VerifyImage As Boolean
        Private m_Context As SynchronizationContext
        Private m_Abort As Boolean
        Private m_Logging As Boolean

        Public Property ProjectType As ProjectType
        Public ReadOnly Property ProjectFileSystem As New ProjectFileSystem
        Public Property CopyDiscMethod As Boolean
        Public Property Buffering As Boolean
        Public Property Eject As Boolean
        Public Property ErrorsToStop As Integer
        Public Property WaitForOPC As Boolean
        Public Property Shutdown As Boolean
        Public Property VerifyMedia As Boolean
        Public Property State As State
        Public Property Busy As Boolean
        Public ReadOnly Property BurnerDataStruct As BurnerDataStruct

        Public Sub New()
            BurnerDataStruct = New BurnerDataStruct(Me)
        End Sub

        Public Sub New(ByVal bufferSize As Integer)
            Me.New()
            Log("Burner with a " & bufferSize & " MB buffer")
        End Sub

#Region "Events"
        Public Event BurnDoneEvent As EventHandler(Of BurnDoneEventArgs)
        Public Event ProcessEvent As EventHandler(Of ProcessEventArgs)
        Public Event EraseDoneEvent As EventHandler(Of EraseDoneEventArgs)
        Public Event AudioDecoderEvent As EventHandler(Of AudioDecoderEventArgs)
        Public Event AudioDecodeDoneEvent As EventHandler(Of AudioDecodeDoneEventArgs)
        Public Event VerifyErrorEvent As EventHandler(Of VerifyErrorEventArgs)
        Public Event VerifyFileEvent As EventHandler(Of VerifyFileEventArgs)
        Public Event VerifyDoneEvent As EventHandler(Of VerifyDoneEventArgs)
        Public Event StartDevice As EventHandler
        Public Event StopDevice As EventHandler
        Public Event ProjectNotEnoughSpace As EventHandler
        Public Event Event_TimerTick As EventHandler

        Public Custom Event BurnDone As EventHandler(Of BurnDoneEventArgs)
            AddHandler(ByVal value As EventHandler(Of BurnDoneEventArgs))
                AddHandler BurnDoneEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of BurnDoneEventArgs))
                RemoveHandler BurnDoneEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As BurnDoneEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event Event_BurnDone As EventHandler(Of BurnDoneEventArgs)
            AddHandler(ByVal value As EventHandler(Of BurnDoneEventArgs))
                AddHandler BurnDoneEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of BurnDoneEventArgs))
                RemoveHandler BurnDoneEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As BurnDoneEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event Process As EventHandler(Of ProcessEventArgs)
            AddHandler(ByVal value As EventHandler(Of ProcessEventArgs))
                AddHandler ProcessEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of ProcessEventArgs))
                RemoveHandler ProcessEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As ProcessEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event Event_BurnReading As EventHandler(Of ProcessEventArgs)
            AddHandler(ByVal value As EventHandler(Of ProcessEventArgs))
                AddHandler ProcessEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of ProcessEventArgs))
                RemoveHandler ProcessEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As ProcessEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event EraseDone As EventHandler(Of EraseDoneEventArgs)
            AddHandler(ByVal value As EventHandler(Of EraseDoneEventArgs))
                AddHandler EraseDoneEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of EraseDoneEventArgs))
                RemoveHandler EraseDoneEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As EraseDoneEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event AudioDecoder As EventHandler(Of AudioDecoderEventArgs)
            AddHandler(ByVal value As EventHandler(Of AudioDecoderEventArgs))
                AddHandler AudioDecoderEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of AudioDecoderEventArgs))
                RemoveHandler AudioDecoderEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As AudioDecoderEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event AudioDecodeDone As EventHandler(Of AudioDecodeDoneEventArgs)
            AddHandler(ByVal value As EventHandler(Of AudioDecodeDoneEventArgs))
                AddHandler AudioDecodeDoneEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of AudioDecodeDoneEventArgs))
                RemoveHandler AudioDecodeDoneEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As AudioDecodeDoneEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event VerifyError As EventHandler(Of VerifyErrorEventArgs)
            AddHandler(ByVal value As EventHandler(Of VerifyErrorEventArgs))
                AddHandler VerifyErrorEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of VerifyErrorEventArgs))
                RemoveHandler VerifyErrorEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As VerifyErrorEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event Event_VerifyError As EventHandler(Of VerifyErrorEventArgs)
            AddHandler(ByVal value As EventHandler(Of VerifyErrorEventArgs))
                AddHandler VerifyErrorEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of VerifyErrorEventArgs))
                RemoveHandler VerifyErrorEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As VerifyErrorEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event VerifyFile As EventHandler(Of VerifyFileEventArgs)
            AddHandler(ByVal value As EventHandler(Of VerifyFileEventArgs))
                AddHandler VerifyFileEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of VerifyFileEventArgs))
                RemoveHandler VerifyFileEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As VerifyFileEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event VerifyDone As EventHandler(Of VerifyDoneEventArgs)
            AddHandler(ByVal value As EventHandler(Of VerifyDoneEventArgs))
                AddHandler VerifyDoneEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of VerifyDoneEventArgs))
                RemoveHandler VerifyDoneEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As VerifyDoneEventArgs)
            End RaiseEvent
        End Event

        Public Custom Event Event_VerifyDone As EventHandler(Of VerifyDoneEventArgs)
            AddHandler(ByVal value As EventHandler(Of VerifyDoneEventArgs))
                AddHandler VerifyDoneEvent, value
            End AddHandler
            RemoveHandler(ByVal value As EventHandler(Of VerifyDoneEventArgs))
                RemoveHandler VerifyDoneEvent, value
            End RemoveHandler
            RaiseEvent(ByVal sender As Object, ByVal e As VerifyDoneEventArgs)
            End RaiseEvent
        End Event
#End Region

#Region "Worker"
        ''' <summary>
        ''' Runs the work on a worker after any work started before it; Busy and State follow it, and a timer
        ''' ticks once a second while it runs.
        ''' </summary>
        Private Sub Run(ByVal name As String, ByVal work As Action)
            m_Context = SynchronizationContext.Current
            m_Abort = False
            Busy = True
            State = State.Running
            Log(name & " started")
            SyncLock m_LogLock
                m_Queue = m_Queue.ContinueWith(
                    Sub(t)
                        Using tick As New Timer(Sub(o) Raise(Sub() RaiseEvent Event_TimerTick(Me, EventArgs.Empty)), Nothing, 1000, 1000)
                            Try
                                work()
                            Catch ex As Exception
                                Log(name & " failed: " & ex.Message)
                                Finish(Status.Failed, New List(Of String) From {ex.Message}, TimeSpan.Zero, ex.Message)
                            End Try
                        End Using
                    End Sub, Tasks.TaskScheduler.Default)
            End SyncLock
        End Sub

        Private Sub Raise(ByVal a As Action)
            If m_Context Is Nothing Then a() Else m_Context.Post(Sub(o) a(), Nothing)
        End Sub

        Private Sub Progress(ByVal type As ProcessType, ByVal position As Long, ByVal total As Long, ByVal description As String)
            Dim e As New ProcessEventArgs(type, position, total, description)
            Raise(Sub() RaiseEvent ProcessEvent(Me, e))
        End Sub

        Private Sub Finish(ByVal status As Status, ByVal errors As List(Of String), ByVal time As TimeSpan, ByVal info As String)
            If m_Abort Then status = Status.UserAborted
            If Shutdown Then Log("Shutdown of the computer requested: the stand-in does not shut down")
            Log("Done: " & status.ToString() & ", " & errors.Count & " errors. " & info)
            Dim e As New BurnDoneEventArgs(status, errors, time, info)
            State = If(m_Abort, State.Aborted, State.Complete)
            Busy = False
            Raise(Sub()
                      RaiseEvent StopDevice(Me, EventArgs.Empty)
                      RaiseEvent BurnDoneEvent(Me, e)
                  End Sub)
        End Sub

        ''' <summary>
        ''' Copies each source file to its path under the target folder, reporting progress; False when aborted.
        ''' </summary>
        Private Function CopyFiles(ByVal files As List(Of KeyValuePair(Of String, Func(Of Stream))), ByVal total As Long, ByVal target As String, ByVal type As ProcessType) As Boolean
            Dim done As Long = 0
            For Each f As KeyValuePair(Of String, Func(Of Stream)) In files
                If m_Abort Then Return False
                Dim dest As String = Path.Combine(target, f.Key)
                Directory.CreateDirectory(Path.GetDirectoryName(dest))
                Using src As Stream = f.Value.Invoke(), dst As Stream = File.Create(dest)
                    src.CopyTo(dst)
                    done += dst.Length
                End Using
                Progress(type, done, total, "Writing " & f.Key)
            Next
            Return True
        End Function

        Private Shared Function FromFolder(ByVal root As String) As List(Of KeyValuePair(Of String, Func(Of Stream)))
            Return Directory.GetFiles(root, "*", SearchOption.AllDirectories).Select(Function(f) New KeyValuePair(Of String, Func(Of Stream))(f.Substring(root.Length + 1), Function() File.OpenRead(f))).ToList()
        End Function
#End Region

#Region "Log"
        Friend Shared Sub Log(ByVal line As String)
            SyncLock m_LogLock
                Directory.CreateDirectory("Log")
                File.AppendAllText(Path.Combine("Log", "Console.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & line & Environment.NewLine)
            End SyncLock
        End Sub

        Private Sub Trace(ByVal line As String)
            If m_Logging Then Log(line)
        End Sub

        Public Sub EnableLogging()
            m_Logging = True
        End Sub

        Public WriteOnly Property LogLevel As LogLvl
            Set(ByVal value As LogLvl)
                m_Logging = value >= LogLvl.LEVEL_INFO
            End Set
        End Property
#End Region

#Region "Data project"
        Public Property Disc As Disc
            Get
                Return m_Disc
            End Get
            Set(ByVal value As Disc)
                m_Disc = value
                If value IsNot Nothing Then value.Owner = Me
            End Set
        End Property

        Private Function ProjectSize() As Long
            Return ProjectFileSystem.Entries().Sum(Function(f) New FileInfo(f.Value).Length)
        End Function

        ''' <summary>
        ''' Simulates the burn on a worker: checks the disc and that the project fits, writes nothing, raises BurnDone.
        ''' </summary>
        Public Sub Test()
            Dim target As DriveFolder = m_Disc.Folder
            Dim total As Long = ProjectSize()
            Trace("Test: " & total & " bytes for " & target.Capacity - target.Used & " free")
            Run("Test burn to " & target.Name, Sub() WriteSession(target, Nothing, total, ProcessType.Burn))
        End Sub

        ''' <summary>
        ''' Writes the project's files and folders onto the disc as a new session.
        ''' </summary>
        Public Sub Burn()
            Dim target As DriveFolder = m_Disc.Folder
            Dim files = ProjectFileSystem.Entries().Select(Function(f) New KeyValuePair(Of String, Func(Of Stream))(f.Key, Function() File.OpenRead(f.Value))).ToList()
            Dim total As Long = ProjectSize()
            Run("Burn to " & target.Name, Sub() WriteSession(target, files, total, ProcessType.Burn))
        End Sub

        Private Sub WriteSession(ByVal target As DriveFolder, ByVal files As List(Of KeyValuePair(Of String, Func(Of Stream))), ByVal total As Long, ByVal type As ProcessType)
            Dim watch As Stopwatch = Stopwatch.StartNew()
            Raise(Sub() RaiseEvent StartDevice(Me, EventArgs.Empty))
            If Not target.HasDisc Then
                Finish(Status.Failed, New List(Of String) From {New ErrorCode(ErrorCode.NoDisc).ToString()}, watch.Elapsed, target.Name)
            ElseIf total > target.Capacity - target.Used Then
                Raise(Sub() RaiseEvent ProjectNotEnoughSpace(Me, EventArgs.Empty))
                Finish(Status.OutOfSpace, New List(Of String) From {"Not enough space on the disc."}, watch.Elapsed, target.Name)
            ElseIf files Is Nothing Then
                Finish(Status.Success, New List(Of String), watch.Elapsed, "Simulated, nothing written to " & target.Name)
            Else
                If CopyFiles(files, total, target.DiscPath, type) Then target.AddSession()
                Finish(Status.Success, New List(Of String), watch.Elapsed, files.Count & " files written to " & target.Name)
            End If
        End Sub

        Friend Sub EraseDisc(ByVal target As DriveFolder)
            Run("Erase " & target.Name,
                Sub()
                    If target.HasDisc Then target.Wipe()
                    Busy = False
                    State = State.Complete
                    Dim e As New EraseDoneEventArgs With {.Result = If(target.HasDisc, Status.Success, Status.Failed)}
                    Raise(Sub() RaiseEvent EraseDoneEvent(Me, e))
                End Sub)
        End Sub

        Public Sub Abort()
            m_Abort = True
            Log("Abort requested")
        End Sub
#End Region

#Region "Disc copy"
        ''' <summary>
        ''' Copies the source disc's files onto the target disc, then verifies them if asked.
        ''' </summary>
        Public Sub Copy(ByVal source As IEnumerable(Of IDisc), ByVal target As IEnumerable(Of IDisc))
            Dim s As DriveFolder = DirectCast(source.First(), Disc).Folder
            Dim t As DriveFolder = DirectCast(target.First(), Disc).Folder
            Run("Copy " & s.Name & " to " & t.Name,
                Sub()
                    Dim watch As Stopwatch = Stopwatch.StartNew()
                    Dim errors As New List(Of String)
                    If Not s.HasDisc OrElse Not t.HasDisc Then
                        errors.Add(New ErrorCode(ErrorCode.NoDisc).ToString())
                        Finish(Status.Failed, errors, watch.Elapsed, "")
                        Return
                    End If
                    If CopyDiscMethod Then t.Wipe()
                    Dim files = FromFolder(s.DiscPath)
                    Dim total As Long = s.Used
                    If total > t.Capacity - t.Used Then
                        errors.Add("Not enough space on the target disc.")
                        Finish(Status.OutOfSpace, errors, watch.Elapsed, "")
                        Return
                    End If
                    If CopyFiles(files, total, t.DiscPath, ProcessType.Copy) Then t.AddSession()
                    If VerifyMedia AndAlso Not m_Abort Then
                        Dim n As Integer = 0
                        For Each f In files
                            If ErrorsToStop > 0 AndAlso errors.Count >= ErrorsToStop Then Exit For
                            Dim copied As String = Path.Combine(t.DiscPath, f.Key)
                            If Not File.Exists(copied) OrElse Not File.ReadAllBytes(copied).SequenceEqual(File.ReadAllBytes(Path.Combine(s.DiscPath, f.Key))) Then
                                errors.Add(f.Key)
                                Dim ve As New VerifyErrorEventArgs With {.FileName = f.Key, .Category = VerifyCategory.Data_Mismatch}
                                Raise(Sub() RaiseEvent VerifyErrorEvent(Me, ve))
                            End If
                            n += 1
                            Progress(ProcessType.VerifyMedia, n, files.Count, "Verifying " & f.Key)
                        Next
                    End If
                    If Eject Then t.SetTray(True)
                    Finish(Status.Success, errors, watch.Elapsed, files.Count & " files copied")
                End Sub)
        End Sub
#End Region

#Region "Drive"
        ''' <summary>
        ''' The drive this burner reads from and acts on.
        ''' </summary>
        Public Sub SetSourceDrive(ByVal drive As CDROM)
            m_Source = drive.Folder
        End Sub

        Public ReadOnly Property CurrentDisc As Disc
            Get
                Return New Disc(m_Source)
            End Get
        End Property

        Public ReadOnly Property Capabilities As Capabilities
            Get
                Dim w As Integer = m_Source.WriteSpeeds.Max()
                Return New Capabilities With {.MaximumReadingSpeed = m_Source.ReadSpeed, .MaximumWritingSpeed = w, .MaximumBurningSpeed = w}
            End Get
        End Property

        Public Sub EjectMedia()
            m_Source.SetTray(True)
        End Sub

        ''' <summary>
        ''' Closes the disc's last session on a worker; Busy stays True until it is closed.
        ''' </summary>
        Public Sub CloseSession(ByVal mode As CloseMode)
            Dim s As DriveFolder = m_Source
            Run("Close session on " & s.Name,
                Sub()
                    s.Closed = True
                    State = State.Complete
                    Busy = False
                End Sub)
        End Sub

        Public ReadOnly Property PhysicalDriveList As List(Of PhysicalDrives)
            Get
                Return DriveFolder.All().Select(Function(d) New PhysicalDrives(d.Product)).ToList()
            End Get
        End Property

        Public Sub FreeWinASPI()
            Trace("ASPI released")
        End Sub
#End Region

#Region "Image"
        Public Sub FN_InitializeBurn()
            Trace("Engine opened")
        End Sub

        Public Sub FN_TerminateBurn()
            Trace("Engine closed")
        End Sub

        Public Function GetBurnImageExtension() As String
            Return ".iso"
        End Function

        ''' <summary>
        ''' The image file: written from the source drive, or burned onto the disc when no source drive is set.
        ''' </summary>
        Public Sub SetBurnImage(ByVal path As String)
            m_Image = path
        End Sub

        Public Sub SetBurnVerifyImage(ByVal verify As Boolean)
            m_VerifyImage = verify
        End Sub

        Public Sub SetAutoEject(ByVal eject As Boolean)
            Me.Eject = eject
        End Sub

        Public Sub SetShutdown(ByVal shutdown As Boolean)
            Me.Shutdown = shutdown
        End Sub

        ''' <summary>
        ''' Makes the image of the source drive's disc, or burns the image onto the disc, on a worker.
        ''' </summary>
        Public Function StartBurningProcess() As ErrorCode
            If m_Image Is Nothing Then Return New ErrorCode(ErrorCode.NoImage)
            If m_Source IsNot Nothing Then
                If Not m_Source.HasDisc Then Return New ErrorCode(ErrorCode.NoDisc)
                Dim s As DriveFolder = m_Source, image As String = Path.GetFullPath(m_Image)
                Run("Image of " & s.Name, Sub() MakeImage(s, image))
            ElseIf m_Disc IsNot Nothing Then
                If Not File.Exists(m_Image) Then Return New ErrorCode(ErrorCode.NoImage)
                If Not m_Disc.Folder.HasDisc Then Return New ErrorCode(ErrorCode.NoDisc)
                Dim t As DriveFolder = m_Disc.Folder, image As String = Path.GetFullPath(m_Image)
                Run("Burn image to " & t.Name,
                    Sub()
                        Using iso As FileStream = File.OpenRead(image)
                            Dim reader As New CDReader(iso, True)
                            Dim names As String() = reader.GetFiles("", "*.*", SearchOption.AllDirectories)
                            Dim files = names.Select(Function(f) New KeyValuePair(Of String, Func(Of Stream))(f.TrimStart("\"c).Split(";"c)(0).Replace("\"c, Path.DirectorySeparatorChar), Function() reader.OpenFile(f, FileMode.Open))).ToList()
                            WriteSession(t, files, names.Sum(Function(f) reader.GetFileLength(f)), ProcessType.Burn)
                        End Using
                    End Sub)
            Else
                Return New ErrorCode(ErrorCode.NoDevice)
            End If
            Return New ErrorCode(ErrorCode.NoError)
        End Function

        Private Sub MakeImage(ByVal s As DriveFolder, ByVal image As String)
            Dim watch As Stopwatch = Stopwatch.StartNew()
            Dim builder As New CDBuilder With {.UseJoliet = True, .VolumeIdentifier = New String(s.Name.ToUpperInvariant().Where(Function(c) Char.IsLetterOrDigit(c)).Take(32).ToArray())}
            Dim files = FromFolder(s.DiscPath)
            For Each f In files
                builder.AddFile(f.Key.Replace(Path.DirectorySeparatorChar, "\"c), Path.Combine(s.DiscPath, f.Key))
            Next
            Using built As Stream = builder.Build(), dst As FileStream = File.Create(image)
                Dim buffer(1048575) As Byte, n As Integer = built.Read(buffer, 0, buffer.Length)
                While n > 0 AndAlso Not m_Abort
                    dst.Write(buffer, 0, n)
                    Progress(ProcessType.Read, dst.Length, built.Length, "Reading " & s.Name & ": " & dst.Length & " of " & built.Length & " bytes")
                    n = built.Read(buffer, 0, buffer.Length)
                End While
            End Using
            If Eject Then s.SetTray(True)
            Dim errors As New List(Of String)
            If m_VerifyImage AndAlso Not m_Abort Then
                Using iso As FileStream = File.OpenRead(image)
                    Dim reader As New CDReader(iso, True)
                    For Each f In files
                        Dim name As String = "\" & f.Key.Replace(Path.DirectorySeparatorChar, "\"c)
                        Dim same As Boolean = reader.FileExists(name)
                        If same Then
                            Using a As Stream = reader.OpenFile(name, FileMode.Open), b As New MemoryStream
                                a.CopyTo(b)
                                same = b.ToArray().SequenceEqual(File.ReadAllBytes(Path.Combine(s.DiscPath, f.Key)))
                            End Using
                        End If
                        If Not same Then
                            errors.Add(f.Key)
                            Dim ve As New VerifyErrorEventArgs With {.FileName = f.Key, .Category = VerifyCategory.Data_Mismatch,
                                .Lba = If(reader.FileExists(name), reader.PathToClusters(name)(0).Offset, 0)}
                            Raise(Sub() RaiseEvent VerifyErrorEvent(Me, ve))
                        End If
                    Next
                End Using
                Dim vd As New VerifyDoneEventArgs With {.BurnDoneEventArgs = New BurnDoneEventArgs(If(errors.Count = 0, Status.Success, Status.Failed), errors, watch.Elapsed, "Verify done: " & errors.Count & " errors." & vbCrLf)}
                Raise(Sub() RaiseEvent VerifyDoneEvent(Me, vd))
            End If
            Finish(Status.Success, errors, watch.Elapsed, image)
        End Sub
#End Region

    End Class

End Namespace
