Imports Mono.Data.Sqlite

''' <summary>
''' Reads and writes Sheet1_Table in SMiles1.db, the SQLite file in the program's folder, which
''' stands in for the Access database; the file and its table are made on first use.
''' </summary>
Public Class SheetTableAdapter
    Inherits System.ComponentModel.Component

    Private Function Open() As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SMiles1.db"))
        connection.Open()
        Using create As New SqliteCommand("CREATE TABLE IF NOT EXISTS Sheet1_Table (Record_Number INTEGER PRIMARY KEY AUTOINCREMENT, Dates TEXT, Car TEXT, KM_Start REAL, KM_Stop REAL, KM_Total REAL, Liters_Fillup REAL, L_P_100KM REAL)", connection)
            create.ExecuteNonQuery()
        End Using
        Return connection
    End Function

    Public Sub Fill(ByVal table As DataTable)
        Using connection As SqliteConnection = Open(), adapter As New SqliteDataAdapter("SELECT * FROM Sheet1_Table", connection)
            adapter.Fill(table)
        End Using
    End Sub

    ''' <summary>Stores the rows added, changed and deleted in the table.</summary>
    Public Sub Update(ByVal table As DataTable)
        Using connection As SqliteConnection = Open(), adapter As New SqliteDataAdapter("SELECT * FROM Sheet1_Table", connection), builder As New SqliteCommandBuilder(adapter)
            ' An added row takes the number that the database gave it, so that it can be changed later.
            AddHandler adapter.RowUpdated, Sub(sender, e)
                                               If e.StatementType = StatementType.Insert Then
                                                   Using lastId As New SqliteCommand("SELECT last_insert_rowid()", connection)
                                                       e.Row("Record_Number") = lastId.ExecuteScalar()
                                                   End Using
                                               End If
                                           End Sub
            adapter.Update(table)
        End Using
    End Sub

    ''' <summary>Stores one new record, then fills the table with all records.</summary>
    Public Sub FillWithNewRecords(ByVal table As DataTable, ByVal dates As String, ByVal car As String, ByVal kmStart As Double, ByVal kmStop As Double, ByVal kmTotal As Double, ByVal liters As Double, ByVal lp100km As Double)
        Using connection As SqliteConnection = Open(), insert As New SqliteCommand("INSERT INTO Sheet1_Table (Dates, Car, KM_Start, KM_Stop, KM_Total, Liters_Fillup, L_P_100KM) VALUES (@Dates, @Car, @KM_Start, @KM_Stop, @KM_Total, @Liters_Fillup, @L_P_100KM)", connection)
            insert.Parameters.AddWithValue("@Dates", dates)
            insert.Parameters.AddWithValue("@Car", car)
            insert.Parameters.AddWithValue("@KM_Start", kmStart)
            insert.Parameters.AddWithValue("@KM_Stop", kmStop)
            insert.Parameters.AddWithValue("@KM_Total", kmTotal)
            insert.Parameters.AddWithValue("@Liters_Fillup", liters)
            insert.Parameters.AddWithValue("@L_P_100KM", lp100km)
            insert.ExecuteNonQuery()
        End Using
        Fill(table)
    End Sub
End Class
