' Declares, on one part of the Page user control, references to a run of vector Path shapes and
' Canvas containers so that code in Page can reach them by name and react to their events. The
' fields hold nothing until something assigns them. Before that each one is Nothing, so reading a
' member through it throws a NullReferenceException. Because the class is Partial, these members
' merge with the other parts of Page into one type, and any base class those parts name must match
' UserControl.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    

    ''' <summary>
    ''' Like every field here, this one is declared WithEvents, so a method in Page can attach to it
    ''' with a Handles clause. Assigning a new object moves those handlers from the old shape to the
    ''' new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Path_795 As System.Windows.Shapes.Path

    Friend WithEvents Path_796 As System.Windows.Shapes.Path

    Friend WithEvents Path_797 As System.Windows.Shapes.Path

    Friend WithEvents Path_798 As System.Windows.Shapes.Path

    Friend WithEvents Path_799 As System.Windows.Shapes.Path

    Friend WithEvents Path_800 As System.Windows.Shapes.Path

    Friend WithEvents Path_801 As System.Windows.Shapes.Path

    Friend WithEvents Path_802 As System.Windows.Shapes.Path

    Friend WithEvents Path_803 As System.Windows.Shapes.Path

    Friend WithEvents Path_804 As System.Windows.Shapes.Path

    Friend WithEvents Path_805 As System.Windows.Shapes.Path

    Friend WithEvents Path_806 As System.Windows.Shapes.Path

    Friend WithEvents Path_807 As System.Windows.Shapes.Path

    Friend WithEvents Path_808 As System.Windows.Shapes.Path

    Friend WithEvents Path_809 As System.Windows.Shapes.Path

    Friend WithEvents Path_810 As System.Windows.Shapes.Path

    Friend WithEvents Path_811 As System.Windows.Shapes.Path

    Friend WithEvents Path_812 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Group fields are Canvas containers rather than shapes. Any child element placed in one is
    ''' positioned by Canvas attached properties such as Canvas.Left and Canvas.Top, relative to
    ''' that Canvas.
    ''' </summary>
    Friend WithEvents Group_804 As System.Windows.Controls.Canvas

    Friend WithEvents Group_805 As System.Windows.Controls.Canvas

    Friend WithEvents Path_813 As System.Windows.Shapes.Path

    Friend WithEvents Group_807 As System.Windows.Controls.Canvas

    Friend WithEvents Path_814 As System.Windows.Shapes.Path

    Friend WithEvents Path_815 As System.Windows.Shapes.Path

    Friend WithEvents Path_816 As System.Windows.Shapes.Path

    Friend WithEvents Path_817 As System.Windows.Shapes.Path

    Friend WithEvents Path_818 As System.Windows.Shapes.Path

    Friend WithEvents Path_819 As System.Windows.Shapes.Path

    Friend WithEvents Path_820 As System.Windows.Shapes.Path

    Friend WithEvents Path_821 As System.Windows.Shapes.Path

    Friend WithEvents Path_822 As System.Windows.Shapes.Path

    Friend WithEvents Path_823 As System.Windows.Shapes.Path

    Friend WithEvents Path_824 As System.Windows.Shapes.Path

    Friend WithEvents Path_825 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Line12, like the Line_ fields that follow, is typed as Path, not System.Windows.Shapes.Line,
    ''' so code using it must go through Path members such as Data rather than X1 or Y2.
    ''' </summary>
    Friend WithEvents Line12 As System.Windows.Shapes.Path

    Friend WithEvents Line_820 As System.Windows.Shapes.Path

    Friend WithEvents Line_821 As System.Windows.Shapes.Path

    Friend WithEvents Line_822 As System.Windows.Shapes.Path

    Friend WithEvents Line_823 As System.Windows.Shapes.Path

    Friend WithEvents Group_824 As System.Windows.Controls.Canvas

    Friend WithEvents Group_825 As System.Windows.Controls.Canvas

    Friend WithEvents Path_826 As System.Windows.Shapes.Path

    Friend WithEvents Group_827 As System.Windows.Controls.Canvas

    Friend WithEvents Path_828 As System.Windows.Shapes.Path

    Friend WithEvents Path_829 As System.Windows.Shapes.Path

    Friend WithEvents Path_830 As System.Windows.Shapes.Path

    Friend WithEvents Path_831 As System.Windows.Shapes.Path

    Friend WithEvents Path_832 As System.Windows.Shapes.Path

    Friend WithEvents Path_833 As System.Windows.Shapes.Path

    Friend WithEvents Path_834 As System.Windows.Shapes.Path

    Friend WithEvents Path_835 As System.Windows.Shapes.Path

    Friend WithEvents Path_836 As System.Windows.Shapes.Path

    Friend WithEvents Path_837 As System.Windows.Shapes.Path

    Friend WithEvents Path_838 As System.Windows.Shapes.Path

    Friend WithEvents Path_839 As System.Windows.Shapes.Path

    ''' <summary>
    ''' These Line_ fields are also Path shapes, so their geometry comes from a Geometry object
    ''' rather than two endpoints.
    ''' </summary>
    Friend WithEvents Line_840 As System.Windows.Shapes.Path

    Friend WithEvents Line_841 As System.Windows.Shapes.Path

    Friend WithEvents Line_842 As System.Windows.Shapes.Path

    Friend WithEvents Line_843 As System.Windows.Shapes.Path

    Friend WithEvents Line_844 As System.Windows.Shapes.Path

    Friend WithEvents Group_845 As System.Windows.Controls.Canvas

    Friend WithEvents Path_846 As System.Windows.Shapes.Path

    Friend WithEvents Group_847 As System.Windows.Controls.Canvas

    Friend WithEvents Group_848 As System.Windows.Controls.Canvas

    Friend WithEvents Path_849 As System.Windows.Shapes.Path

    Friend WithEvents Path_850 As System.Windows.Shapes.Path

    Friend WithEvents Path_851 As System.Windows.Shapes.Path

    Friend WithEvents Path_852 As System.Windows.Shapes.Path

    Friend WithEvents Path_853 As System.Windows.Shapes.Path

    Friend WithEvents Path_854 As System.Windows.Shapes.Path

    Friend WithEvents Path_855 As System.Windows.Shapes.Path

    Friend WithEvents Path_856 As System.Windows.Shapes.Path

    Friend WithEvents Path_857 As System.Windows.Shapes.Path

    Friend WithEvents Path_858 As System.Windows.Shapes.Path

    Friend WithEvents Path_859 As System.Windows.Shapes.Path

    Friend WithEvents Path_860 As System.Windows.Shapes.Path

    Friend WithEvents Path_861 As System.Windows.Shapes.Path

    Friend WithEvents Path_862 As System.Windows.Shapes.Path

    Friend WithEvents Path_863 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Friend access lets any code in the same assembly, not only Page, read or replace these
    ''' references. Replacing one also rebinds whatever Handles-based handlers Page declares for it.
    ''' </summary>
    Friend WithEvents Path_864 As System.Windows.Shapes.Path

End Class
