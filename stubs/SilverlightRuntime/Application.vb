' Stand-in for Silverlight's System.Windows.Application: the Startup event, the root visual and
' LoadComponent, which builds the element tree of an embedded XAML resource. It renders nothing.
Namespace System.Windows

    Public Delegate Sub StartupEventHandler(ByVal sender As Object, ByVal e As StartupEventArgs)

    Public Class StartupEventArgs
        Inherits EventArgs
    End Class

    Public Class Application
        Private Const XamlNamespace As String = "http://schemas.microsoft.com/winfx/2006/xaml"

        Public Property RootVisual As UIElement

        Public Event Startup As StartupEventHandler

        ''' <summary>Raises Startup, as the plug-in does once the application is loaded.</summary>
        Public Sub RaiseStartup()
            RaiseEvent Startup(Me, New StartupEventArgs())
        End Sub

        ''' <summary>
        ''' Loads "/Assembly;component/Path" from that assembly's resources into component: the root
        ''' tag's attributes and children go to component itself, and every x:Name is registered so
        ''' that component.FindName finds it.
        ''' </summary>
        Public Shared Sub LoadComponent(ByVal component As Object, ByVal resourceLocator As Uri)
            Dim parts = resourceLocator.OriginalString.TrimStart("/"c).Split(New String() {";component/"}, StringSplitOptions.None)
            Using stream = Reflection.Assembly.Load(parts(0)).GetManifestResourceStream(parts(1))
                Dim root = CType(component, FrameworkElement)
                root.NameScope = New Dictionary(Of String, FrameworkElement)
                Build(XElement.Load(stream), root, root.NameScope)
            End Using
        End Sub

        Private Shared Sub Build(ByVal xaml As XElement, ByVal element As FrameworkElement, ByVal names As Dictionary(Of String, FrameworkElement))
            For Each attribute In xaml.Attributes()
                If attribute.IsNamespaceDeclaration OrElse attribute.Name.LocalName = "Class" Then Continue For
                If attribute.Name = XName.Get("Name", XamlNamespace) Then
                    element.Name = attribute.Value
                    names.Add(attribute.Value, element)
                Else
                    Dim target = element.GetType().GetProperty(attribute.Name.LocalName)
                    target.SetValue(element, If(target.PropertyType.IsEnum, [Enum].Parse(target.PropertyType, attribute.Value), attribute.Value))
                End If
            Next
            For Each childXaml In xaml.Elements()
                Dim child = CType(Activator.CreateInstance(ElementType(childXaml.Name)), FrameworkElement)
                Build(childXaml, child, names)
                If TypeOf element Is Controls.Canvas Then
                    CType(element, Controls.Canvas).Children.Add(child)
                Else
                    CType(element, Controls.UserControl).Content = child
                End If
            Next
        End Sub

        ''' <summary>
        ''' A tag in a "clr-namespace:N;assembly=A" namespace names type N.tag of assembly A; any other
        ''' tag names an element type of this assembly.
        ''' </summary>
        Private Shared Function ElementType(ByVal tag As XName) As Type
            If tag.NamespaceName.StartsWith("clr-namespace:") Then
                Dim parts = tag.NamespaceName.Substring("clr-namespace:".Length).Split(New String() {";assembly="}, StringSplitOptions.None)
                Return Reflection.Assembly.Load(parts(1)).GetType(parts(0) & "." & tag.LocalName, True)
            End If
            Return GetType(UIElement).Assembly.GetTypes().Single(Function(t) t.Name = tag.LocalName AndAlso GetType(UIElement).IsAssignableFrom(t))
        End Function
    End Class

End Namespace
