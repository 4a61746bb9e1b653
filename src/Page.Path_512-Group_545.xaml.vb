' Declares, in one part of the partial Page user control, Friend WithEvents fields that hold
' references to Path shapes and Canvas containers. Each field starts as Nothing and holds an
' element only once one is assigned to it. Because the fields are WithEvents, any method of Page
' with a Handles clause naming one of them is wired to whatever element that field holds at the
' time. Friend access lets any code in the same assembly read or replace them.
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' Assigning a new Path to a WithEvents field like this one detaches Handles-clause handlers
    ''' from the element it held before and attaches them to the new one, so replacing an element
    ''' keeps its handlers; setting the field to Nothing leaves those handlers attached to no
    ''' element.
    ''' </summary>
    Friend WithEvents Path_512 As System.Windows.Shapes.Path
    Friend WithEvents Path_513 As System.Windows.Shapes.Path
    Friend WithEvents Path_514 As System.Windows.Shapes.Path
    Friend WithEvents Path_515 As System.Windows.Shapes.Path
    Friend WithEvents Path_516 As System.Windows.Shapes.Path
    Friend WithEvents Path_517 As System.Windows.Shapes.Path
    Friend WithEvents Path_518 As System.Windows.Shapes.Path
    Friend WithEvents Path_519 As System.Windows.Shapes.Path
    Friend WithEvents Path_520 As System.Windows.Shapes.Path
    Friend WithEvents Path_521 As System.Windows.Shapes.Path
    Friend WithEvents Path_522 As System.Windows.Shapes.Path
    Friend WithEvents Path_523 As System.Windows.Shapes.Path
    Friend WithEvents Path_524 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The Canvas fields are declared among the Path fields rather than in a block of their own;
    ''' the fields have no initializers and are reached by name, so reordering the declarations
    ''' changes nothing at run time.
    ''' </summary>
    Friend WithEvents Group_479 As System.Windows.Controls.Canvas
    Friend WithEvents Path_525 As System.Windows.Shapes.Path
    Friend WithEvents Group_481 As System.Windows.Controls.Canvas
    Friend WithEvents Path_526 As System.Windows.Shapes.Path
    Friend WithEvents Path_527 As System.Windows.Shapes.Path
    Friend WithEvents Path_528 As System.Windows.Shapes.Path
    Friend WithEvents Path_529 As System.Windows.Shapes.Path
    Friend WithEvents Path_530 As System.Windows.Shapes.Path
    Friend WithEvents Path_531 As System.Windows.Shapes.Path
    Friend WithEvents Path_532 As System.Windows.Shapes.Path
    Friend WithEvents Path_533 As System.Windows.Shapes.Path
    Friend WithEvents Path_534 As System.Windows.Shapes.Path
    Friend WithEvents Path_535 As System.Windows.Shapes.Path
    Friend WithEvents Path_536 As System.Windows.Shapes.Path
    Friend WithEvents Path_537 As System.Windows.Shapes.Path
    Friend WithEvents Path_538 As System.Windows.Shapes.Path
    Friend WithEvents Path_539 As System.Windows.Shapes.Path
    Friend WithEvents Path_540 As System.Windows.Shapes.Path
    Friend WithEvents Path_541 As System.Windows.Shapes.Path
    Friend WithEvents Path_542 As System.Windows.Shapes.Path
    Friend WithEvents Path_543 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Renaming any field breaks every Handles clause and every code reference that uses the old
    ''' name, and the compiler reports each of those places as an error.
    ''' </summary>
    Friend WithEvents Group_500 As System.Windows.Controls.Canvas
    Friend WithEvents Path_544 As System.Windows.Shapes.Path
    Friend WithEvents Group_502 As System.Windows.Controls.Canvas
    Friend WithEvents Group_503 As System.Windows.Controls.Canvas
    Friend WithEvents Path_545 As System.Windows.Shapes.Path
    Friend WithEvents Path_546 As System.Windows.Shapes.Path
    Friend WithEvents Path_547 As System.Windows.Shapes.Path
    Friend WithEvents Path_548 As System.Windows.Shapes.Path
    Friend WithEvents Path_549 As System.Windows.Shapes.Path
    Friend WithEvents Path_550 As System.Windows.Shapes.Path
    Friend WithEvents Path_551 As System.Windows.Shapes.Path
    Friend WithEvents Path_552 As System.Windows.Shapes.Path
    Friend WithEvents Path_553 As System.Windows.Shapes.Path
    Friend WithEvents Path_554 As System.Windows.Shapes.Path
    Friend WithEvents Path_555 As System.Windows.Shapes.Path
    Friend WithEvents Path_556 As System.Windows.Shapes.Path
    Friend WithEvents Path_557 As System.Windows.Shapes.Path
    Friend WithEvents Path_558 As System.Windows.Shapes.Path
    Friend WithEvents Path_559 As System.Windows.Shapes.Path
    Friend WithEvents Path_560 As System.Windows.Shapes.Path
    Friend WithEvents Path_561 As System.Windows.Shapes.Path
    Friend WithEvents Path_562 As System.Windows.Shapes.Path
    Friend WithEvents Path_563 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_523 and Group_524 are declared back to back, as are Group_502 and Group_503; the
    ''' declarations express no nesting, so any parent-child link between canvases exists only in
    ''' the element tree, through each Canvas's Children collection.
    ''' </summary>
    Friend WithEvents Group_523 As System.Windows.Controls.Canvas
    Friend WithEvents Group_524 As System.Windows.Controls.Canvas
    Friend WithEvents Path_564 As System.Windows.Shapes.Path
    Friend WithEvents Path_565 As System.Windows.Shapes.Path
    Friend WithEvents Path_566 As System.Windows.Shapes.Path
    Friend WithEvents Path_567 As System.Windows.Shapes.Path
    Friend WithEvents Path_568 As System.Windows.Shapes.Path
    Friend WithEvents Path_569 As System.Windows.Shapes.Path
    Friend WithEvents Path_570 As System.Windows.Shapes.Path
    Friend WithEvents Path_571 As System.Windows.Shapes.Path
    Friend WithEvents Path_572 As System.Windows.Shapes.Path
    Friend WithEvents Path_573 As System.Windows.Shapes.Path
    Friend WithEvents Path_574 As System.Windows.Shapes.Path
    Friend WithEvents Path_575 As System.Windows.Shapes.Path
    Friend WithEvents Path_576 As System.Windows.Shapes.Path
    Friend WithEvents Path_577 As System.Windows.Shapes.Path
    Friend WithEvents Path_578 As System.Windows.Shapes.Path
    Friend WithEvents Path_579 As System.Windows.Shapes.Path
    Friend WithEvents Path_580 As System.Windows.Shapes.Path
    Friend WithEvents Path_581 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Reading a member such as Children or Data through a field that still holds Nothing throws
    ''' NullReferenceException, so code should touch these fields only after they are assigned.
    ''' </summary>
    Friend WithEvents Group_543 As System.Windows.Controls.Canvas
    Friend WithEvents Path_582 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_545 is the last field declared; a field added after it needs the same Friend
    ''' WithEvents form if Handles clauses or other classes in the assembly are to use it.
    ''' </summary>
    Friend WithEvents Group_545 As System.Windows.Controls.Canvas

End Class
