' Stand-in for Teroid's DataGridViewPrintControl, which no registry serves.
Namespace Teroid.DataGridViewPrintControl
    Public Class DataGridViewPrintControl
        Inherits UserControl
    End Class
End Namespace
