' Declares typed references for part of the Page control's drawing: vector Path shapes and Canvas
' containers numbered 865 to 944, so code in the class can reach each element by name. No member
' here assigns these fields, so each holds Nothing until something assigns it, and using one
' before then throws a NullReferenceException. Because every field is WithEvents, event handlers
' declared with a Handles clause follow whichever object the field currently refers to.
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

#Region "Generated Code"

    ''' <summary>
    ''' Friend makes the field reachable from any code in the same assembly, not only from Page.
    ''' WithEvents means that assigning a new Path here unhooks Handles-clause handlers from the
    ''' previous Path and hooks them to the new one, while assigning Nothing only unhooks them.
    ''' </summary>
    Friend WithEvents Path_865 As System.Windows.Shapes.Path
    Friend WithEvents Path_866 As System.Windows.Shapes.Path
    Friend WithEvents Path_867 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group fields are Canvas panels rather than shapes, so unlike the Path fields they can hold
    ''' child elements and place them with the Canvas.Left and Canvas.Top attached properties.
    ''' </summary>
    Friend WithEvents Group_868 As System.Windows.Controls.Canvas
    Friend WithEvents Group_869 As System.Windows.Controls.Canvas
    Friend WithEvents Path_870 As System.Windows.Shapes.Path
    Friend WithEvents Path_871 As System.Windows.Shapes.Path
    Friend WithEvents Path_872 As System.Windows.Shapes.Path
    Friend WithEvents Path_873 As System.Windows.Shapes.Path
    Friend WithEvents Path_874 As System.Windows.Shapes.Path
    Friend WithEvents Path_875 As System.Windows.Shapes.Path
    Friend WithEvents Path_876 As System.Windows.Shapes.Path
    Friend WithEvents Path_877 As System.Windows.Shapes.Path
    Friend WithEvents Path_878 As System.Windows.Shapes.Path
    Friend WithEvents Path_879 As System.Windows.Shapes.Path
    Friend WithEvents Path_880 As System.Windows.Shapes.Path
    Friend WithEvents Path_881 As System.Windows.Shapes.Path
    Friend WithEvents Path_882 As System.Windows.Shapes.Path
    Friend WithEvents Path_883 As System.Windows.Shapes.Path
    Friend WithEvents Path_884 As System.Windows.Shapes.Path
    Friend WithEvents Path_885 As System.Windows.Shapes.Path
    Friend WithEvents Path_886 As System.Windows.Shapes.Path
    Friend WithEvents Path_887 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Names follow one numbering sequence shared by both types. A gap in the Path numbers, as at
    ''' 888 and 889, marks a number taken by a Canvas, not a missing Path.
    ''' </summary>
    Friend WithEvents Group_888 As System.Windows.Controls.Canvas
    Friend WithEvents Group_889 As System.Windows.Controls.Canvas
    Friend WithEvents Path_890 As System.Windows.Shapes.Path
    Friend WithEvents Group_891 As System.Windows.Controls.Canvas
    Friend WithEvents Path_892 As System.Windows.Shapes.Path
    Friend WithEvents Path_893 As System.Windows.Shapes.Path
    Friend WithEvents Path_894 As System.Windows.Shapes.Path
    Friend WithEvents Path_895 As System.Windows.Shapes.Path
    Friend WithEvents Path_896 As System.Windows.Shapes.Path
    Friend WithEvents Path_897 As System.Windows.Shapes.Path
    Friend WithEvents Path_898 As System.Windows.Shapes.Path
    Friend WithEvents Path_899 As System.Windows.Shapes.Path
    Friend WithEvents Path_900 As System.Windows.Shapes.Path
    Friend WithEvents Path_901 As System.Windows.Shapes.Path
    Friend WithEvents Path_902 As System.Windows.Shapes.Path
    Friend WithEvents Path_903 As System.Windows.Shapes.Path
    Friend WithEvents Path_904 As System.Windows.Shapes.Path
    Friend WithEvents Path_905 As System.Windows.Shapes.Path
    Friend WithEvents Path_906 As System.Windows.Shapes.Path
    Friend WithEvents Path_907 As System.Windows.Shapes.Path
    Friend WithEvents Path_908 As System.Windows.Shapes.Path
    Friend WithEvents Path_909 As System.Windows.Shapes.Path
    Friend WithEvents Path_910 As System.Windows.Shapes.Path
    Friend WithEvents Path_911 As System.Windows.Shapes.Path
    Friend WithEvents Path_912 As System.Windows.Shapes.Path
    Friend WithEvents Path_913 As System.Windows.Shapes.Path
    Friend WithEvents Path_914 As System.Windows.Shapes.Path
    Friend WithEvents Path_915 As System.Windows.Shapes.Path
    Friend WithEvents Path_916 As System.Windows.Shapes.Path
    Friend WithEvents Path_917 As System.Windows.Shapes.Path
    Friend WithEvents Path_918 As System.Windows.Shapes.Path
    Friend WithEvents Path_919 As System.Windows.Shapes.Path
    Friend WithEvents Path_920 As System.Windows.Shapes.Path
    Friend WithEvents Path_921 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_922 and Group_924 sit on either side of Path_923, but the numbering alone does not
    ''' show whether Path_923 is inside either Canvas, because nesting is set where children are
    ''' added, not by these declarations.
    ''' </summary>
    Friend WithEvents Group_922 As System.Windows.Controls.Canvas
    Friend WithEvents Path_923 As System.Windows.Shapes.Path
    Friend WithEvents Group_924 As System.Windows.Controls.Canvas
    Friend WithEvents Path_925 As System.Windows.Shapes.Path
    Friend WithEvents Path_926 As System.Windows.Shapes.Path
    Friend WithEvents Path_927 As System.Windows.Shapes.Path
    Friend WithEvents Path_928 As System.Windows.Shapes.Path
    Friend WithEvents Path_929 As System.Windows.Shapes.Path
    Friend WithEvents Path_930 As System.Windows.Shapes.Path
    Friend WithEvents Path_931 As System.Windows.Shapes.Path
    Friend WithEvents Path_932 As System.Windows.Shapes.Path
    Friend WithEvents Path_933 As System.Windows.Shapes.Path
    Friend WithEvents Path_934 As System.Windows.Shapes.Path
    Friend WithEvents Path_935 As System.Windows.Shapes.Path
    Friend WithEvents Path_936 As System.Windows.Shapes.Path
    Friend WithEvents Path_937 As System.Windows.Shapes.Path
    Friend WithEvents Path_938 As System.Windows.Shapes.Path
    Friend WithEvents Path_939 As System.Windows.Shapes.Path
    Friend WithEvents Path_940 As System.Windows.Shapes.Path
    Friend WithEvents Path_941 As System.Windows.Shapes.Path
    Friend WithEvents Path_942 As System.Windows.Shapes.Path
    Friend WithEvents Path_943 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_944 ends this range. Renaming or removing any field here makes every Handles clause or
    ''' reference that uses its name fail to compile.
    ''' </summary>
    Friend WithEvents Path_944 As System.Windows.Shapes.Path
#End Region

End Class
