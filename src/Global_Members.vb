Imports FoxSDK

''' <summary>
''' Drive lists and texts shared by the windows. DriveDetector must run before IsDrives and GetCDRoms.
''' </summary>
Public Class Global_Members
    Private CDRoms As New List(Of Long)

    ''' <summary>
    ''' Reads the handles of the attached drives into this object.
    ''' </summary>
    Public Sub DriveDetector()
        Dim asp As New ASPIInterface
        CDRoms.Clear()
        If Not asp.EnumDevices Then Exit Sub
        While Drive.FromIndex(asp, CDRoms.Count) IsNot Nothing
            CDRoms.Add(CDRoms.Count)
        End While
    End Sub

    ''' <summary>
    ''' Lists the drives in the tree by their product ID, each node's Tag the drive's handle.
    ''' </summary>
    Public Sub ListDrives(ByVal Tree As DevComponents.DotNetBar.Controls.ComboTree)
        DriveDetector()
        Tree.Nodes.Clear()
        For Each disk In CDRoms
            Tree.Nodes.Add(New DevComponents.AdvTree.Node(CDROM.Copy(disk).ID) With {.Tag = disk})
        Next
    End Sub

    Public Function IsDrives() As Boolean
        Return CDRoms.Count > 0
    End Function

    Public Function GetCDRoms() As List(Of Long)
        Return CDRoms
    End Function

    Public Function ErrorCodeToMessage(ByVal Code As ErrorCode) As String
        Return Code.ToString
    End Function

    ''' <summary>
    ''' Shows a time as hh:mm:ss; the hours go past 24 rather than into days.
    ''' </summary>
    Public Function TimeSpanHMS(ByVal Time As TimeSpan) As String
        Return String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(Time.TotalHours), Time.Minutes, Time.Seconds)
    End Function
End Class

Public Class FLAGS
    ' Where the last image was set to be written
    Public Shared imagePath As String
End Class

''' <summary>
''' The choices of the settings menu.
''' </summary>
Public Class AppSettings
    ' Open the tray of a drive that has no media
    Public Shared Load As Boolean = True
End Class

''' <summary>
''' The drives that hold a disc; each question looks at the drive again.
''' </summary>
Public Class DiscList
    Public Function Contains(ByVal drive As FoxSDK.Drive) As Boolean
        Return FoxSDK.Disc.FromDrive(drive).Loaded
    End Function
End Class
