' Loads the page's XAML layout, binds each named element to its WithEvents member, and then reacts
' to left mouse presses on six menu elements. Five of the menu handlers each make one matching
' element visible, while menu_reset collapses all five again. The visibility of ebiten, yasaiten,
' tamago, jakoten and agemaki is therefore the only state the handlers share. The constructor must
' call InitializeComponent before any input arrives, because the Handles clauses attach only once
' the members hold their elements.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

#Region "Automatically generated code. Do not modify."
    ''' <summary>
    ''' Each member in this region receives its element by name match in InitializeComponent.
    ''' FindName gives Nothing when the XAML has no element of that name, so renaming a member here
    ''' or in the markup alone leaves it unbound, and any Handles clause on it never fires.
    ''' </summary>
    Friend WithEvents Line_12 As System.Windows.Shapes.Path
    Friend WithEvents Line_13 As System.Windows.Shapes.Path
    Friend WithEvents Line_14 As System.Windows.Shapes.Path
    Friend WithEvents Line_15 As System.Windows.Shapes.Path
    Friend WithEvents Line_16 As System.Windows.Shapes.Path
    Friend WithEvents Line_17 As System.Windows.Shapes.Path
    Friend WithEvents Line_18 As System.Windows.Shapes.Path
    Friend WithEvents Path_7 As System.Windows.Shapes.Path
    Friend WithEvents Group_4 As System.Windows.Controls.Canvas
    Friend WithEvents Path_8 As System.Windows.Shapes.Path
    Friend WithEvents Path_9 As System.Windows.Shapes.Path
    Friend WithEvents Path_10 As System.Windows.Shapes.Path
    Friend WithEvents Path_11 As System.Windows.Shapes.Path
    Friend WithEvents Path_13 As System.Windows.Shapes.Path
    Friend WithEvents Path_21 As System.Windows.Shapes.Path
    Friend WithEvents Path_22 As System.Windows.Shapes.Path
    Friend WithEvents Layer_1_Copy2 As System.Windows.Controls.Canvas
    Friend WithEvents Group3 As System.Windows.Controls.Canvas
    Friend WithEvents Group_5 As System.Windows.Controls.Canvas
    Friend WithEvents Rectangle2 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path3 As System.Windows.Shapes.Path
    Friend WithEvents Path_23 As System.Windows.Shapes.Path
    Friend WithEvents Group_6 As System.Windows.Controls.Canvas
    Friend WithEvents Line2 As System.Windows.Shapes.Path
    Friend WithEvents Line_19 As System.Windows.Shapes.Path
    Friend WithEvents Line_20 As System.Windows.Shapes.Path
    Friend WithEvents Line_21 As System.Windows.Shapes.Path
    Friend WithEvents Line_22 As System.Windows.Shapes.Path
    Friend WithEvents Line_23 As System.Windows.Shapes.Path
    Friend WithEvents Line_24 As System.Windows.Shapes.Path
    Friend WithEvents Line_25 As System.Windows.Shapes.Path
    Friend WithEvents Line_26 As System.Windows.Shapes.Path
    Friend WithEvents Line_27 As System.Windows.Shapes.Path
    Friend WithEvents Path_24 As System.Windows.Shapes.Path
    Friend WithEvents Group_7 As System.Windows.Controls.Canvas
    Friend WithEvents Path_25 As System.Windows.Shapes.Path
    Friend WithEvents Path_26 As System.Windows.Shapes.Path
    Friend WithEvents Path_27 As System.Windows.Shapes.Path
    Friend WithEvents Path_28 As System.Windows.Shapes.Path
    Friend WithEvents Path_29 As System.Windows.Shapes.Path
    Friend WithEvents Path_30 As System.Windows.Shapes.Path
    Friend WithEvents Path_31 As System.Windows.Shapes.Path
    Friend WithEvents Layer_1_Copy3 As System.Windows.Controls.Canvas
    Friend WithEvents Group4 As System.Windows.Controls.Canvas
    Friend WithEvents Group_8 As System.Windows.Controls.Canvas
    Friend WithEvents Rectangle3 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path4 As System.Windows.Shapes.Path
    Friend WithEvents Path_32 As System.Windows.Shapes.Path
    Friend WithEvents Group_9 As System.Windows.Controls.Canvas
    Friend WithEvents Line3 As System.Windows.Shapes.Path
    Friend WithEvents Line_28 As System.Windows.Shapes.Path
    Friend WithEvents Line_29 As System.Windows.Shapes.Path
    Friend WithEvents Line_30 As System.Windows.Shapes.Path
    Friend WithEvents Line_31 As System.Windows.Shapes.Path
    Friend WithEvents Line_32 As System.Windows.Shapes.Path
    Friend WithEvents Line_33 As System.Windows.Shapes.Path
    Friend WithEvents Line_34 As System.Windows.Shapes.Path
    Friend WithEvents Line_35 As System.Windows.Shapes.Path
    Friend WithEvents Line_36 As System.Windows.Shapes.Path
    Friend WithEvents Path_33 As System.Windows.Shapes.Path
    Friend WithEvents Group_10 As System.Windows.Controls.Canvas
    Friend WithEvents Path_34 As System.Windows.Shapes.Path
    Friend WithEvents Path_35 As System.Windows.Shapes.Path
    Friend WithEvents Path_36 As System.Windows.Shapes.Path
    Friend WithEvents Path_37 As System.Windows.Shapes.Path
    Friend WithEvents Path_38 As System.Windows.Shapes.Path
    Friend WithEvents Path_39 As System.Windows.Shapes.Path
    Friend WithEvents Path_40 As System.Windows.Shapes.Path
    Friend WithEvents Layer_1_Copy4 As System.Windows.Controls.Canvas
    Friend WithEvents Group5 As System.Windows.Controls.Canvas
    Friend WithEvents Group_11 As System.Windows.Controls.Canvas
    Friend WithEvents Rectangle4 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path5 As System.Windows.Shapes.Path
    Friend WithEvents Path_41 As System.Windows.Shapes.Path
    Friend WithEvents Group_12 As System.Windows.Controls.Canvas
    Friend WithEvents Line4 As System.Windows.Shapes.Path
    Friend WithEvents Line_37 As System.Windows.Shapes.Path
    Friend WithEvents Line_38 As System.Windows.Shapes.Path
    Friend WithEvents Line_39 As System.Windows.Shapes.Path
    Friend WithEvents Line_40 As System.Windows.Shapes.Path
#End Region

    ''' <summary>
    ''' Runs the XAML load and the name binding before anything else. Until InitializeComponent
    ''' returns, the WithEvents members are Nothing, so none of the click handlers below can be
    ''' attached or fire.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Loads Page.xaml and gives every WithEvents field the element of the same name, so that
    ''' Handles clauses bind.
    ''' </summary>
    Public Sub InitializeComponent()
        Application.LoadComponent(Me, New Uri("/SilverlightApplication6;component/Page.xaml", UriKind.Relative))
        For Each field In GetType(Page).GetProperties(System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly)
            field.SetValue(Me, FindName(field.Name))
        Next
    End Sub

    ''' <summary>
    ''' Handles a press on menu_ebiten by showing ebiten. Repeated presses leave it Visible, and
    ''' only menu_reset collapses it again.
    ''' </summary>
    Private Sub menu_ebiten_MouseLeftButtonDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles menu_ebiten.MouseLeftButtonDown
        ebiten.Visibility = Visibility.Visible
    End Sub

    ''' <summary>
    ''' Same pattern for yasaiten. Showing one element never touches the other four, so any
    ''' combination of the five can be visible at once.
    ''' </summary>
    Private Sub menu_yasaiten_MouseLeftButtonDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles menu_yasaiten.MouseLeftButtonDown
        yasaiten.Visibility = Visibility.Visible
    End Sub

    ''' <summary>
    ''' Shows tamago without touching the rest, and it stays shown until menu_reset runs.
    ''' </summary>
    Private Sub menu_tamago_MouseLeftButtonDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles menu_tamago.MouseLeftButtonDown
        tamago.Visibility = Visibility.Visible
    End Sub

    ''' <summary>
    ''' Shows jakoten. A press while it is already visible changes nothing.
    ''' </summary>
    Private Sub menu_jakoten_MouseLeftButtonDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles menu_jakoten.MouseLeftButtonDown
        jakoten.Visibility = Visibility.Visible
    End Sub

    ''' <summary>
    ''' Shows agemaki, the last of the five elements that menu_reset later collapses.
    ''' </summary>
    Private Sub menu_agemaki_MouseLeftButtonDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles menu_agemaki.MouseLeftButtonDown
        agemaki.Visibility = Visibility.Visible
    End Sub

    ''' <summary>
    ''' Undoes all five show handlers in one press. Collapsed removes each element from layout as
    ''' well as from view. Pressing reset when nothing is shown is harmless, because each line just
    ''' reassigns Collapsed.
    ''' </summary>
    Private Sub menu_reset_MouseLeftButtonDown(ByVal sender As Object, ByVal e As System.Windows.Input.MouseButtonEventArgs) Handles menu_reset.MouseLeftButtonDown
        ebiten.Visibility = Visibility.Collapsed
        yasaiten.Visibility = Visibility.Collapsed
        tamago.Visibility = Visibility.Collapsed
        jakoten.Visibility = Visibility.Collapsed
        ' Any new element that gets a show handler above must also be collapsed here, or reset
        ' will leave it on screen.
        agemaki.Visibility = Visibility.Collapsed
    End Sub

End Class
