Imports Mono.Data.Sqlite

''' <summary>
''' The jobs, run through FuelLogForm as the program joins it, on SMiles1.db beside the tests.
''' One class, so that the tests, which share the database file, run one after another.
''' </summary>
Public Class FuelLogFormTests
    Private ReadOnly Database As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SMiles1.db")

    Public Sub New()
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
        Application.DoEvents()
        Return form
    End Function

    Private Sub Store(ByVal ParamArray cars As String())
        Dim adapter As New SheetTableAdapter
        For Each car As String In cars
            adapter.FillWithNewRecords(New DataTable, "2026-01-05", car, 1000, 1500, 500, 40, 8)
        Next
    End Sub

    <Fact>
    Public Sub StartLoadsEveryStoredRecord()
        Store("Golf", "Polo")
        Using form As FuelLogForm = Start()
            Assert.Equal({"Golf", "Polo"}, From row As DataRow In form.SMiles1DataSet.Sheet1_Table.Rows Select row("Car"))
        End Using
    End Sub
End Class
