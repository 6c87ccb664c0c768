Imports DevComponents.DotNetBar

''' <summary>
''' The look of the program's windows, open and new.
''' </summary>
Public Class StyleForm

    Private Sub StyleForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StyleComboTree.Nodes.Clear()
        For Each Name As String In [Enum].GetNames(GetType(eStyle))
            Dim Node As New DevComponents.AdvTree.Node(Name)
            StyleComboTree.Nodes.Add(Node)
            If Name = StyleManager.Style.ToString Then StyleComboTree.SelectedNode = Node
        Next
    End Sub

    Private Sub OKButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OKButtonX.Click
        ' The node text is an eStyle name taken from the load, so Enum.Parse turns it back into
        ' the value.
        If StyleComboTree.SelectedNode IsNot Nothing Then StyleManager.Style = [Enum].Parse(GetType(eStyle), StyleComboTree.SelectedNode.Text)
        Me.Close()
    End Sub

    Private Sub CancelButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButtonX.Click
        Me.Close()
    End Sub
End Class
