' Declares part of the Page user control: Friend fields that hold Path shapes and Canvas
' containers, each marked WithEvents so that handlers written with Handles clauses in any part of
' Page can subscribe to that element. The file has no logic and creates no elements. Each field
' stays Nothing until some code assigns it, and a Handles-based handler is attached only when that
' assignment happens.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Each WithEvents field compiles into a property. Assigning a new Path detaches the
    ''' Handles-clause handlers from the previous object and attaches them to the new one, so an
    ''' element replaced at run time keeps its handlers. Setting the field to Nothing removes them.
    ''' </summary>
    Friend WithEvents Path_655 As System.Windows.Shapes.Path
    Friend WithEvents Path_656 As System.Windows.Shapes.Path
    Friend WithEvents Path_657 As System.Windows.Shapes.Path
    Friend WithEvents Path_658 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas places its children by their attached Canvas.Left and Canvas.Top values. This field
    ''' only references the container and does not determine which paths it holds.
    ''' </summary>
    Friend WithEvents Group_630 As System.Windows.Controls.Canvas
    Friend WithEvents Path_659 As System.Windows.Shapes.Path
    Friend WithEvents Path_660 As System.Windows.Shapes.Path
    Friend WithEvents Group_633 As System.Windows.Controls.Canvas
    Friend WithEvents Group_634 As System.Windows.Controls.Canvas
    Friend WithEvents Path_661 As System.Windows.Shapes.Path
    Friend WithEvents Path_662 As System.Windows.Shapes.Path
    Friend WithEvents Path_663 As System.Windows.Shapes.Path
    Friend WithEvents Path_664 As System.Windows.Shapes.Path
    Friend WithEvents Path_665 As System.Windows.Shapes.Path
    Friend WithEvents Path_666 As System.Windows.Shapes.Path
    Friend WithEvents Path_667 As System.Windows.Shapes.Path
    Friend WithEvents Path_668 As System.Windows.Shapes.Path
    Friend WithEvents Path_669 As System.Windows.Shapes.Path
    Friend WithEvents Path_670 As System.Windows.Shapes.Path
    Friend WithEvents Path_671 As System.Windows.Shapes.Path
    Friend WithEvents Path_672 As System.Windows.Shapes.Path
    Friend WithEvents Path_673 As System.Windows.Shapes.Path
    Friend WithEvents Path_674 As System.Windows.Shapes.Path
    Friend WithEvents Path_675 As System.Windows.Shapes.Path
    Friend WithEvents Path_676 As System.Windows.Shapes.Path
    Friend WithEvents Path_677 As System.Windows.Shapes.Path
    Friend WithEvents Path_678 As System.Windows.Shapes.Path
    Friend WithEvents Path_679 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The order of these declarations has no effect on drawing order or nesting. Those follow from
    ''' how elements are added to their parent panels.
    ''' </summary>
    Friend WithEvents Group_654 As System.Windows.Controls.Canvas
    Friend WithEvents Group_655 As System.Windows.Controls.Canvas
    Friend WithEvents Path_680 As System.Windows.Shapes.Path
    Friend WithEvents Path_681 As System.Windows.Shapes.Path
    Friend WithEvents Path_682 As System.Windows.Shapes.Path
    Friend WithEvents Path_683 As System.Windows.Shapes.Path
    Friend WithEvents Path_684 As System.Windows.Shapes.Path
    Friend WithEvents Path_685 As System.Windows.Shapes.Path
    Friend WithEvents Path_686 As System.Windows.Shapes.Path
    Friend WithEvents Path_687 As System.Windows.Shapes.Path
    Friend WithEvents Path_688 As System.Windows.Shapes.Path
    Friend WithEvents Path_689 As System.Windows.Shapes.Path
    Friend WithEvents Path_690 As System.Windows.Shapes.Path
    Friend WithEvents Path_691 As System.Windows.Shapes.Path
    Friend WithEvents Path_692 As System.Windows.Shapes.Path
    Friend WithEvents Path_693 As System.Windows.Shapes.Path
    Friend WithEvents Path_694 As System.Windows.Shapes.Path
    Friend WithEvents Path_695 As System.Windows.Shapes.Path
    Friend WithEvents Path_696 As System.Windows.Shapes.Path
    Friend WithEvents Path_697 As System.Windows.Shapes.Path
    Friend WithEvents Group_674 As System.Windows.Controls.Canvas
    Friend WithEvents Path_698 As System.Windows.Shapes.Path
    Friend WithEvents Group_676 As System.Windows.Controls.Canvas
    Friend WithEvents Group_677 As System.Windows.Controls.Canvas
    Friend WithEvents Path_699 As System.Windows.Shapes.Path
    Friend WithEvents Path_700 As System.Windows.Shapes.Path
    Friend WithEvents Path_701 As System.Windows.Shapes.Path
    Friend WithEvents Path_702 As System.Windows.Shapes.Path
    Friend WithEvents Path_703 As System.Windows.Shapes.Path
    Friend WithEvents Path_704 As System.Windows.Shapes.Path
    Friend WithEvents Path_705 As System.Windows.Shapes.Path
    Friend WithEvents Path_706 As System.Windows.Shapes.Path
    Friend WithEvents Path_707 As System.Windows.Shapes.Path
    Friend WithEvents Path_708 As System.Windows.Shapes.Path
    Friend WithEvents Path_709 As System.Windows.Shapes.Path
    Friend WithEvents Path_710 As System.Windows.Shapes.Path
    Friend WithEvents Path_711 As System.Windows.Shapes.Path
    Friend WithEvents Path_712 As System.Windows.Shapes.Path
    Friend WithEvents Path_713 As System.Windows.Shapes.Path
    Friend WithEvents Path_714 As System.Windows.Shapes.Path
    Friend WithEvents Path_715 As System.Windows.Shapes.Path
    Friend WithEvents Path_716 As System.Windows.Shapes.Path
    Friend WithEvents Path_717 As System.Windows.Shapes.Path
    Friend WithEvents Group_697 As System.Windows.Controls.Canvas
    Friend WithEvents Group_698 As System.Windows.Controls.Canvas
    Friend WithEvents Path_718 As System.Windows.Shapes.Path
    Friend WithEvents Path_719 As System.Windows.Shapes.Path
    Friend WithEvents Path_720 As System.Windows.Shapes.Path
    Friend WithEvents Path_721 As System.Windows.Shapes.Path
    Friend WithEvents Path_722 As System.Windows.Shapes.Path
    Friend WithEvents Path_723 As System.Windows.Shapes.Path
    ''' <summary>
    ''' With Friend access, any code in the same assembly can read or replace these elements. A
    ''' replacement made outside Page still goes through the WithEvents wiring, so handlers follow
    ''' the new object.
    ''' </summary>
    Friend WithEvents Path_724 As System.Windows.Shapes.Path

End Class
