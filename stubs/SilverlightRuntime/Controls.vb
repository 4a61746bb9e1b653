' Stand-in for the Silverlight elements that the page declares: the controls of
' System.Windows.Controls and the shapes of System.Windows.Shapes. They hold no art.
Namespace System.Windows.Controls

    Public Class UserControl
        Inherits FrameworkElement

        Public Property Content As UIElement
    End Class

    Public Class Canvas
        Inherits FrameworkElement

        Public ReadOnly Property Children As New List(Of UIElement)
    End Class

    Public Class Image
        Inherits FrameworkElement
    End Class

    Public Class TextBlock
        Inherits FrameworkElement
    End Class

End Namespace

Namespace System.Windows.Shapes

    Public Class Path
        Inherits FrameworkElement
    End Class

    Public Class Rectangle
        Inherits FrameworkElement
    End Class

    Public Class Ellipse
        Inherits FrameworkElement
    End Class

End Namespace
