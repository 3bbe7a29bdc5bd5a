' Stand-in for DevComponents DotNetBar, a commercial control library that no registry serves:
' each class the project names, on the nearest Windows Forms class, with nothing of its own.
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
