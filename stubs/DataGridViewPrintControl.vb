' Stand-in for Teroid's DataGridViewPrintControl, which no registry serves: a Print button that
' prints the grid it is handed to the default printer.
Namespace Teroid.DataGridViewPrintControl
    Public Class DataGridViewPrintControl
        Inherits UserControl

        Private WithEvents PrintButton As New Button With {.Text = "Print", .Location = New Point(12, 12)}
        Private WithEvents Document As New Printing.PrintDocument
        Private ReadOnly TextFont As New Font(FontFamily.GenericSansSerif, 7)
        Private NextRow As Integer

        Public Property DataGridView As DataGridView

        Public Sub New()
            Controls.Add(PrintButton)
        End Sub

        Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintButton.Click
            NextRow = 0
            Document.Print()
        End Sub

        ' Each page: the form's title, the column headers, then as many records as fit.
        Private Sub Document_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles Document.PrintPage
            Dim y As Single = Area(e).Top
            Using bold As New Font(TextFont, FontStyle.Bold)
                e.Graphics.DrawString(ParentForm.Text, bold, Brushes.Black, Area(e).Left, y)
                y += 2 * bold.GetHeight(e.Graphics)
                PrintLine(e, (From column As DataGridViewColumn In DataGridView.Columns Select column.HeaderText), bold, y)
            End Using
            Do While NextRow < DataGridView.Rows.Count AndAlso y + TextFont.GetHeight(e.Graphics) <= Area(e).Bottom
                If Not DataGridView.Rows(NextRow).IsNewRow Then PrintLine(e, (From cell As DataGridViewCell In DataGridView.Rows(NextRow).Cells Select cell.FormattedValue), TextFont, y)
                NextRow += 1
            Loop
            e.HasMorePages = NextRow < DataGridView.Rows.Count
        End Sub

        ' The margins in the unit that Mono's printing draws in, the point; they are given in
        ' hundredths of an inch.
        Private Function Area(ByVal e As Printing.PrintPageEventArgs) As RectangleF
            Return New RectangleF(e.MarginBounds.X * 0.72F, e.MarginBounds.Y * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        End Function

        Private Sub PrintLine(ByVal e As Printing.PrintPageEventArgs, ByVal texts As IEnumerable(Of Object), ByVal font As Font, ByRef y As Single)
            Dim width As Single = Area(e).Width / DataGridView.Columns.Count
            Dim x As Single = Area(e).Left
            For Each text As Object In texts
                e.Graphics.DrawString(CStr(text), font, Brushes.Black, x, y)
                x += width
            Next
            y += font.GetHeight(e.Graphics)
        End Sub
    End Class
End Namespace
