' Declares, as part of the Page user control, fields for the canvases, rectangles and paths that
' make up three menu graphics, arranged around the canvases menu_jakoten, menu_agemaki and
' menu_reset. No field is given a value here, so each stays Nothing until it is assigned, and code
' that reads one must run after that. Because every field is WithEvents, a method of Page can
' handle its events through a Handles clause, and assigning a new object to a field moves those
' handlers to it.
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Line_70 through Line_72, like every Line field below, are typed Path rather than Line, so
    ''' each draws whatever geometry it is given and is not limited to a two-point segment.
    ''' </summary>
    Friend WithEvents Line_70 As System.Windows.Shapes.Path
    Friend WithEvents Line_71 As System.Windows.Shapes.Path
    Friend WithEvents Line_72 As System.Windows.Shapes.Path
    Friend WithEvents Path_65 As System.Windows.Shapes.Path
    Friend WithEvents Group_23 As System.Windows.Controls.Canvas
    Friend WithEvents Path_66 As System.Windows.Shapes.Path
    Friend WithEvents Path_67 As System.Windows.Shapes.Path
    Friend WithEvents Path_68 As System.Windows.Shapes.Path
    Friend WithEvents Path_69 As System.Windows.Shapes.Path
    Friend WithEvents Path_70 As System.Windows.Shapes.Path
    Friend WithEvents Path_71 As System.Windows.Shapes.Path
    Friend WithEvents Path_72 As System.Windows.Shapes.Path
    ''' <summary>
    ''' menu_jakoten is a Canvas, so any children it holds are placed by Canvas.Left and Canvas.Top
    ''' values and are not arranged by a layout pass.
    ''' </summary>
    Friend WithEvents menu_jakoten As System.Windows.Controls.Canvas
    Friend WithEvents Group9 As System.Windows.Controls.Canvas
    Friend WithEvents Group_24 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Rectangle8 is the only Rectangle in the run that starts at menu_jakoten; Rectangle9 and
    ''' Rectangle10 sit at the same position in the two runs that follow.
    ''' </summary>
    Friend WithEvents Rectangle8 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path9 As System.Windows.Shapes.Path
    Friend WithEvents Path_73 As System.Windows.Shapes.Path
    Friend WithEvents Group_25 As System.Windows.Controls.Canvas
    Friend WithEvents Line8 As System.Windows.Shapes.Path
    Friend WithEvents Line_73 As System.Windows.Shapes.Path
    Friend WithEvents Line_74 As System.Windows.Shapes.Path
    Friend WithEvents Line_75 As System.Windows.Shapes.Path
    Friend WithEvents Line_76 As System.Windows.Shapes.Path
    Friend WithEvents Line_77 As System.Windows.Shapes.Path
    Friend WithEvents Line_78 As System.Windows.Shapes.Path
    Friend WithEvents Line_79 As System.Windows.Shapes.Path
    Friend WithEvents Line_80 As System.Windows.Shapes.Path
    Friend WithEvents Line_81 As System.Windows.Shapes.Path
    Friend WithEvents Path_74 As System.Windows.Shapes.Path
    Friend WithEvents Group_26 As System.Windows.Controls.Canvas
    Friend WithEvents Path_75 As System.Windows.Shapes.Path
    Friend WithEvents Path_76 As System.Windows.Shapes.Path
    Friend WithEvents Path_77 As System.Windows.Shapes.Path
    Friend WithEvents Path_78 As System.Windows.Shapes.Path
    ''' <summary>
    ''' menu_agemaki starts a run with the same order of types as the run after menu_jakoten,
    ''' through Group_29, but it ends with seven paths where the first run has four.
    ''' </summary>
    Friend WithEvents menu_agemaki As System.Windows.Controls.Canvas
    Friend WithEvents Group10 As System.Windows.Controls.Canvas
    Friend WithEvents Group_27 As System.Windows.Controls.Canvas
    Friend WithEvents Rectangle9 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path10 As System.Windows.Shapes.Path
    Friend WithEvents Path_79 As System.Windows.Shapes.Path
    Friend WithEvents Group_28 As System.Windows.Controls.Canvas
    Friend WithEvents Line9 As System.Windows.Shapes.Path
    Friend WithEvents Line_82 As System.Windows.Shapes.Path
    Friend WithEvents Line_83 As System.Windows.Shapes.Path
    Friend WithEvents Line_84 As System.Windows.Shapes.Path
    Friend WithEvents Line_85 As System.Windows.Shapes.Path
    Friend WithEvents Line_86 As System.Windows.Shapes.Path
    Friend WithEvents Line_87 As System.Windows.Shapes.Path
    Friend WithEvents Line_88 As System.Windows.Shapes.Path
    Friend WithEvents Line_89 As System.Windows.Shapes.Path
    Friend WithEvents Line_90 As System.Windows.Shapes.Path
    Friend WithEvents Path_80 As System.Windows.Shapes.Path
    Friend WithEvents Group_29 As System.Windows.Controls.Canvas
    Friend WithEvents Path_81 As System.Windows.Shapes.Path
    Friend WithEvents Path_82 As System.Windows.Shapes.Path
    Friend WithEvents Path_83 As System.Windows.Shapes.Path
    Friend WithEvents Path_84 As System.Windows.Shapes.Path
    Friend WithEvents Path_85 As System.Windows.Shapes.Path
    Friend WithEvents Path_86 As System.Windows.Shapes.Path
    Friend WithEvents Path_87 As System.Windows.Shapes.Path
    ''' <summary>
    ''' menu_reset starts the last run, which keeps the same order through Group_31 and Line10 and
    ''' then ends after eight Line fields, with no trailing canvas or paths.
    ''' </summary>
    Friend WithEvents menu_reset As System.Windows.Controls.Canvas
    Friend WithEvents Group11 As System.Windows.Controls.Canvas
    Friend WithEvents Group_30 As System.Windows.Controls.Canvas
    Friend WithEvents Rectangle10 As System.Windows.Shapes.Rectangle
    Friend WithEvents Path11 As System.Windows.Shapes.Path
    Friend WithEvents Path_88 As System.Windows.Shapes.Path
    Friend WithEvents Group_31 As System.Windows.Controls.Canvas
    Friend WithEvents Line10 As System.Windows.Shapes.Path
    Friend WithEvents Line_91 As System.Windows.Shapes.Path
    Friend WithEvents Line_92 As System.Windows.Shapes.Path
    Friend WithEvents Line_93 As System.Windows.Shapes.Path
    Friend WithEvents Line_94 As System.Windows.Shapes.Path
    Friend WithEvents Line_95 As System.Windows.Shapes.Path
    Friend WithEvents Line_96 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Numbering runs on across all three menus, Line_70 to Line_97 and Path_65 to Path_88, so any
    ''' new shape needs a name not already used in Page.
    ''' </summary>
    Friend WithEvents Line_97 As System.Windows.Shapes.Path
End Class
