' Declares part of the Page user control as Friend WithEvents fields typed as Path shapes and
' Canvas panels. Code anywhere in the same assembly can read these fields, and methods can handle
' their events through Handles clauses. The file holds no logic of its own. Each field stays
' Nothing until some code assigns it.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' WithEvents turns each field into a property wrapper. When a new Path is assigned, handlers
    ''' bound with Handles are detached from the old object and attached to the new one.
    ''' </summary>
    Friend WithEvents Path_725 As Path
Friend WithEvents Path_726 As Path
Friend WithEvents Path_727 As Path
Friend WithEvents Path_728 As Path
Friend WithEvents Path_729 As Path
Friend WithEvents Path_730 As Path
Friend WithEvents Path_731 As Path
Friend WithEvents Path_732 As Path
Friend WithEvents Path_733 As Path
Friend WithEvents Path_734 As Path
Friend WithEvents Path_735 As Path
''' <summary>
''' Group fields are Canvas panels rather than shapes. Unlike the Path fields, they can hold child
''' elements and position them through the Canvas attached properties.
''' </summary>
Friend WithEvents Group_717 As Canvas
Friend WithEvents Path_736 As Path
Friend WithEvents Group_719 As Canvas
Friend WithEvents Group_720 As Canvas
Friend WithEvents Path_737 As Path
Friend WithEvents Path_738 As Path
Friend WithEvents Path_739 As Path
Friend WithEvents Path_740 As Path
Friend WithEvents Path_741 As Path
Friend WithEvents Path_742 As Path
Friend WithEvents Path_743 As Path
Friend WithEvents Path_744 As Path
Friend WithEvents Path_745 As Path
Friend WithEvents Path_746 As Path
Friend WithEvents Path_747 As Path
Friend WithEvents Path_748 As Path
Friend WithEvents Path_749 As Path
Friend WithEvents Path_750 As Path
Friend WithEvents Path_751 As Path
Friend WithEvents Path_752 As Path
Friend WithEvents Path_753 As Path
Friend WithEvents Path_754 As Path
Friend WithEvents Path_755 As Path
''' <summary>
''' Reading any of these fields before assignment yields Nothing, so a member access on one at that
''' point throws NullReferenceException.
''' </summary>
Friend WithEvents Group_740 As Canvas
Friend WithEvents Group_741 As Canvas
Friend WithEvents Path_756 As Path
Friend WithEvents Path_757 As Path
Friend WithEvents Path_758 As Path
Friend WithEvents Path_759 As Path
Friend WithEvents Path_760 As Path
Friend WithEvents Path_761 As Path
Friend WithEvents Path_762 As Path
Friend WithEvents Path_763 As Path
Friend WithEvents Path_764 As Path
Friend WithEvents Path_765 As Path
Friend WithEvents Path_766 As Path
Friend WithEvents Path_767 As Path
Friend WithEvents Path_768 As Path
Friend WithEvents Path_769 As Path
Friend WithEvents Path_770 As Path
Friend WithEvents Path_771 As Path
Friend WithEvents Path_772 As Path
Friend WithEvents Path_773 As Path
Friend WithEvents Path_774 As Path
Friend WithEvents Group_761 As Canvas
Friend WithEvents Path_775 As Path
Friend WithEvents Group_763 As Canvas
Friend WithEvents Group_764 As Canvas
Friend WithEvents Path_776 As Path
Friend WithEvents Path_777 As Path
Friend WithEvents Path_778 As Path
Friend WithEvents Path_779 As Path
Friend WithEvents Path_780 As Path
Friend WithEvents Path_781 As Path
Friend WithEvents Path_782 As Path
Friend WithEvents Path_783 As Path
Friend WithEvents Path_784 As Path
Friend WithEvents Path_785 As Path
Friend WithEvents Path_786 As Path
Friend WithEvents Path_787 As Path
Friend WithEvents Path_788 As Path
Friend WithEvents Path_789 As Path
Friend WithEvents Path_790 As Path
Friend WithEvents Path_791 As Path
Friend WithEvents Path_792 As Path
Friend WithEvents Path_793 As Path
Friend WithEvents Path_794 As Path
Friend WithEvents Group_784 As Canvas
''' <summary>
''' Assigning Nothing to a WithEvents field detaches its Handles-bound handlers without attaching
''' any new ones.
''' </summary>
Friend WithEvents Group_785 As Canvas
End Class
