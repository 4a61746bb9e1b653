' Declares Friend WithEvents references to Path, Rectangle and Canvas elements as part of the
' partial Page user control. Nothing in this part assigns them, so each field holds Nothing until
' it is set. Because every field is WithEvents, any method of Page can subscribe to its events
' with a Handles clause. Reassigning a field moves those Handles subscriptions from the old object
' to the new one.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Fields named Line_ are typed as Path, not Line, so any code that reads or changes them must
    ''' use Path members such as Data rather than X1 or Y1.
    ''' </summary>
    Friend WithEvents Line_41 As System.Windows.Shapes.Path
    Friend WithEvents Line_42 As System.Windows.Shapes.Path
    Friend WithEvents Line_43 As System.Windows.Shapes.Path
    Friend WithEvents Line_44 As System.Windows.Shapes.Path
    Friend WithEvents Line_45 As System.Windows.Shapes.Path
    Friend WithEvents Path_42 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_ fields are Canvas panels, which position their children with the attached Canvas.Left
    ''' and Canvas.Top properties.
    ''' </summary>
    Friend WithEvents Group_14 As System.Windows.Controls.Canvas
    Friend WithEvents Path_43 As System.Windows.Shapes.Path
    Friend WithEvents Path_44 As System.Windows.Shapes.Path
    Friend WithEvents Path_45 As System.Windows.Shapes.Path
    Friend WithEvents Path_46 As System.Windows.Shapes.Path
    Friend WithEvents Path_47 As System.Windows.Shapes.Path
    Friend WithEvents Path_48 As System.Windows.Shapes.Path
    Friend WithEvents Path_49 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Each menu_ Canvas (menu_ebiten, menu_yasaiten, menu_tamago) is declared just before the same
    ''' run of fields. That run is a Group Canvas, a Group_ Canvas, one Rectangle, two Paths and
    ''' another Group_ Canvas, followed by Line paths.
    ''' </summary>
    Friend WithEvents menu_ebiten As System.Windows.Controls.Canvas
    Friend WithEvents Group6 As System.Windows.Controls.Canvas
    Friend WithEvents Group_15 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Rectangle5, Rectangle6 and Rectangle7 are the only Rectangle fields declared here. Code that
    ''' expects a Path at these positions would need a cast that fails at run time.
    ''' </summary>
    Friend WithEvents Rectangle5 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path6 As System.Windows.Shapes.Path
    Friend WithEvents Path_50 As System.Windows.Shapes.Path
    Friend WithEvents Group_16 As System.Windows.Controls.Canvas
    Friend WithEvents Line5 As System.Windows.Shapes.Path
    Friend WithEvents Line_46 As System.Windows.Shapes.Path
    Friend WithEvents Line_47 As System.Windows.Shapes.Path
    Friend WithEvents Line_48 As System.Windows.Shapes.Path
    Friend WithEvents Line_49 As System.Windows.Shapes.Path
    Friend WithEvents Line_50 As System.Windows.Shapes.Path
    Friend WithEvents Line_51 As System.Windows.Shapes.Path
    Friend WithEvents Line_52 As System.Windows.Shapes.Path
    Friend WithEvents Line_53 As System.Windows.Shapes.Path
    Friend WithEvents Line_54 As System.Windows.Shapes.Path
    Friend WithEvents Path_51 As System.Windows.Shapes.Path
    Friend WithEvents Group_17 As System.Windows.Controls.Canvas
    Friend WithEvents Path_52 As System.Windows.Shapes.Path
    Friend WithEvents Path_53 As System.Windows.Shapes.Path
    Friend WithEvents Path_54 As System.Windows.Shapes.Path
    ''' <summary>
    ''' menu_yasaiten follows the same declaration pattern as menu_ebiten, with its own numbered
    ''' Group, Rectangle, Path and Line fields.
    ''' </summary>
    Friend WithEvents menu_yasaiten As System.Windows.Controls.Canvas
    Friend WithEvents Group7 As System.Windows.Controls.Canvas
    Friend WithEvents Group_18 As System.Windows.Controls.Canvas
    Friend WithEvents Rectangle6 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path7 As System.Windows.Shapes.Path
    Friend WithEvents Path_55 As System.Windows.Shapes.Path
    Friend WithEvents Group_19 As System.Windows.Controls.Canvas
    Friend WithEvents Line6 As System.Windows.Shapes.Path
    Friend WithEvents Line_55 As System.Windows.Shapes.Path
    Friend WithEvents Line_56 As System.Windows.Shapes.Path
    Friend WithEvents Line_57 As System.Windows.Shapes.Path
    Friend WithEvents Line_58 As System.Windows.Shapes.Path
    Friend WithEvents Line_59 As System.Windows.Shapes.Path
    Friend WithEvents Line_60 As System.Windows.Shapes.Path
    Friend WithEvents Line_61 As System.Windows.Shapes.Path
    Friend WithEvents Line_62 As System.Windows.Shapes.Path
    Friend WithEvents Line_63 As System.Windows.Shapes.Path
    Friend WithEvents Path_56 As System.Windows.Shapes.Path
    Friend WithEvents Group_20 As System.Windows.Controls.Canvas
    Friend WithEvents Path_57 As System.Windows.Shapes.Path
    Friend WithEvents Path_58 As System.Windows.Shapes.Path
    Friend WithEvents Path_59 As System.Windows.Shapes.Path
    Friend WithEvents Path_60 As System.Windows.Shapes.Path
    Friend WithEvents Path_61 As System.Windows.Shapes.Path
    Friend WithEvents Path_62 As System.Windows.Shapes.Path
    Friend WithEvents Path_63 As System.Windows.Shapes.Path
    ''' <summary>
    ''' menu_tamago starts the last run of fields, and that run ends with Line_69.
    ''' </summary>
    Friend WithEvents menu_tamago As System.Windows.Controls.Canvas
    Friend WithEvents Group8 As System.Windows.Controls.Canvas
    Friend WithEvents Group_21 As System.Windows.Controls.Canvas
    Friend WithEvents Rectangle7 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path8 As System.Windows.Shapes.Path
    Friend WithEvents Path_64 As System.Windows.Shapes.Path
    Friend WithEvents Group_22 As System.Windows.Controls.Canvas
    Friend WithEvents Line7 As System.Windows.Shapes.Path
    Friend WithEvents Line_64 As System.Windows.Shapes.Path
    Friend WithEvents Line_65 As System.Windows.Shapes.Path
    Friend WithEvents Line_66 As System.Windows.Shapes.Path
    Friend WithEvents Line_67 As System.Windows.Shapes.Path
    Friend WithEvents Line_68 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Line_69 is the final field in this part. A field added to the class must have a name no
    ''' other part of Page already uses, or the class will not compile.
    ''' </summary>
    Friend WithEvents Line_69 As System.Windows.Shapes.Path

End Class
