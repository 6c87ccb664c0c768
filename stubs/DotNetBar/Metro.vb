' Stand-in for the DotNetBar UI library (plain WinForms controls): namespaces DevComponents.DotNetBar.Metro and .ColorTables.
Imports System.Drawing

Namespace DevComponents.DotNetBar.Metro

    ''' <summary>A window in the Metro look.</summary>
    Public Class MetroForm
        Inherits Office2007Form
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    ''' <summary>The colour StyleManager gives the windows, one for each eStyle.</summary>
    Public NotInheritable Class MetroColorTable
        Private Shared ReadOnly Colors As Color() = {
            Color.FromArgb(191, 219, 255), Color.FromArgb(221, 224, 228), Color.FromArgb(150, 150, 150),
            Color.FromArgb(207, 221, 238), Color.FromArgb(233, 236, 239), Color.FromArgb(130, 130, 130),
            Color.FromArgb(220, 231, 245), Color.FromArgb(156, 170, 193), Color.White}
        Public Shared Function ColorOf(ByVal style As eStyle) As Color
            Return Colors(style)
        End Function
    End Class

End Namespace
