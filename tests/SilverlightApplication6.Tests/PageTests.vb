''' <summary>
''' Starts the app as the host does and checks the topping elements through FindName: all five start
''' collapsed, clicking the menu buttons in turn shows each topping clicked so far while later ones
''' stay collapsed, and reset collapses them again. Each test builds a fresh page, and visibilities
''' are read in a fixed order.
''' </summary>
Public Class PageTests

    ''' <summary>
    ''' Order matters, because the menu test clicks and checks the toppings by index.
    ''' </summary>
    Private Shared ReadOnly Toppings As String() = {"ebiten", "yasaiten", "tamago", "jakoten", "agemaki"}

    Private Shared Function StartPage() As Page
        Dim app As New App()
        app.RaiseStartup()
        Return Assert.IsType(Of Page)(app.RootVisual)
    End Function

    Private Shared Function Visibilities(ByVal page As Page) As Visibility()
        Return Toppings.Select(Function(name) CType(page.FindName(name), UIElement).Visibility).ToArray()
    End Function

    <Fact>
    Public Sub StartupShowsPlainUdonWithEveryFieldBound()
        Dim page = StartPage()
        ' Declared non-public instance properties are treated as the page's named fields, and each
        ' must hold an element of its type whose Name matches.
        Dim fields = GetType(Page).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
        Assert.Equal(3144, fields.Length)
        For Each field In fields
            Dim element = field.GetValue(page)
            Assert.IsAssignableFrom(field.PropertyType, element)
            Assert.Equal(field.Name, CType(element, FrameworkElement).Name)
        Next
        Assert.All(Visibilities(page), Sub(v) Assert.Equal(Visibility.Collapsed, v))
    End Sub

    <Fact>
    Public Sub EachMenuButtonAddsItsToppingOnly()
        Dim page = StartPage()
        For i = 0 To Toppings.Length - 1
            CType(page.FindName("menu_" & Toppings(i)), UIElement).RaiseMouseLeftButtonDown()
            Dim shown = Visibilities(page)
            Assert.All(shown.Take(i + 1), Sub(v) Assert.Equal(Visibility.Visible, v))
            Assert.All(shown.Skip(i + 1), Sub(v) Assert.Equal(Visibility.Collapsed, v))
        Next
    End Sub

    <Fact>
    Public Sub ResetTakesEveryToppingOff()
        Dim page = StartPage()
        CType(page.FindName("menu_ebiten"), UIElement).RaiseMouseLeftButtonDown()
        CType(page.FindName("menu_agemaki"), UIElement).RaiseMouseLeftButtonDown()
        CType(page.FindName("menu_reset"), UIElement).RaiseMouseLeftButtonDown()
        Assert.All(Visibilities(page), Sub(v) Assert.Equal(Visibility.Collapsed, v))
    End Sub

End Class
