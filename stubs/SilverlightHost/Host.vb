' Stand-in for the Silverlight plug-in: it starts the application and passes on clicks, read one
' element name a line from standard input. After each click it prints the names of the elements
' that are Collapsed, since nothing is drawn.

Public Module Host

    Public Sub Main()
        Dim app As New SilverlightApplication6.App()
        app.RaiseStartup()
        Dim page = CType(app.RootVisual, FrameworkElement)
        PrintCollapsed(page)
        Dim line = Console.ReadLine()
        While line IsNot Nothing
            Dim element = CType(page.FindName(line), UIElement)
            If element Is Nothing Then
                Console.WriteLine("no element named " & line)
            Else
                element.RaiseMouseLeftButtonDown()
                PrintCollapsed(page)
            End If
            line = Console.ReadLine()
        End While
    End Sub

    Private Sub PrintCollapsed(ByVal root As UIElement)
        Dim names As New List(Of String)
        Collect(root, names)
        Console.WriteLine("Collapsed: " & String.Join(" ", names))
    End Sub

    Private Sub Collect(ByVal element As UIElement, ByVal names As List(Of String))
        If element.Visibility = Visibility.Collapsed Then names.Add(CType(element, FrameworkElement).Name)
        If TypeOf element Is UserControl Then Collect(CType(element, UserControl).Content, names)
        If TypeOf element Is Canvas Then
            For Each child In CType(element, Canvas).Children
                Collect(child, names)
            Next
        End If
    End Sub

End Module
