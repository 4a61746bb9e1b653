' Stand-in for Silverlight's System.Windows.UIElement and FrameworkElement: visibility, the left
' mouse button event and names. Nothing is drawn or laid out.
Namespace System.Windows

    Public Enum Visibility
        Visible
        Collapsed
    End Enum

    Public Class UIElement
        Public Property Visibility As Visibility

        Public Event MouseLeftButtonDown As Input.MouseButtonEventHandler

        ''' <summary>Clicks the element: raises MouseLeftButtonDown on it, as the plug-in does.</summary>
        Public Sub RaiseMouseLeftButtonDown()
            RaiseEvent MouseLeftButtonDown(Me, New Input.MouseButtonEventArgs())
        End Sub
    End Class

    Public Class FrameworkElement
        Inherits UIElement

        Public Property Name As String

        ''' <summary>The names that LoadComponent registered with this element, if it loaded one.</summary>
        Friend NameScope As Dictionary(Of String, FrameworkElement)

        Public Function FindName(ByVal name As String) As Object
            Dim found As FrameworkElement = Nothing
            If NameScope IsNot Nothing Then NameScope.TryGetValue(name, found)
            Return found
        End Function
    End Class

End Namespace

' Stand-in for Silverlight's System.Windows.Input mouse button event.
Namespace System.Windows.Input

    Public Delegate Sub MouseButtonEventHandler(ByVal sender As Object, ByVal e As MouseButtonEventArgs)

    Public Class MouseButtonEventArgs
        Inherits EventArgs
    End Class

End Namespace
