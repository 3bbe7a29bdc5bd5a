' Stand-in for Teroid's DataGridViewExportControl, which no registry serves: it writes a grid
' as comma-separated text, the one export that the program calls.
Namespace Teroid.DataGridViewExportControl
    Public Class DataGridViewExportControl
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Writes the column headers, then one line per row (not the new row), to name & ".csv" in
        ''' the current folder; hands back that path, the extension and the text written.
        ''' </summary>
        Public Function ExportToPrint(ByVal grid As DataGridView, ByVal name As String, ByRef path As String, ByRef ext As String, ByRef text As String) As String
            Dim lines As New List(Of String)
            lines.Add(String.Join(",", From column As DataGridViewColumn In grid.Columns Select column.HeaderText))
            For Each row As DataGridViewRow In grid.Rows
                If Not row.IsNewRow Then lines.Add(String.Join(",", From cell As DataGridViewCell In row.Cells Select cell.FormattedValue))
            Next
            ext = ".csv"
            path = IO.Path.GetFullPath(name & ext)
            text = String.Join(Environment.NewLine, lines) & Environment.NewLine
            IO.File.WriteAllText(path, text)
            Return path
        End Function
    End Class
End Namespace
