''' <summary>
''' Wraps the Win32 calls for ending a Windows session. Kernel32 and advapi32 supply the process
''' token and privilege functions, and user32 supplies ExitWindowsEx. The private structures mirror
''' the native LUID and a TOKEN_PRIVILEGES buffer. AdjustTokenPrivileges and LookupPrivilegeValue
''' take these structures ByRef.
''' </summary>
Public Class ShutDownClass
#Region "API Imports"
    Private Declare Function ExitWindowsEx Lib "user32" (ByVal uOptions As Integer, ByVal dwReason As Integer) As Integer
    Private Declare Function GetCurrentProcess Lib "kernel32" () As Integer
    Private Declare Function OpenProcessToken Lib "advapi32" (ByVal ProcessHandle As Integer, ByVal DesiredAccess As Integer, ByRef TokenHandle As Integer) As Integer
    Private Declare Function LookupPrivilegeValue Lib "advapi32" Alias "LookupPrivilegeValueA" (ByVal lpSystemName As String, ByVal lpname As String, ByRef lpLuid As Luid) As Integer
    Private Declare Function AdjustTokenPrivileges Lib "advapi32" (ByVal TokenHandle As Integer, ByVal DisableAllPrivileges As Integer, ByRef NewState As TokenPrivileges, ByVal BufferLength As Integer, ByRef PreviousState As TokenPrivileges, ByRef ReturnLength As Integer) As Integer
#End Region
#Region "Structure"
    Private Structure Luid
        Dim LowPart As Integer
        Dim HighPart As Integer
    End Structure
    ''' <summary>
    ''' The single inline LUID-and-attributes pair gives room for one privilege only, so
    ''' PrivilegeCount must stay 1.
    ''' </summary>
    Private Structure TokenPrivileges
        Dim PrivilegeCount As Integer
        Dim Privilege As Luid
        Dim Attributes As Integer
    End Structure
#End Region
#Region "Enum"
    ''' <summary>
    ''' These values are ExitWindowsEx flag bits, which is why poweroff is 8 and not 3.
    ''' </summary>
    Enum EnumExitWindows
        WE_LOGOFF = 0
        WE_SHUTDOWN = 1
        WE_REBOOT = 2
        WE_POWEROFF = 8
    End Enum
#End Region
    Private Sub Terminate()
    End Sub
    Sub New()
    End Sub
    Public Sub ExitWindows()
    End Sub
End Class
