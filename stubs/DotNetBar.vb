' Stand-in for DevComponents DotNetBar, a commercial control library that no registry serves:
' each class the project names, on the nearest Windows Forms class.
Namespace DevComponents.DotNetBar
    Public Class Office2007Form
        Inherits Form
    End Class

    Public Class TabControl
        Inherits System.Windows.Forms.TabControl
    End Class

    Public Class TabControlPanel
        Inherits TabPage
    End Class

    Public Class TabItem
        Inherits System.ComponentModel.Component

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class DataGridViewX
        Inherits DataGridView

        ' Mono's grid deletes the selected rows on the Delete key without raising UserDeletedRow,
        ' which the program stores the deletion on; this raises it, as the grid does on Windows.
        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            Dim rows As New List(Of DataGridViewRow)(SelectedRows.Cast(Of DataGridViewRow)())
            Dim processed As Boolean = MyBase.ProcessDataGridViewKey(e)
            If processed AndAlso e.KeyCode = Keys.Delete Then
                For Each row As DataGridViewRow In rows
                    OnUserDeletedRow(New DataGridViewRowEventArgs(row))
                Next
            End If
            Return processed
        End Function
    End Class

    Public Class ReflectionLabel
        Inherits Label
    End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    Public Class MonthCalendarAdv
        Inherits MonthCalendar
    End Class
End Namespace
