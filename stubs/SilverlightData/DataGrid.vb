' Stand-in for Silverlight's DataGrid (assembly System.Windows.Controls.Data): an empty grid.
Namespace System.Windows.Controls

    Public Class DataGrid
        Inherits FrameworkElement
    End Class

End Namespace
