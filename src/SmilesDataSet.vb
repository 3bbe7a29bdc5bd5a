''' <summary>
''' The fuel records as the form binds them: the table Sheet1_Table, one row per fill-up.
''' </summary>
Public Class SmilesDataSet
    Inherits DataSet

    Public ReadOnly Sheet1_Table As New DataTable("Sheet1_Table")

    Public Sub New()
        ' Rows added in the form get negative numbers until the database gives them theirs.
        Dim key As DataColumn = Sheet1_Table.Columns.Add("Record_Number", GetType(Integer))
        key.AutoIncrement = True
        key.AutoIncrementSeed = -1
        key.AutoIncrementStep = -1
        Sheet1_Table.PrimaryKey = {key}
        Sheet1_Table.Columns.Add("Dates", GetType(String))
        Sheet1_Table.Columns.Add("Car", GetType(String))
        For Each name As String In {"KM_Start", "KM_Stop", "KM_Total", "Liters_Fillup", "L_P_100KM"}
            Sheet1_Table.Columns.Add(name, GetType(Double))
        Next
        Tables.Add(Sheet1_Table)
    End Sub
End Class
