' Holds, as one part of a partial UserControl class, named references to the page's vector shapes,
' canvases, rectangles and one image, so that other code in the class can reach those elements by
' field name. Every field is Friend, so any code in the same assembly can read or replace it.
' Every field is also WithEvents, so an event handler declared with Handles on a field is attached
' to whatever object that field currently holds. No field here has an initializer, so each stays
' Nothing until it is assigned, and using a member through an unassigned field throws a
' NullReferenceException.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Assigning a new Path to one of these fields moves any Handles-bound handlers from the old
    ''' shape to the new one, and assigning Nothing detaches them, so replacing a field also changes
    ''' which element reacts to events.
    ''' </summary>
    Friend WithEvents Path_2447 As System.Windows.Shapes.Path
    Friend WithEvents Path_2448 As System.Windows.Shapes.Path
    Friend WithEvents Path_2449 As System.Windows.Shapes.Path
    Friend WithEvents Path_2450 As System.Windows.Shapes.Path
    Friend WithEvents Path_2451 As System.Windows.Shapes.Path
    Friend WithEvents Path_2452 As System.Windows.Shapes.Path
    Friend WithEvents Path_2453 As System.Windows.Shapes.Path
    Friend WithEvents Path_2454 As System.Windows.Shapes.Path
    Friend WithEvents Path_2455 As System.Windows.Shapes.Path
    Friend WithEvents Path_2456 As System.Windows.Shapes.Path
    Friend WithEvents Path_2457 As System.Windows.Shapes.Path
    Friend WithEvents Path_2458 As System.Windows.Shapes.Path
    Friend WithEvents Path_2459 As System.Windows.Shapes.Path
    Friend WithEvents Path_2460 As System.Windows.Shapes.Path
    Friend WithEvents Path_2461 As System.Windows.Shapes.Path
    Friend WithEvents Path_2462 As System.Windows.Shapes.Path
    ''' <summary>
    ''' These Canvas fields can hold child elements, while the Path fields around them cannot.
    ''' Assigning an object of another element type to any field here fails with an
    ''' InvalidCastException.
    ''' </summary>
    Friend WithEvents Group_2463 As System.Windows.Controls.Canvas
    Friend WithEvents Group_2464 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2465 As System.Windows.Shapes.Path
    Friend WithEvents Path_2466 As System.Windows.Shapes.Path
    Friend WithEvents Path_2467 As System.Windows.Shapes.Path
    Friend WithEvents Path_2468 As System.Windows.Shapes.Path
    Friend WithEvents Path_2469 As System.Windows.Shapes.Path
    Friend WithEvents Path_2470 As System.Windows.Shapes.Path
    Friend WithEvents Path_2471 As System.Windows.Shapes.Path
    Friend WithEvents Path_2472 As System.Windows.Shapes.Path
    Friend WithEvents Path_2473 As System.Windows.Shapes.Path
    Friend WithEvents Path_2474 As System.Windows.Shapes.Path
    Friend WithEvents Path_2475 As System.Windows.Shapes.Path
    Friend WithEvents Path_2476 As System.Windows.Shapes.Path
    Friend WithEvents Path_2477 As System.Windows.Shapes.Path
    Friend WithEvents Path_2478 As System.Windows.Shapes.Path
    Friend WithEvents Path_2479 As System.Windows.Shapes.Path
    Friend WithEvents Path_2480 As System.Windows.Shapes.Path
    Friend WithEvents Path_2481 As System.Windows.Shapes.Path
    Friend WithEvents Path_2482 As System.Windows.Shapes.Path
    Friend WithEvents menu_denpyo As System.Windows.Controls.Canvas
    Friend WithEvents Group12 As System.Windows.Controls.Canvas
    Friend WithEvents Group_33 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Rectangle11 and Rectangle_2 are Rectangle shapes. The Line-named fields around them are
    ''' typed as Path, so code using them must work with Path members such as Data rather than Line
    ''' coordinates.
    ''' </summary>
    Friend WithEvents Rectangle11 As System.Windows.Shapes.Rectangle
    Friend WithEvents Line11 As System.Windows.Shapes.Path
    Friend WithEvents Line_100 As System.Windows.Shapes.Path
    Friend WithEvents Rectangle_2 As System.Windows.Shapes.Rectangle
    Friend WithEvents Line_101 As System.Windows.Shapes.Path
    Friend WithEvents Line_102 As System.Windows.Shapes.Path
    Friend WithEvents Line_103 As System.Windows.Shapes.Path
    Friend WithEvents Line_104 As System.Windows.Shapes.Path
    Friend WithEvents Line_105 As System.Windows.Shapes.Path
    Friend WithEvents Line_106 As System.Windows.Shapes.Path
    Friend WithEvents Line_107 As System.Windows.Shapes.Path
    Friend WithEvents Line_108 As System.Windows.Shapes.Path
    Friend WithEvents Group_34 As System.Windows.Controls.Canvas
    Friend WithEvents Path12 As System.Windows.Shapes.Path
    Friend WithEvents Path_94 As System.Windows.Shapes.Path
    Friend WithEvents Path_95 As System.Windows.Shapes.Path
    Friend WithEvents Path_96 As System.Windows.Shapes.Path
    Friend WithEvents Path_97 As System.Windows.Shapes.Path
    Friend WithEvents Group_35 As System.Windows.Controls.Canvas
    Friend WithEvents Path_98 As System.Windows.Shapes.Path
    Friend WithEvents Path_99 As System.Windows.Shapes.Path
    Friend WithEvents Path_100 As System.Windows.Shapes.Path
    Friend WithEvents Path_101 As System.Windows.Shapes.Path
    Friend WithEvents Path_102 As System.Windows.Shapes.Path
    Friend WithEvents Path_103 As System.Windows.Shapes.Path
    Friend WithEvents Path_104 As System.Windows.Shapes.Path
    Friend WithEvents ebiten As System.Windows.Controls.Canvas
    Friend WithEvents Group14 As System.Windows.Controls.Canvas
    Friend WithEvents Group_48 As System.Windows.Controls.Canvas
    Friend WithEvents Path14 As System.Windows.Shapes.Path
    Friend WithEvents Group_49 As System.Windows.Controls.Canvas
    Friend WithEvents Path_827 As System.Windows.Shapes.Path
    Friend WithEvents Path_840 As System.Windows.Shapes.Path
    Friend WithEvents Path_841 As System.Windows.Shapes.Path
    Friend WithEvents Path_842 As System.Windows.Shapes.Path
    Friend WithEvents Path_843 As System.Windows.Shapes.Path
    Friend WithEvents Path_844 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Inside this class the unqualified name Image refers to this field, not the Image type. Code
    ''' here that needs the type must write System.Windows.Controls.Image in full, as this
    ''' declaration does.
    ''' </summary>
    Friend WithEvents Image As System.Windows.Controls.Image
    Friend WithEvents Group_50 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' To add another element reference, add a field whose type matches the element, and declare it
    ''' WithEvents if Handles clauses should bind to it.
    ''' </summary>
    Friend WithEvents Path_845 As System.Windows.Shapes.Path

End Class
