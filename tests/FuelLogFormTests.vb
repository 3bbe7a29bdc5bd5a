Imports Mono.Data.Sqlite

''' <summary>
''' The jobs, run through FuelLogForm as the program joins it, on SMiles1.db beside the tests.
''' One class, so that the tests, which share the database file, run one after another.
''' </summary>
Public Class FuelLogFormTests
    ''' <summary>
    ''' Each test starts from a missing SMiles1.db, seeds records through SheetTableAdapter, opens
    ''' FuelLogForm, drives its controls as a user would, and then reads the database back with its
    ''' own connection. Store and the form share the one file beside the tests. The file is deleted
    ''' in the constructor, which runs before every test, so each test starts with an empty table
    ''' that SheetTableAdapter creates again when it first opens the file.
    ''' </summary>
    Private ReadOnly Database As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SMiles1.db")

    Public Sub New()
        ' Deleting a file that is not there raises no error, so the first test needs no special
        ' case.
        IO.File.Delete(Database)
    End Sub

    Private Function Query(ByVal sql As String) As DataTable
        Dim table As New DataTable
        Using connection As New SqliteConnection("Data Source=" & Database), adapter As New SqliteDataAdapter(sql, connection)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Private Function Start() As FuelLogForm
        Dim form As New FuelLogForm
        form.Show()
        ' Lets queued window messages run before a test reads or clicks the form's controls.
        Application.DoEvents()
        Return form
    End Function

    Private Sub Store(ByVal ParamArray cars As String())
        Dim adapter As New SheetTableAdapter
        For Each car As String In cars
            ' Each call inserts one row on its own connection and fills a throwaway table. The
            ' values give KM_Total 500 and 8 L/100 km (40 / 500 × 100), which the export and print
            ' tests expect.
            adapter.FillWithNewRecords(New DataTable, "2026-01-05", car, 1000, 1500, 500, 40, 8)
        Next
    End Sub

    <Fact>
    Public Sub StartLoadsEveryStoredRecord()
        Store("Golf", "Polo")
        Using form As FuelLogForm = Start()
            ' Rows come back in insertion order with Record_Number 1 and 2. A grid count of 2
            ' shows that the grid adds no empty new row.
            Assert.Equal({"Golf", "Polo"}, From row As DataRow In form.SMiles1DataSet.Sheet1_Table.Rows Select row("Car"))
            Assert.Equal(2, form.DataGridViewX1.Rows.Count)
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("Polo", form.CarTextBox.Text)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal("Golf", form.CarTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddStoresTheRecordWithDistanceAndConsumption()
        Dim form As FuelLogForm = Start()
        form.TabControl1.SelectedTab = form.TabControlPanel2
        form.DatesTextBox.Text = "2026-01-05"
        form.CarTextBox.Text = "Golf"
        form.KM_StartTextBox.Text = "1000"
        form.KM_StopTextBox.Text = "1500"
        form.Liters_FillupTextBox.Text = "40"
        form.Button2.PerformClick()
        Assert.True(form.IsDisposed)
        ' Skip(1) drops Record_Number. The stored total of 500 is 1500 − 1000, and the consumption
        ' of 8 is 40 / 500 × 100. The REAL values print without decimals.
        Assert.Equal({"2026-01-05", "Golf", "1000", "1500", "500", "40", "8"}, Query("SELECT * FROM Sheet1_Table").Rows(0).ItemArray.Skip(1).Select(Function(value) value.ToString()))
    End Sub

    <Fact>
    Public Sub AddWithNonNumericKmStoresNothing()
        Using form As FuelLogForm = Start()
            form.TabControl1.SelectedTab = form.TabControlPanel2
            form.KM_StartTextBox.Text = "abc"
            form.KM_StopTextBox.Text = "1500"
            ' The text "abc" cannot be converted, so the click throws before anything reaches the
            ' database, and the later count stays 0.
            Assert.Throws(Of InvalidCastException)(Sub() form.Button2.PerformClick())
        End Using
        Assert.Equal(0, Query("SELECT * FROM Sheet1_Table").Rows.Count)
    End Sub

    Private Sub Type(ByVal grid As DataGridView, ByVal row As Integer, ByVal text As String)
        ' Column 2 is Car, after Record_Number and Dates.
        grid.CurrentCell = grid.Rows(row).Cells(2)
        grid.BeginEdit(True)
        ' The text stays in the editor. The next click has to commit it for the save to see it.
        grid.EditingControl.Text = text
    End Sub

    <Fact>
    Public Sub SaveStoresChangedAndAddedRows()
        Store("Golf")
        Using form As FuelLogForm = Start()
            Type(form.DataGridViewX1, 0, "Audi")
            form.BindingNavigatorAddNewItem.PerformClick()
            Type(form.DataGridViewX1, 1, "Fiat")
            ' The added row starts at −1 from the dataset's seed. RowUpdated replaces that with
            ' last_insert_rowid, so the later UPDATE finds the row by its real key.
            form.Sheet1_TableBindingNavigatorSaveItem.PerformClick()
            ' The added row took its number from the database, so a second change to it saves too.
            Type(form.DataGridViewX1, 1, "Seat")
            form.Sheet1_TableBindingNavigatorSaveItem.PerformClick()
        End Using
        Assert.Equal({"Audi", "Seat"}, From row As DataRow In Query("SELECT Car FROM Sheet1_Table").Rows Select row("Car"))
    End Sub

    <Fact>
    Public Sub DeleteKeyRemovesTheRecordAtOnce()
        Store("Golf", "Polo")
        Using form As FuelLogForm = Start()
            form.DataGridViewX1.Rows(0).Selected = True
            ' The Delete key as the grid gets it from the keyboard (SendKeys needs a window manager).
            GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.DataGridViewX1, {New KeyEventArgs(Keys.Delete)})
        End Using
        ' The row is gone without Save being clicked, so the deletion is stored as soon as it
        ' happens.
        Assert.Equal({"Polo"}, From row As DataRow In Query("SELECT Car FROM Sheet1_Table").Rows Select row("Car"))
    End Sub

    <Fact>
    Public Sub ExportWritesHeadersAndEveryRecord()
        Store("Golf", "Polo")
        Using form As FuelLogForm = Start()
            form.ToolStripButton4.PerformClick()
        End Using
        ' The number column shows the database keys 1 and 2.
        Assert.Equal({"No.,Date,Car,KM start,KM stop,KM total,Liters,L/100 km", "1,2026-01-05,Golf,1000,1500,500,40,8", "2,2026-01-05,Polo,1000,1500,500,40,8"}, IO.File.ReadAllLines("a.csv"))
        IO.File.Delete("a.csv")
    End Sub

    <Fact>
    Public Sub PrintSendsEveryRecordToThePdfPrinterOnMorePages()
        ' Sixty records are more than fit on one page at the 7-point font, so the job needs a
        ' second page.
        Store(Enumerable.Range(1, 60).Select(Function(number) "Car" & number).ToArray())
        Dim folder As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        ' Files already in the PDF folder are ignored, so only the new job's output is read.
        Dim before As String() = If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder), {})
        Using form As FuelLogForm = Start()
            form.TabControl1.SelectedTab = form.TabControlPanel4
            CType(form.DataGridViewPrintControl1.Controls(0), Button).PerformClick()
        End Using
        ' CUPS hands the job to the PDF printer in the background.
        Dim text As String = ""
        ' Polls for up to 30 seconds (60 × 500 ms), converting each new PDF again until the last
        ' record appears.
        For attempt As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            For Each pdf As String In If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder, "*.pdf").Except(before), {})
                Dim reader As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.RedirectStandardOutput = True, .UseShellExecute = False})
                text = reader.StandardOutput.ReadToEnd()
            Next
            If text.Contains("Car60") Then Exit For
        Next
        ' "Car1 " with a space matches Car1 only, not Car10 through Car19.
        For Each expected As String In {"KM start", "KM stop", "KM total", "Liters", "L/100 km", "2026-01-05", "Car1 ", "1000", "1500", "Car60"}
            Assert.Contains(expected, text)
        Next
        ' pdftotext ends each page with a form feed (character 12), so two form feeds mean exactly
        ' two pages.
        Assert.Equal(2, text.Split(ChrW(12)).Length - 1)
    End Sub
End Class
