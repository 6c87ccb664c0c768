' Stand-in for the FoxSDK burning engine's drives and discs (the real engine and optical drives cannot be had).
' A drive is a folder under the drives root (environment variable FOXSDK_DRIVES, else the Drives folder beside
' the program); drive.ini in it holds the drive's facts and state as key=value lines, and its disc sub-folder,
' while it exists, is the disc in the drive, its files the disc's files (an empty one is a blank disc).
Imports System.IO

Namespace FoxSDK

    Public Enum MediaTypeName
        CDROM
        CDR
        CDRW
        DVDROM
        DVDR
        DVDRW
        DVDPLUSR
        DVDPlusRW
        DVDDOWNLOADABLE
        BDROM
        BDR
        BDRE
    End Enum

    ' The same media in MediaTypeName's order, as the drive reports its current profile.
    Public Enum Profile
        CD_ROM
        CD_R
        CD_RW
        DVD_ROM
        DVD_R
        DVD_RW
        DVD_PLUS_R
        DVD_PLUS_RW
        DVD_DOWNLOADABLE
        BD_ROM
        BD_R
        BD_RE
    End Enum

    Public Enum DiscState
        NO_MEDIA
        MEDIA_PRESENT
    End Enum

    Public Enum DiscStatus
        EMPTY
        INCOMPLETE_APPENDABLE
        INCOMPLETE_NOTAPPENDABLE
        COMPLETE
        NOT_APPLICABLE
        OTHER
        RESERVED1
        RESERVED2
    End Enum

    Public Enum SessionState
        None
        Open_Appendable
        Closed
    End Enum

    Public Enum TrackMode
        Undefined
        Audio
        Data_Mode1
        Data_Mode2
    End Enum

    Public Enum TrackType
        Unknown
        Audio
        Data
    End Enum

    Public Enum CloseMode
        ClosePostGap
    End Enum

    ''' <summary>
    ''' One drive folder: its settings file, its disc folder and its state.
    ''' </summary>
    Friend Class DriveFolder
        Public ReadOnly Path As String

        Public Sub New(ByVal path As String)
            Me.Path = path
        End Sub

        Public Shared ReadOnly Property Root As String
            Get
                Dim r As String = Environment.GetEnvironmentVariable("FOXSDK_DRIVES")
                If String.IsNullOrEmpty(r) Then r = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Drives")
                Return r
            End Get
        End Property

        ''' <summary>
        ''' Every drive, by folder name. A missing root gets a CD, a DVD and a Blu-ray drive with blank discs.
        ''' </summary>
        Public Shared Function All() As List(Of DriveFolder)
            If Not Directory.Exists(Root) Then
                MakeDrive("CdBurner", "media=CDRW", "capacity=737280000", "read=4233000", "write=1764000,1411000,706000")
                MakeDrive("DvdAudioBurner", "media=DVDRW", "capacity=4700372992", "read=11080000", "write=11080000,5540000,2770000")
                MakeDrive("BrBurner", "media=BDRE", "capacity=25025314816", "read=36000000", "write=18000000,9000000,4500000")
            End If
            Dim dirs As String() = Directory.GetDirectories(Root)
            Array.Sort(dirs, StringComparer.Ordinal)
            Return dirs.Select(Function(d) New DriveFolder(d)).ToList()
        End Function

        Private Shared Sub MakeDrive(ByVal name As String, ByVal ParamArray settings As String())
            Dim d As String = IO.Path.Combine(Root, name)
            Directory.CreateDirectory(IO.Path.Combine(d, "disc"))
            File.WriteAllLines(IO.Path.Combine(d, "drive.ini"), settings)
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return IO.Path.GetFileName(Path)
            End Get
        End Property

        Public Function Setting(ByVal key As String, ByVal def As String) As String
            Dim f As String = IO.Path.Combine(Path, "drive.ini")
            If File.Exists(f) Then
                For Each line As String In File.ReadAllLines(f)
                    If line.StartsWith(key & "=") Then Return line.Substring(key.Length + 1).Trim()
                Next
            End If
            Return def
        End Function

        Public Sub SetSetting(ByVal key As String, ByVal value As String)
            Dim f As String = IO.Path.Combine(Path, "drive.ini")
            Dim lines As List(Of String) = If(File.Exists(f), File.ReadAllLines(f).ToList(), New List(Of String))
            lines.RemoveAll(Function(l) l.StartsWith(key & "="))
            lines.Add(key & "=" & value)
            File.WriteAllLines(f, lines)
        End Sub

        Public ReadOnly Property Product As String
            Get
                Return Setting("product", Name)
            End Get
        End Property

        Public ReadOnly Property Media As MediaTypeName
            Get
                Return CType([Enum].Parse(GetType(MediaTypeName), Setting("media", "CDR"), True), MediaTypeName)
            End Get
        End Property

        Public ReadOnly Property Capacity As Long
            Get
                Return CLng(Setting("capacity", "737280000"))
            End Get
        End Property

        Public ReadOnly Property ReadSpeed As Integer
            Get
                Return CInt(Setting("read", "1764000"))
            End Get
        End Property

        Public ReadOnly Property WriteSpeeds As Integer()
            Get
                Return Setting("write", "1764000").Split(","c).Select(Function(s) CInt(s)).ToArray()
            End Get
        End Property

        Public ReadOnly Property DiscPath As String
            Get
                Return IO.Path.Combine(Path, "disc")
            End Get
        End Property

        Public ReadOnly Property HasDisc As Boolean
            Get
                Return Directory.Exists(DiscPath)
            End Get
        End Property

        Public Function Files() As FileInfo()
            If Not HasDisc Then Return New FileInfo() {}
            Return New DirectoryInfo(DiscPath).GetFiles("*", SearchOption.AllDirectories)
        End Function

        Public ReadOnly Property IsBlank As Boolean
            Get
                Return HasDisc AndAlso Not Directory.EnumerateFileSystemEntries(DiscPath).Any()
            End Get
        End Property

        Public ReadOnly Property Used As Long
            Get
                Return Files().Sum(Function(f) f.Length)
            End Get
        End Property

        ''' <summary>
        ''' Sessions written since the last erase; a disc filled by hand counts as one.
        ''' </summary>
        Public ReadOnly Property Sessions As Integer
            Get
                If IsBlank OrElse Not HasDisc Then Return 0
                Return Math.Max(1, CInt(Setting("sessions", "0")))
            End Get
        End Property

        Public Sub AddSession()
            SetSetting("sessions", (CInt(Setting("sessions", "0")) + 1).ToString())
        End Sub

        ''' <summary>
        ''' Closed once a session was closed, or when the media cannot be written.
        ''' </summary>
        Public Property Closed As Boolean
            Get
                Return Setting("closed", "0") = "1" OrElse Media = MediaTypeName.CDROM OrElse Media = MediaTypeName.DVDROM OrElse Media = MediaTypeName.BDROM
            End Get
            Set(ByVal value As Boolean)
                SetSetting("closed", If(value, "1", "0"))
            End Set
        End Property

        Public Sub SetTray(ByVal open As Boolean)
            SetSetting("tray", If(open, "open", "closed"))
            Burner.Log(Name & ": tray " & If(open, "opened", "closed"))
        End Sub

        ''' <summary>
        ''' Empties the disc and its session state.
        ''' </summary>
        Public Sub Wipe()
            For Each d As String In Directory.GetDirectories(DiscPath)
                Directory.Delete(d, True)
            Next
            For Each f As String In Directory.GetFiles(DiscPath)
                File.Delete(f)
            Next
            SetSetting("sessions", "0")
            Closed = False
        End Sub
    End Class

    Public Class ASPIInterface
        Public LastError As Integer

        ''' <summary>
        ''' True when at least one drive is attached.
        ''' </summary>
        Public Function EnumDevices() As Boolean
            If DriveFolder.All().Count > 0 Then Return True
            LastError = ErrorCode.NoDevice
            Return False
        End Function
    End Class

    Public Class Drive
        Friend ReadOnly Folder As DriveFolder

        Friend Sub New(ByVal folder As DriveFolder)
            Me.Folder = folder
        End Sub

        ''' <summary>
        ''' The drive at that index, or Nothing (and the interface's LastError set) when there is none.
        ''' </summary>
        Public Shared Function FromIndex(ByVal asp As ASPIInterface, ByVal index As Integer) As Drive
            Dim all As List(Of DriveFolder) = DriveFolder.All()
            If index < 0 OrElse index >= all.Count Then
                asp.LastError = ErrorCode.NoDevice
                Return Nothing
            End If
            Return New Drive(all(index))
        End Function

        Public ReadOnly Property Name As String
            Get
                Return Folder.Name
            End Get
        End Property

        Public ReadOnly Property MediaType As MediaTypeName
            Get
                Return Folder.Media
            End Get
        End Property

        Public ReadOnly Property ReadSpeed As Integer
            Get
                Return Folder.ReadSpeed
            End Get
        End Property

        Public ReadOnly Property WriteSpeeds As Integer()
            Get
                Return Folder.WriteSpeeds
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A drive reached by its handle, which is its index among the drives.
    ''' </summary>
    Public Class CDROM
        Friend ReadOnly Folder As DriveFolder

        Private Sub New(ByVal folder As DriveFolder)
            Me.Folder = folder
        End Sub

        Public Shared Function FromHandle(ByVal handle As Long) As Long
            If handle < 0 OrElse handle >= DriveFolder.All().Count Then Throw New ArgumentException("No drive has the handle " & handle & ".")
            Return handle
        End Function

        Public Shared Function Copy(ByVal handle As Long) As CDROM
            Return New CDROM(DriveFolder.All()(CInt(FromHandle(handle))))
        End Function

        Public ReadOnly Property ID As String
            Get
                Return Folder.Product
            End Get
        End Property

        Public Function GetDrivePath() As String
            Return Folder.Path
        End Function

        Public ReadOnly Property VolumeName As String
            Get
                Return Folder.Name
            End Get
        End Property

        Public Function GetBurnImageExtension() As String
            Return ".iso"
        End Function
    End Class

    Public Class PhysicalDrives
        Public ReadOnly Property ProductID As String

        Friend Sub New(ByVal productID As String)
            Me.ProductID = productID
        End Sub
    End Class

    Public Interface IDisc
        ReadOnly Property DiscInfo As DiscInfo
    End Interface

    ''' <summary>
    ''' Makes the engine's objects by name: the containers are the drives, each holding its disc.
    ''' </summary>
    Public NotInheritable Class Factory
        Public Shared Function GetNames(ByVal category As String) As String()
            If category <> "Containers" Then Return New String() {}
            Return DriveFolder.All().Select(Function(d) d.Name).ToArray()
        End Function

        Public Shared Function GetTuple(ByVal name As String) As IEnumerable(Of IDisc)
            ' A name that names no drive gives a drive folder that does not exist, so it holds no disc.
            Dim f As DriveFolder = If(DriveFolder.All().FirstOrDefault(Function(d) d.Name = name), New DriveFolder(IO.Path.Combine(DriveFolder.Root, "no drive")))
            Return New IDisc() {New Disc(f)}
        End Function
    End Class

    Public Class WriteParameters
        Public Property WriteMethod As WriteMethod
        Public Property WriteSpeed As Integer
    End Class

    Public Class DiscInfo
        Public Property MediaTypeName As MediaTypeName
        Public Property UPC_EANCode As String
        Public Property VendorID As Byte()
        Public Property FreeSpace As Long
        Public Property UsedSpace As Long
        Public Property TotalSpace As Long
        Public Property DiscStatus As DiscStatus
    End Class

    Public Class Track
        Public Property TrackMode As TrackMode
        Public Property Type As TrackType
    End Class

    Public Class Session
        Public ReadOnly Property Tracks As New List(Of Track)
    End Class

    Public Class Disc
        Implements IDisc
        Friend ReadOnly Folder As DriveFolder
        Friend Owner As Burner
        Private m_Info As DiscInfo
        Private m_Sessions As List(Of Session)

        Friend Sub New(ByVal folder As DriveFolder)
            Me.Folder = folder
            Update()
        End Sub

        Public Shared Function FromDrive(ByVal drive As Drive) As Disc
            Return New Disc(drive.Folder)
        End Function

        ''' <summary>
        ''' Reads the disc's facts from its drive folder again.
        ''' </summary>
        Public Sub Update()
            Dim used As Long = Folder.Used
            ' The spaces are in whole megabytes (1,048,576 bytes).
            m_Info = New DiscInfo With {.MediaTypeName = Folder.Media, .UPC_EANCode = Folder.Setting("upc", ""),
                .VendorID = Text.Encoding.ASCII.GetBytes(Folder.Setting("vendor", "")), .UsedSpace = used \ 1048576,
                .TotalSpace = If(Folder.HasDisc, Folder.Capacity, 0) \ 1048576, .FreeSpace = If(Folder.HasDisc, Folder.Capacity - used, 0) \ 1048576}
            If Not Folder.HasDisc Then
                m_Info.DiscStatus = DiscStatus.NOT_APPLICABLE
            ElseIf Folder.Closed Then
                m_Info.DiscStatus = DiscStatus.COMPLETE
            ElseIf Folder.IsBlank Then
                m_Info.DiscStatus = DiscStatus.EMPTY
            Else
                m_Info.DiscStatus = DiscStatus.INCOMPLETE_APPENDABLE
            End If
            m_Sessions = New List(Of Session)
            For i As Integer = 1 To Folder.Sessions
                Dim s As New Session
                s.Tracks.Add(New Track With {.TrackMode = TrackMode.Data_Mode1, .Type = TrackType.Data})
                m_Sessions.Add(s)
            Next
        End Sub

        Public ReadOnly Property DiscInfo As DiscInfo Implements IDisc.DiscInfo
            Get
                Return m_Info
            End Get
        End Property

        Public ReadOnly Property Status As DiscState
            Get
                Return If(Folder.HasDisc, DiscState.MEDIA_PRESENT, DiscState.NO_MEDIA)
            End Get
        End Property

        Public ReadOnly Property Loaded As Boolean
            Get
                Return Folder.HasDisc
            End Get
        End Property

        Public ReadOnly Property IsReadable As Boolean
            Get
                Return Folder.HasDisc
            End Get
        End Property

        Public ReadOnly Property IsBlank As Boolean
            Get
                Return Folder.IsBlank
            End Get
        End Property

        Public ReadOnly Property Capacity As Long
            Get
                Return Folder.Capacity
            End Get
        End Property

        Public ReadOnly Property CurrentProfile As Profile
            Get
                Return CType(CInt(m_Info.MediaTypeName), Profile)
            End Get
        End Property

        Public ReadOnly Property LastSession As SessionState
            Get
                If m_Sessions.Count = 0 Then Return SessionState.None
                Return If(m_Info.DiscStatus = DiscStatus.COMPLETE, SessionState.Closed, SessionState.Open_Appendable)
            End Get
        End Property

        Public ReadOnly Property Sessions As List(Of Session)
            Get
                Return m_Sessions
            End Get
        End Property

        Public ReadOnly Property Tracks As List(Of Track)
            Get
                Return m_Sessions.SelectMany(Function(s) s.Tracks).ToList()
            End Get
        End Property

        Public ReadOnly Property WriteParameters As New WriteParameters

        ''' <summary>
        ''' Empties the disc on a worker; the burner it belongs to raises EraseDone.
        ''' </summary>
        Public Sub [Erase]()
            If Owner Is Nothing Then Owner = New Burner With {.Disc = Me}
            Owner.EraseDisc(Folder)
        End Sub

        Public Sub Eject()
            Folder.SetTray(True)
        End Sub
    End Class

End Namespace
