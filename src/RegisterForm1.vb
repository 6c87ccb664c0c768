' Shows a hash-based ID for this machine and opens a prefilled order mail in the default mail
' handler. On load the ID is put in Label3, and the order button reads it back from that label, so
' the form must load before ordering.
Imports System.Windows.Forms
Imports System.Data
Imports System.Diagnostics
Imports System.Management
Public Class RegisterForm1

    ''' <summary>
    ''' Shows this computer's ID, which the order mail sends.
    ''' </summary>
    Private Sub RegisterForm1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Label3.Text = ComputerID()
    End Sub

    ''' <summary>
    ''' The first eight bytes of a hash of this computer's name, system and processor count, in hex.
    ''' </summary>
    Private Function ComputerID() As String
        ' The three values are joined with no separators, so the same machine name, OS version
        ' text and processor count give the same ID, and an OS change that alters the version text
        ' changes it.
        Dim Hash() As Byte = Security.Cryptography.MD5.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(Environment.MachineName + Environment.OSVersion.ToString + Environment.ProcessorCount.ToString))
        ' Eight bytes come out as sixteen hex digits joined by seven dashes, 23 characters in all.
        Return BitConverter.ToString(Hash, 0, 8)
    End Function

    Private Sub CloseButtonX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseButtonX.Click
        Me.Close()
    End Sub

    Private Sub OrderButtonX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrderButtonX.Click
        Dim RegistryVariable As Microsoft.Win32.RegistryKey
        Dim WhatToOrder As String
        ' When the key does not exist, the disk value is not read.
        RegistryVariable = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Drive Director", True)
        If RegistryVariable IsNot Nothing Then
            WhatToOrder = Convert.ToString(RegistryVariable.GetValue("disk"))
            RegistryVariable.Close()
        End If
        ' The ID is taken from Label3 as shown, not recomputed.
        System.Diagnostics.Process.Start("mailto:orders@mail.example?subject=Drive Director&body=Ваш компьютер ID:" + Label3.Text + vbNewLine + vbNewLine + "Пожалуйста, укажите тип и номер ПИН требуемой иллюстрации к " + WhatToOrder + ":")

    End Sub

End Class
