Imports System.Windows.Forms
Imports System.Data
Imports System.Diagnostics
Imports System.Management
Public Class RegisterForm1

    Private Sub OrderButtonX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OrderButtonX.Click
        Dim RegistryVariable As Microsoft.Win32.RegistryKey
        Dim WhatToOrder As String
        RegistryVariable = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Drive Director", True)
        If RegistryVariable IsNot Nothing Then
            ' A missing "disk" value converts to an empty string.
            WhatToOrder = Convert.ToString(RegistryVariable.GetValue("disk"))
            RegistryVariable.Close()
        End If
        ' The mail body takes the computer ID from Label3. If the registry key is absent,
        ' WhatToOrder stays Nothing and adds no text.
        System.Diagnostics.Process.Start("mailto:orders@mail.example?subject=Drive Director&body=Ваш компьютер ID:" + Label3.Text + vbNewLine + vbNewLine + "Пожалуйста, укажите тип и номер ПИН требуемой иллюстрации к " + WhatToOrder + ":")

    End Sub

End Class
