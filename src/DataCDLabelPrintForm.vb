Imports System.Drawing.Printing

''' <summary>
''' Prints the label text on a disc label, seen first in a print preview.
''' </summary>
Public Class DataCDLabelPrintForm

    Private Sub PreviewButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreviewButtonX.Click
        ' Mono's preview leaves its own print controller on the document; Print needs the one it had.
        Dim Controller As PrintController = LabelPrintDocument.PrintController
        LabelPrintPreviewDialog.Document = LabelPrintDocument
        LabelPrintPreviewDialog.ShowDialog(Me)
        LabelPrintDocument.PrintController = Controller
    End Sub

    Private Sub PrintButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButtonX.Click
        LabelPrintDocument.Print()
    End Sub

    ''' <summary>
    ''' Draws a 120 mm disc with its 15 mm hole and the text in its upper half. Page units are hundredths of an
    ''' inch, so 120 mm is 472.
    ''' </summary>
    Private Sub LabelPrintDocument_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles LabelPrintDocument.PrintPage
        Dim Label As New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top, 472, 472)
        e.Graphics.DrawEllipse(Pens.Black, Label)
        e.Graphics.DrawEllipse(Pens.Black, Label.Left + 207, Label.Top + 207, 59, 59)
        e.Graphics.DrawString(LabelTextBoxX.Text, New Font(FontFamily.GenericSansSerif, 16), Brushes.Black, New RectangleF(Label.Left + 60, Label.Top + 60, 352, 140))
    End Sub

    Private Sub CloseButtonX_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButtonX.Click
        Me.Close()
    End Sub
End Class
