' Declares one part of the partial Page user control: named references to Canvas panels and Path
' shapes that other code in the class and assembly can reach by name, merged with Page's other
' parts at compile time. Every field is WithEvents, so methods with Handles clauses can subscribe
' to these elements' events. No field gets a value here, so each stays Nothing until something
' assigns it.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Because the field is WithEvents, Visual Basic wraps it in a property. Assigning a different
    ''' Canvas moves any Handles-clause handlers off the old object and onto the new one, and
    ''' assigning Nothing only detaches them.
    ''' </summary>
    Friend WithEvents Group_546 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Path fields are typed as System.Windows.Shapes.Path, so code reading them gets Shape members
    ''' such as Fill, Stroke and Data. Calling any member while the field is still Nothing throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents Path_583 As System.Windows.Shapes.Path
    Friend WithEvents Path_584 As System.Windows.Shapes.Path
    Friend WithEvents Path_585 As System.Windows.Shapes.Path
    Friend WithEvents Path_586 As System.Windows.Shapes.Path
    Friend WithEvents Path_587 As System.Windows.Shapes.Path
    Friend WithEvents Path_588 As System.Windows.Shapes.Path
    Friend WithEvents Path_589 As System.Windows.Shapes.Path
    Friend WithEvents Path_590 As System.Windows.Shapes.Path
    Friend WithEvents Path_591 As System.Windows.Shapes.Path
    Friend WithEvents Path_592 As System.Windows.Shapes.Path
    Friend WithEvents Path_593 As System.Windows.Shapes.Path
    Friend WithEvents Path_594 As System.Windows.Shapes.Path
    Friend WithEvents Path_595 As System.Windows.Shapes.Path
    Friend WithEvents Path_596 As System.Windows.Shapes.Path
    Friend WithEvents Path_597 As System.Windows.Shapes.Path
    Friend WithEvents Path_598 As System.Windows.Shapes.Path
    Friend WithEvents Path_599 As System.Windows.Shapes.Path
    Friend WithEvents Path_600 As System.Windows.Shapes.Path
    Friend WithEvents Path_601 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Two Canvas fields follow each other with no Path between them. The declaration order here
    ''' sets no parent-child relation among the elements; nesting depends only on how the objects
    ''' are attached once assigned.
    ''' </summary>
    Friend WithEvents Group_566 As System.Windows.Controls.Canvas
    Friend WithEvents Group_567 As System.Windows.Controls.Canvas
    Friend WithEvents Path_602 As System.Windows.Shapes.Path
    Friend WithEvents Path_603 As System.Windows.Shapes.Path
    Friend WithEvents Path_604 As System.Windows.Shapes.Path
    Friend WithEvents Path_605 As System.Windows.Shapes.Path
    Friend WithEvents Path_606 As System.Windows.Shapes.Path
    Friend WithEvents Path_607 As System.Windows.Shapes.Path
    Friend WithEvents Path_608 As System.Windows.Shapes.Path
    Friend WithEvents Path_609 As System.Windows.Shapes.Path
    Friend WithEvents Path_610 As System.Windows.Shapes.Path
    Friend WithEvents Path_611 As System.Windows.Shapes.Path
    Friend WithEvents Path_612 As System.Windows.Shapes.Path
    Friend WithEvents Path_613 As System.Windows.Shapes.Path
    Friend WithEvents Path_614 As System.Windows.Shapes.Path
    Friend WithEvents Path_615 As System.Windows.Shapes.Path
    Friend WithEvents Path_616 As System.Windows.Shapes.Path
    Friend WithEvents Path_617 As System.Windows.Shapes.Path
    Friend WithEvents Path_618 As System.Windows.Shapes.Path
    Friend WithEvents Path_619 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group suffixes skip values (546, 566, 567, 586), while Path suffixes run on in sequence
    ''' across groups. A suffix therefore can't be used to work out a related element's name, so
    ''' refer to each element by its exact field name.
    ''' </summary>
    Friend WithEvents Group_586 As System.Windows.Controls.Canvas
    Friend WithEvents Path_620 As System.Windows.Shapes.Path
    Friend WithEvents Path_621 As System.Windows.Shapes.Path
    Friend WithEvents Group_589 As System.Windows.Controls.Canvas
    Friend WithEvents Group_590 As System.Windows.Controls.Canvas
    Friend WithEvents Path_622 As System.Windows.Shapes.Path
    Friend WithEvents Path_623 As System.Windows.Shapes.Path
    Friend WithEvents Path_624 As System.Windows.Shapes.Path
    Friend WithEvents Path_625 As System.Windows.Shapes.Path
    Friend WithEvents Path_626 As System.Windows.Shapes.Path
    Friend WithEvents Path_627 As System.Windows.Shapes.Path
    Friend WithEvents Path_628 As System.Windows.Shapes.Path
    Friend WithEvents Path_629 As System.Windows.Shapes.Path
    Friend WithEvents Path_630 As System.Windows.Shapes.Path
    Friend WithEvents Path_631 As System.Windows.Shapes.Path
    Friend WithEvents Path_632 As System.Windows.Shapes.Path
    Friend WithEvents Path_633 As System.Windows.Shapes.Path
    Friend WithEvents Path_634 As System.Windows.Shapes.Path
    Friend WithEvents Path_635 As System.Windows.Shapes.Path
    Friend WithEvents Path_636 As System.Windows.Shapes.Path
    Friend WithEvents Path_637 As System.Windows.Shapes.Path
    Friend WithEvents Path_638 As System.Windows.Shapes.Path
    Friend WithEvents Path_639 As System.Windows.Shapes.Path
    Friend WithEvents Path_640 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Adding or removing handlers for an element here means keeping its WithEvents modifier.
    ''' Without it, any Handles clause naming this field fails to compile.
    ''' </summary>
    Friend WithEvents Group_610 As System.Windows.Controls.Canvas
    Friend WithEvents Group_611 As System.Windows.Controls.Canvas
    Friend WithEvents Path_641 As System.Windows.Shapes.Path
    Friend WithEvents Path_642 As System.Windows.Shapes.Path
    Friend WithEvents Path_643 As System.Windows.Shapes.Path
    Friend WithEvents Path_644 As System.Windows.Shapes.Path
    Friend WithEvents Path_645 As System.Windows.Shapes.Path
    Friend WithEvents Path_646 As System.Windows.Shapes.Path
    Friend WithEvents Path_647 As System.Windows.Shapes.Path
    Friend WithEvents Path_648 As System.Windows.Shapes.Path
    Friend WithEvents Path_649 As System.Windows.Shapes.Path
    Friend WithEvents Path_650 As System.Windows.Shapes.Path
    Friend WithEvents Path_651 As System.Windows.Shapes.Path
    Friend WithEvents Path_652 As System.Windows.Shapes.Path
    Friend WithEvents Path_653 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Friend access makes this field, and every other one here, readable and replaceable from any
    ''' code in the same assembly, not just from Page. Reassigning one from outside also rewires its
    ''' Handles-clause handlers.
    ''' </summary>
    Friend WithEvents Path_654 As System.Windows.Shapes.Path
End Class
