' Shows a fuel log table in a grid, bound to a typed dataset that its table adapter fills when the
' form loads. A new record is built from the text boxes and passed to the adapter together with
' the derived distance and fuel use. Rows deleted in the grid are written at once, while other
' grid edits wait for the navigator's Save button, which pushes every pending change through the
' adapter manager.
Imports System.Data.OleDb
Imports System.Xml.Serialization
Imports DevComponents.DotNetBar

Public Class FuelLogForm


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every stored row into the dataset table that the grid and binding source display.
        Me.Sheet1_TableTableAdapter.Fill(Me.SMiles1DataSet.Sheet1_Table)

    End Sub

    ''' <summary>
    ''' With a handler attached, the grid does not show its default dialog when a cell value fails
    ''' to convert, so bad input is dropped without a message.
    ''' </summary>
    Private Sub DataGridView2_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewX1.DataError

    End Sub

    Private Sub DataGridView2_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles DataGridViewX1.UserDeletedRow
        ' A deletion is written to the database straight away, unlike other edits, which stay
        ' pending until Save.
        Me.Sheet1_TableTableAdapter.Update(Me.SMiles1DataSet.Sheet1_Table)
    End Sub

    Private Sub ReflectionLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub hid_textbox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridViewPrintControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The text values are converted to numbers implicitly, and non-numeric text throws
        ' InvalidCastException before the adapter is called. For example, start 1000, stop 1500
        ' and 40 liters give a distance of 500 and 100 / 500 * 40 = 8 liters per 100 km.
        Me.Sheet1_TableTableAdapter.FillWithNewRecords(Me.SMiles1DataSet.Sheet1_Table, DatesTextBox.Text, CarTextBox.Text, KM_StartTextBox.Text, KM_StopTextBox.Text, KM_StopTextBox.Text - KM_StartTextBox.Text, Liters_FillupTextBox.Text, 100 / (KM_StopTextBox.Text - KM_StartTextBox.Text) * Liters_FillupTextBox.Text)
        DataGridViewX1.Update()
        Me.Close()

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub


    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sheet1_TableBindingNavigatorSaveItem.Click
        ' Validate commits the edit still open in a bound control (Mono leaves it undone, so the
        ' grid's cell is ended too), and EndEdit the row still pending (one added with the
        ' navigator), so that UpdateAll also saves them.
        Me.Validate()
        Me.DataGridViewX1.EndEdit()
        Me.Sheet1_TableBindingSource.EndEdit()
        ' Writes the table's inserts, updates and deletes back to the database in one pass.
        Me.TableAdapterManager.UpdateAll(Me.SMiles1DataSet)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim a, s, ext As String
        ' Sends the current grid contents to the export control's print output.
        DataGridViewExportControl1.ExportToPrint(Me.DataGridViewX1, "a", a, ext, s)
    End Sub

    Private Sub DatesTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub KM_StartTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub L_P_100KMTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Record_NumberLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Record_NumberTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripTextBox1_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabControlPanel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
