' Declares the element fields of a partial Page class derived from UserControl; its elements
' include Path and Ellipse shapes, Canvas containers, a DataGrid and a TextBlock. Each field is
' Friend WithEvents, so other parts of the partial class in the same assembly can read it and
' attach handlers with Handles clauses. The fields have no initializers and start as Nothing, so
' each must be assigned to its element before its members are used, or a NullReferenceException
' follows. Reassigning a WithEvents field detaches Handles-clause handlers from the old object and
' attaches them to the new one.
Imports System.Windows.Controls

Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' Shape types are written in full with the System.Windows.Shapes namespace, since this file
    ''' imports only System.Windows.Controls.
    ''' </summary>
    Friend WithEvents Line_98 As System.Windows.Shapes.Path
    Friend WithEvents Line_99 As System.Windows.Shapes.Path
    Friend WithEvents Path_89 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas places each child at absolute coordinates given by the Canvas.Left and Canvas.Top
    ''' attached properties; it does not size or arrange the child by measurement.
    ''' </summary>
    Friend WithEvents Group_32 As System.Windows.Controls.Canvas
    Friend WithEvents Path_90 As System.Windows.Shapes.Path
    Friend WithEvents Path_91 As System.Windows.Shapes.Path
    Friend WithEvents Path_92 As System.Windows.Shapes.Path
    Friend WithEvents Path_93 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A DataGrid shows no rows until its ItemsSource or Items is filled. Because the field is
    ''' WithEvents, handlers for grid events such as SelectionChanged can bind to it with a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents DataGrid1 As System.Windows.Controls.DataGrid
    Friend WithEvents TextBlock1 As System.Windows.Controls.TextBlock
    Friend WithEvents suudon As System.Windows.Controls.Canvas
    Friend WithEvents Group13 As System.Windows.Controls.Canvas
    Friend WithEvents Group_36 As System.Windows.Controls.Canvas
    Friend WithEvents Group_37 As System.Windows.Controls.Canvas
    Friend WithEvents Path13 As System.Windows.Shapes.Path
    Friend WithEvents Path_105 As System.Windows.Shapes.Path
    Friend WithEvents Group_38 As System.Windows.Controls.Canvas
    Friend WithEvents Path_106 As System.Windows.Shapes.Path
    Friend WithEvents Path_107 As System.Windows.Shapes.Path
    Friend WithEvents Path_108 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This field has the same name as its type, so inside this class the bare name Ellipse means
    ''' the field. The type must therefore be written qualified, as on this line.
    ''' </summary>
    Friend WithEvents Ellipse As System.Windows.Shapes.Ellipse
    Friend WithEvents Path_109 As System.Windows.Shapes.Path
    Friend WithEvents Group_39 As System.Windows.Controls.Canvas
    Friend WithEvents Path_110 As System.Windows.Shapes.Path
    Friend WithEvents Group_40 As System.Windows.Controls.Canvas
    Friend WithEvents Path_111 As System.Windows.Shapes.Path
    Friend WithEvents Group_41 As System.Windows.Controls.Canvas
    Friend WithEvents Path_112 As System.Windows.Shapes.Path
    Friend WithEvents Group_42 As System.Windows.Controls.Canvas
    Friend WithEvents Path_113 As System.Windows.Shapes.Path
    Friend WithEvents Group_43 As System.Windows.Controls.Canvas
    Friend WithEvents Path_114 As System.Windows.Shapes.Path
    Friend WithEvents Group_44 As System.Windows.Controls.Canvas
    Friend WithEvents Path_115 As System.Windows.Shapes.Path
    Friend WithEvents Group_45 As System.Windows.Controls.Canvas
    Friend WithEvents Path_116 As System.Windows.Shapes.Path
    Friend WithEvents Group_46 As System.Windows.Controls.Canvas
    Friend WithEvents Path_117 As System.Windows.Shapes.Path
    Friend WithEvents Ellipse_24 As System.Windows.Shapes.Ellipse
    Friend WithEvents Path_118 As System.Windows.Shapes.Path
    Friend WithEvents Group_47 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Path_119 through Path_157 are thirty-nine consecutive Path fields with no Canvas field
    ''' declared among them.
    ''' </summary>
    Friend WithEvents Path_119 As System.Windows.Shapes.Path
    Friend WithEvents Path_120 As System.Windows.Shapes.Path
    Friend WithEvents Path_121 As System.Windows.Shapes.Path
    Friend WithEvents Path_122 As System.Windows.Shapes.Path
    Friend WithEvents Path_123 As System.Windows.Shapes.Path
    Friend WithEvents Path_124 As System.Windows.Shapes.Path
    Friend WithEvents Path_125 As System.Windows.Shapes.Path
    Friend WithEvents Path_126 As System.Windows.Shapes.Path
    Friend WithEvents Path_127 As System.Windows.Shapes.Path
    Friend WithEvents Path_128 As System.Windows.Shapes.Path
    Friend WithEvents Path_129 As System.Windows.Shapes.Path
    Friend WithEvents Path_130 As System.Windows.Shapes.Path
    Friend WithEvents Path_131 As System.Windows.Shapes.Path
    Friend WithEvents Path_132 As System.Windows.Shapes.Path
    Friend WithEvents Path_133 As System.Windows.Shapes.Path
    Friend WithEvents Path_134 As System.Windows.Shapes.Path
    Friend WithEvents Path_135 As System.Windows.Shapes.Path
    Friend WithEvents Path_136 As System.Windows.Shapes.Path
    Friend WithEvents Path_137 As System.Windows.Shapes.Path
    Friend WithEvents Path_138 As System.Windows.Shapes.Path
    Friend WithEvents Path_139 As System.Windows.Shapes.Path
    Friend WithEvents Path_140 As System.Windows.Shapes.Path
    Friend WithEvents Path_141 As System.Windows.Shapes.Path
    Friend WithEvents Path_142 As System.Windows.Shapes.Path
    Friend WithEvents Path_143 As System.Windows.Shapes.Path
    Friend WithEvents Path_144 As System.Windows.Shapes.Path
    Friend WithEvents Path_145 As System.Windows.Shapes.Path
    Friend WithEvents Path_146 As System.Windows.Shapes.Path
    Friend WithEvents Path_147 As System.Windows.Shapes.Path
    Friend WithEvents Path_148 As System.Windows.Shapes.Path
    Friend WithEvents Path_149 As System.Windows.Shapes.Path
    Friend WithEvents Path_150 As System.Windows.Shapes.Path
    Friend WithEvents Path_151 As System.Windows.Shapes.Path
    Friend WithEvents Path_152 As System.Windows.Shapes.Path
    Friend WithEvents Path_153 As System.Windows.Shapes.Path
    Friend WithEvents Path_154 As System.Windows.Shapes.Path
    Friend WithEvents Path_155 As System.Windows.Shapes.Path
    Friend WithEvents Path_156 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Like every field above, this one is Nothing when a Page is constructed and stays so until it
    ''' is assigned.
    ''' </summary>
    Friend WithEvents Path_157 As System.Windows.Shapes.Path

End Class
