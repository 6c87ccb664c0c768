' Holds a stopwatch, two Boolean flags, an Integer and a Burner reference as shared class state.
Imports FoxSDK
Imports DevComponents.DotNetBar
Imports System.IO.Path


Public Class DiscAudioForm
#Region "Local Variables"
#Region "Fields"
    Dim m_stw As System.Diagnostics.Stopwatch
    Dim DoAudio As Boolean
    Dim DoData As Boolean
    Dim BurnType As Integer
#End Region
#Region "Properties"
    ''' <summary>
    ''' WithEvents lets any Handles-clause handlers follow whichever Burner is assigned here.
    ''' </summary>
    WithEvents MyBurner As Burner
#End Region
#End Region
End Class
