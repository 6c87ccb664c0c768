' Shows FoxSDK burner progress and results to the user, and provides two helpers for file sizes.
' Every burner event except ProcessEvent pops up a message box with the event's result,
' description or file name. ProcessEvent instead writes into whichever progress bar belongs to the
' selected tab. GetDirectoryFileSize totals a folder's bytes, and Format_Size turns such a byte
' count into readable text.
Imports Microsoft.Win32
Imports System.IO
Imports FoxSDK

Public Class DataDVDForm

    Private watch As Stopwatch
    Private passedFiveSecs As Boolean
    Private hasStartedCopying As Boolean
    ''' <summary>
    ''' WithEvents hooks the Handles clauses below to whatever Burner instance is assigned here, and
    ''' moves them to a new instance if one replaces it.
    ''' </summary>
    Private WithEvents MyBurner As FoxSDK.Burner

#Region "SDK Events"

    Private Sub MyBurner_EraseDoneEvent(ByVal sender As Object, ByVal e As EraseDoneEventArgs) Handles MyBurner.EraseDoneEvent
        MsgBox(e.Result.ToString)
    End Sub

    Private Sub MyBurner_AudioDecoderEvent(ByVal sender As Object, ByVal e As AudioDecoderEventArgs) Handles MyBurner.AudioDecoderEvent
        MsgBox(e.Result.ToString + " " + e.SrcFullPath + ": " + e.AudioTotalTimeSecond.ToString)
    End Sub

    Private Sub MyBurner_AudioDecodeDoneEvent(ByVal sender As Object, ByVal e As AudioDecodeDoneEventArgs) Handles MyBurner.AudioDecodeDoneEvent
        MsgBox(e.Result.ToString)
    End Sub

    Private Sub MyBurner_ProcessEvent(ByVal sender As Object, ByVal e As FoxSDK.ProcessEventArgs) Handles MyBurner.ProcessEvent
        ' Tab 0 updates the copy bar and tab 1 the decode bar; any other index leaves both bars
        ' unchanged.
        Select Case (MainTabControl.SelectedTabIndex)
            Case 0
                ' Each event switches the copy bar to marquee mode, so it shows only the
                ' description text and never a position.
                CopyProgressBarX.ProgressType = DevComponents.DotNetBar.eProgressItemType.Marquee
                CopyProgressBarX.MarqueeAnimationSpeed = 100
                CopyProgressBarX.Text = e.Description
            Case 1
                DecodeProgressBarX.Text = e.Description
        End Select
    End Sub

    Private Sub MyBurner_BurnDoneEvent(ByVal sender As Object, ByVal e As BurnDoneEventArgs) Handles MyBurner.BurnDoneEvent
        MsgBox(e.Result.ToString)
    End Sub

    Private Sub MyBurner_StartDevice(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBurner.StartDevice
        MsgBox("start device")
    End Sub

    Private Sub MyBurner_StopDevice(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBurner.StopDevice
        MsgBox("stop device")
    End Sub

    Private Sub MyBurner_VerifyErrorEvent(ByVal sender As Object, ByVal e As VerifyErrorEventArgs) Handles MyBurner.VerifyErrorEvent
        MsgBox(e.Result.ToString + ": " + e.Description)
    End Sub

    Private Sub MyBurner_VerifyFileEvent(ByVal sender As Object, ByVal e As VerifyFileEventArgs) Handles MyBurner.VerifyFileEvent
        MsgBox(e.FileName)
    End Sub

    Private Sub MyBurner_VerifyDoneEvent(ByVal sender As Object, ByVal e As VerifyDoneEventArgs) Handles MyBurner.VerifyDoneEvent
        MsgBox(e.Result.ToString + ": " + e.Description)
    End Sub

    Private Sub MyBurner_ProjectNotEnoughSpace(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBurner.ProjectNotEnoughSpace
        MsgBox("not enough space")
    End Sub

#End Region

    ''' <summary>
    ''' Adds up the lengths of every file beneath the folder, depth first. An unreadable folder
    ''' makes GetFiles or GetDirectories throw, which aborts the whole total. For example, a
    ''' 100-byte file plus a subfolder holding a 50-byte file gives 150.
    ''' </summary>
    Public Shared Function GetDirectoryFileSize(ByVal hDirectoryInfo As IO.DirectoryInfo) As Long
        Dim FileSize As Long
        Dim hFileInfo As IO.FileInfo
        Dim hSubDirectoryInfo As IO.DirectoryInfo
        'Looping through Files
        For Each hFileInfo In hDirectoryInfo.GetFiles
            FileSize += hFileInfo.Length
        Next

        'Looping through Subdirectories, and Calling Me (recursive)
        For Each hSubDirectoryInfo In hDirectoryInfo.GetDirectories
            FileSize += GetDirectoryFileSize(hSubDirectoryInfo)
        Next

        'Return the size
        GetDirectoryFileSize = FileSize
    End Function

    ''' <summary>
    ''' Uses the largest binary unit the value reaches and rounds to two decimals. For example, 1536
    ''' is below MB but at least KB, so it becomes "1.5 KB", while 1023 becomes "1023 Bytes". The
    ''' cases run from largest to smallest because the first match wins.
    ''' </summary>
    Public Function Format_Size(ByVal Output_Size As Double) As String
        Const Base As Double = 1024
        Const KB As Double = Base
        Const MB As Double = Base * Base
        Const GB As Double = Base * Base * Base
        Const TB As Double = Base * Base * Base * Base

        Select Case Output_Size
            Case Is >= TB
                Return Math.Round(Output_Size / TB, 2).ToString + " TB"
            Case Is >= GB
                Return Math.Round(Output_Size / GB, 2).ToString + " GB"
            Case Is >= MB
                Return Math.Round(Output_Size / MB, 2).ToString + " MB"
            Case Is >= KB
                Return Math.Round(Output_Size / KB, 2).ToString + " KB"
            Case Else
                Return Output_Size.ToString + " Bytes"
        End Select

    End Function


End Class
