''' <summary>
''' The program's region: the format of the times and sizes its windows show.
''' </summary>
Public Class RegionForm

    Private Sub RegionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The regions of the program's texts, English and Russian
        RegionComboTree.Nodes.Clear()
        ' Only these two cultures are offered, each shown by its native name. The one whose name
        ' matches the thread's current culture starts selected, and none is selected when it
        ' matches neither.
        For Each Name As String In New String() {"en-US", "ru-RU"}
            Dim Node As New DevComponents.AdvTree.Node(New Globalization.CultureInfo(Name).NativeName) With {.Tag = Name}
            RegionComboTree.Nodes.Add(Node)
            If Name = Threading.Thread.CurrentThread.CurrentCulture.Name Then RegionComboTree.SelectedNode = Node
        Next
    End Sub

    Private Sub OKButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButtonX.Click
        If RegionComboTree.SelectedNode IsNot Nothing Then
            ' The node's Tag holds the culture name. The choice goes to the resource strings and
            ' to the thread's formatting and UI cultures, so later texts, dates and numbers on
            ' this thread follow it.
            Dim Culture As New Globalization.CultureInfo(CStr(RegionComboTree.SelectedNode.Tag))
            Global.Resources.LocalizedStrings.Culture = Culture
            Threading.Thread.CurrentThread.CurrentCulture = Culture
            Threading.Thread.CurrentThread.CurrentUICulture = Culture
        End If
        Me.Close()
    End Sub

    Private Sub CancelButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButtonX.Click
        Me.Close()
    End Sub
End Class
