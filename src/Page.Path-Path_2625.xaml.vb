' Holds, within the partial Page user control, named references to vector Path shapes and Canvas
' containers, so code in the class can reach those elements by name. No values are assigned in
' these declarations, so each field stays Nothing until something assigns it. Because each field
' is declared WithEvents, any handler bound to it with a Handles clause attaches when the field is
' assigned and detaches when it is replaced.
Imports System.Windows.Controls
Imports System.Windows
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' A member named Path hides the type name Path inside this class, so an unqualified Path here
    ''' means this field; that is why every declaration spells out System.Windows.Shapes.Path in
    ''' full.
    ''' </summary>
    Friend WithEvents Path As System.Windows.Shapes.Path
    Friend WithEvents Path_2582 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The Group fields are typed as Canvas, a panel that places its children at absolute offsets
    ''' through the Canvas.Left and Canvas.Top attached properties.
    ''' </summary>
    Friend WithEvents Group_113 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2583 As System.Windows.Shapes.Path
    Friend WithEvents Path_2584 As System.Windows.Shapes.Path
    Friend WithEvents Path_2585 As System.Windows.Shapes.Path
    Friend WithEvents Path_2586 As System.Windows.Shapes.Path
    Friend WithEvents Path_2587 As System.Windows.Shapes.Path
    Friend WithEvents Path_2588 As System.Windows.Shapes.Path
    Friend WithEvents Path_2589 As System.Windows.Shapes.Path
    Friend WithEvents Path_2590 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Nothing in these declarations links a Path field to a Canvas field; which element sits
    ''' inside which is set wherever the elements are built, not by the order of the lines here.
    ''' </summary>
    Friend WithEvents Group_114 As System.Windows.Controls.Canvas
    Friend WithEvents Group_117 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2591 As System.Windows.Shapes.Path
    Friend WithEvents Path_2592 As System.Windows.Shapes.Path
    Friend WithEvents Path_2593 As System.Windows.Shapes.Path
    Friend WithEvents Path_2594 As System.Windows.Shapes.Path
    Friend WithEvents Path_2595 As System.Windows.Shapes.Path
    Friend WithEvents Path_2596 As System.Windows.Shapes.Path
    Friend WithEvents Path_2597 As System.Windows.Shapes.Path
    Friend WithEvents Path_2598 As System.Windows.Shapes.Path
    Friend WithEvents Path_2599 As System.Windows.Shapes.Path
    Friend WithEvents Group_119 As System.Windows.Controls.Canvas
    Friend WithEvents Group_120 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2600 As System.Windows.Shapes.Path
    Friend WithEvents Group_122 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2601 As System.Windows.Shapes.Path
    Friend WithEvents Path_2602 As System.Windows.Shapes.Path
    Friend WithEvents Path_2603 As System.Windows.Shapes.Path
    Friend WithEvents Path_2604 As System.Windows.Shapes.Path
    Friend WithEvents Path_2605 As System.Windows.Shapes.Path
    Friend WithEvents Path_2606 As System.Windows.Shapes.Path
    Friend WithEvents Path_2607 As System.Windows.Shapes.Path
    Friend WithEvents Group_123 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2608 As System.Windows.Shapes.Path
    Friend WithEvents Group_125 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2609 As System.Windows.Shapes.Path
    Friend WithEvents Path_2610 As System.Windows.Shapes.Path
    Friend WithEvents Path_2611 As System.Windows.Shapes.Path
    Friend WithEvents Path_2612 As System.Windows.Shapes.Path
    Friend WithEvents Path_2613 As System.Windows.Shapes.Path
    Friend WithEvents Path_2614 As System.Windows.Shapes.Path
    Friend WithEvents Path_2615 As System.Windows.Shapes.Path
    Friend WithEvents Path_2616 As System.Windows.Shapes.Path
    Friend WithEvents Group_126 As System.Windows.Controls.Canvas
    Friend WithEvents Group_129 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2617 As System.Windows.Shapes.Path
    Friend WithEvents Path_2618 As System.Windows.Shapes.Path
    Friend WithEvents Path_2619 As System.Windows.Shapes.Path
    Friend WithEvents Path_2620 As System.Windows.Shapes.Path
    Friend WithEvents Path_2621 As System.Windows.Shapes.Path
    Friend WithEvents Path_2622 As System.Windows.Shapes.Path
    Friend WithEvents Path_2623 As System.Windows.Shapes.Path
    Friend WithEvents Path_2624 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these fields, and replacing
    ''' one moves its WithEvents handlers onto the new object.
    ''' </summary>
    Friend WithEvents Path_2625 As System.Windows.Shapes.Path

End Class
