' Keeps typed references to the shapes, images and canvas groups of the Page user control, so
' other code in the class can reach each element by field name. Every field is Friend and
' WithEvents. A Handles clause naming a field attaches to whatever object the field holds at that
' moment, and it does nothing while the field is Nothing. The class is Partial, so the compiler
' merges these fields with every other Partial declaration of Page into one type. Nothing here
' assigns the fields; they are only declared.
Imports System.Windows
Imports System.Windows.Browser
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes
Imports System.Windows.Resources


Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Path fields point to vector shapes, and each shape draws the geometry in its Data property.
    ''' Assigning a new object to a WithEvents field unhooks its Handles methods from the old object
    ''' and hooks them to the new one.
    ''' </summary>
    Friend WithEvents Path_2524 As System.Windows.Shapes.Path
    Friend WithEvents Path_2525 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Image fields point to bitmap elements. Silverlight raises ImageFailed on an Image when its
    ''' Source cannot be loaded, and a Handles clause on the field would catch that event.
    ''' </summary>
    Friend WithEvents Image_60 As System.Windows.Controls.Image
    ''' <summary>
    ''' Canvas fields point to grouping containers. A Canvas places each child by that child's
    ''' Canvas.Left and Canvas.Top attached values, so moving a group moves everything inside it
    ''' together.
    ''' </summary>
    Friend WithEvents Group_85 As System.Windows.Controls.Canvas
    Friend WithEvents Image_62 As System.Windows.Controls.Image
    Friend WithEvents Image_63 As System.Windows.Controls.Image
    Friend WithEvents Group_87 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2526 As System.Windows.Shapes.Path
    Friend WithEvents Group_89 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2527 As System.Windows.Shapes.Path
    Friend WithEvents Path_2528 As System.Windows.Shapes.Path
    Friend WithEvents Path_2529 As System.Windows.Shapes.Path
    Friend WithEvents Path_2530 As System.Windows.Shapes.Path
    Friend WithEvents Path_2531 As System.Windows.Shapes.Path
    Friend WithEvents Path_2532 As System.Windows.Shapes.Path
    Friend WithEvents Path_2533 As System.Windows.Shapes.Path
    Friend WithEvents Path_2534 As System.Windows.Shapes.Path
    Friend WithEvents Path_2535 As System.Windows.Shapes.Path
    Friend WithEvents Path_2536 As System.Windows.Shapes.Path
    Friend WithEvents Path_2537 As System.Windows.Shapes.Path
    Friend WithEvents Path_2538 As System.Windows.Shapes.Path
    Friend WithEvents Path_2539 As System.Windows.Shapes.Path
    Friend WithEvents Path_2540 As System.Windows.Shapes.Path
    Friend WithEvents Path_2541 As System.Windows.Shapes.Path
    Friend WithEvents Path_2542 As System.Windows.Shapes.Path
    Friend WithEvents Path_2543 As System.Windows.Shapes.Path
    Friend WithEvents Path_2544 As System.Windows.Shapes.Path
    Friend WithEvents Path_2545 As System.Windows.Shapes.Path
    Friend WithEvents Path_2546 As System.Windows.Shapes.Path
    Friend WithEvents Path_2547 As System.Windows.Shapes.Path
    Friend WithEvents Path_2548 As System.Windows.Shapes.Path
    Friend WithEvents Image_89 As System.Windows.Controls.Image
    ''' <summary>
    ''' agemaki is the only field whose name has no digits. It is still declared as a Friend
    ''' WithEvents Canvas, so it behaves exactly like the numbered groups.
    ''' </summary>
    Friend WithEvents agemaki As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Group18 and Path18 drop the underscore used by the other names, but they are declared the
    ''' same way as the rest. Code can therefore reach and hook them like any other Canvas or Path
    ''' field.
    ''' </summary>
    Friend WithEvents Group18 As System.Windows.Controls.Canvas
    Friend WithEvents Group_91 As System.Windows.Controls.Canvas
    Friend WithEvents Group_93 As System.Windows.Controls.Canvas
    Friend WithEvents Path18 As System.Windows.Shapes.Path
    Friend WithEvents Group_95 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2549 As System.Windows.Shapes.Path
    Friend WithEvents Path_2550 As System.Windows.Shapes.Path
    Friend WithEvents Path_2551 As System.Windows.Shapes.Path
    Friend WithEvents Path_2552 As System.Windows.Shapes.Path
    Friend WithEvents Path_2553 As System.Windows.Shapes.Path
    Friend WithEvents Path_2554 As System.Windows.Shapes.Path
    Friend WithEvents Path_2555 As System.Windows.Shapes.Path
    Friend WithEvents Group_97 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2556 As System.Windows.Shapes.Path
    Friend WithEvents Group_99 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2557 As System.Windows.Shapes.Path
    Friend WithEvents Path_2558 As System.Windows.Shapes.Path
    Friend WithEvents Path_2559 As System.Windows.Shapes.Path
    Friend WithEvents Path_2560 As System.Windows.Shapes.Path
    Friend WithEvents Path_2561 As System.Windows.Shapes.Path
    Friend WithEvents Path_2562 As System.Windows.Shapes.Path
    Friend WithEvents Path_2563 As System.Windows.Shapes.Path
    Friend WithEvents Path_2564 As System.Windows.Shapes.Path
    Friend WithEvents Group_100 As System.Windows.Controls.Canvas
    Friend WithEvents Group_104 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2565 As System.Windows.Shapes.Path
    Friend WithEvents Path_2566 As System.Windows.Shapes.Path
    Friend WithEvents Path_2567 As System.Windows.Shapes.Path
    Friend WithEvents Path_2568 As System.Windows.Shapes.Path
    Friend WithEvents Path_2569 As System.Windows.Shapes.Path
    Friend WithEvents Path_2570 As System.Windows.Shapes.Path
    Friend WithEvents Path_2571 As System.Windows.Shapes.Path
    Friend WithEvents Path_2572 As System.Windows.Shapes.Path
    Friend WithEvents Path_2573 As System.Windows.Shapes.Path
    Friend WithEvents Group_106 As System.Windows.Controls.Canvas
    Friend WithEvents Group_107 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2574 As System.Windows.Shapes.Path
    Friend WithEvents Group_108 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2575 As System.Windows.Shapes.Path
    Friend WithEvents Path_2576 As System.Windows.Shapes.Path
    Friend WithEvents Path_2577 As System.Windows.Shapes.Path
    Friend WithEvents Path_2578 As System.Windows.Shapes.Path
    Friend WithEvents Path_2579 As System.Windows.Shapes.Path
    Friend WithEvents Path_2580 As System.Windows.Shapes.Path
    Friend WithEvents Path_2581 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_110 is the last Canvas reference. A new element reference should be added in the same
    ''' Friend WithEvents form, so that Handles clauses can name it and code elsewhere in the
    ''' assembly can reach it.
    ''' </summary>
    Friend WithEvents Group_110 As System.Windows.Controls.Canvas
End Class
