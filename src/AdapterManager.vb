''' <summary>
''' Saves the whole dataset through its table adapter.
''' </summary>
Public Class AdapterManager
    Inherits System.ComponentModel.Component

    Public Property Sheet1_TableTableAdapter As SheetTableAdapter

    Public Sub UpdateAll(ByVal dataSet As SmilesDataSet)
        Me.Sheet1_TableTableAdapter.Update(dataSet.Sheet1_Table)
    End Sub
End Class
