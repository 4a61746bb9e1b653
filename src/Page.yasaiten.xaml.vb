' Holds the Page user control's references to its drawn elements: Canvas containers named Group or
' yasaiten, vector Path shapes, and a single Image. The class is declared Partial, so these fields
' are shared with any other part of Page, which must assign them before use. The fields themselves
' carry no geometry, layout or behaviour; they only name the objects so code can reach them.
Imports System.Windows
Imports System.Windows.Browser
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Resources
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, not only from Page.
    ''' WithEvents means that a Sub with a Handles clause naming one of these fields is detached
    ''' from the old object and attached to the new one whenever the field is reassigned. So
    ''' replacing an element in code keeps its handlers working without manual AddHandler calls.
    ''' </summary>
    Friend WithEvents Group_51 As System.Windows.Controls.Canvas
    Friend WithEvents Path_847 As System.Windows.Shapes.Path
    Friend WithEvents Group_52 As System.Windows.Controls.Canvas
    Friend WithEvents Path_848 As System.Windows.Shapes.Path
    Friend WithEvents Group_53 As System.Windows.Controls.Canvas
    Friend WithEvents Path_868 As System.Windows.Shapes.Path
    Friend WithEvents Group_54 As System.Windows.Controls.Canvas
    Friend WithEvents Path_869 As System.Windows.Shapes.Path
    Friend WithEvents Path_888 As System.Windows.Shapes.Path
    Friend WithEvents Group_55 As System.Windows.Controls.Canvas
    Friend WithEvents Path_889 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Image_21 is the only Image field declared here. Unlike the Path fields, it is a
    ''' Controls.Image and not a Shape, so it has no Fill, Stroke or Data properties. Code that
    ''' treats every drawn element as a Shape must skip it.
    ''' </summary>
    Friend WithEvents Image_21 As System.Windows.Controls.Image
    Friend WithEvents Group_56 As System.Windows.Controls.Canvas
    Friend WithEvents Group_57 As System.Windows.Controls.Canvas
    Friend WithEvents Path_891 As System.Windows.Shapes.Path
    Friend WithEvents Path_922 As System.Windows.Shapes.Path
    Friend WithEvents Path_924 As System.Windows.Shapes.Path
    Friend WithEvents Path_957 As System.Windows.Shapes.Path
    Friend WithEvents Path_959 As System.Windows.Shapes.Path
    Friend WithEvents Path_989 As System.Windows.Shapes.Path
    Friend WithEvents Path_991 As System.Windows.Shapes.Path
    Friend WithEvents Path_1017 As System.Windows.Shapes.Path
    Friend WithEvents Path_1019 As System.Windows.Shapes.Path
    Friend WithEvents Path_1038 As System.Windows.Shapes.Path
    Friend WithEvents Path_1041 As System.Windows.Shapes.Path
    Friend WithEvents Path_1042 As System.Windows.Shapes.Path
    Friend WithEvents Path_1062 As System.Windows.Shapes.Path
    Friend WithEvents Path_1063 As System.Windows.Shapes.Path
    Friend WithEvents Path_1083 As System.Windows.Shapes.Path
    ''' <summary>
    ''' yasaiten is a Canvas like the Group fields. A Canvas places each child by its attached Left
    ''' and Top values rather than by flowing the children in order, so moving this one container
    ''' shifts every child it holds together.
    ''' </summary>
    Friend WithEvents yasaiten As System.Windows.Controls.Canvas
    Friend WithEvents Group15 As System.Windows.Controls.Canvas
    Friend WithEvents Group_58 As System.Windows.Controls.Canvas
    Friend WithEvents Group_59 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Group15 and Path15 break the underscore pattern used by the other names. Any lookup by
    ''' element name has to use them exactly as spelled here.
    ''' </summary>
    Friend WithEvents Path15 As System.Windows.Shapes.Path
    Friend WithEvents Path_1085 As System.Windows.Shapes.Path
    Friend WithEvents Path_1086 As System.Windows.Shapes.Path
    Friend WithEvents Group_60 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1106 As System.Windows.Shapes.Path
    Friend WithEvents Path_1107 As System.Windows.Shapes.Path
    Friend WithEvents Path_1126 As System.Windows.Shapes.Path
    Friend WithEvents Path_1127 As System.Windows.Shapes.Path
    Friend WithEvents Path_1129 As System.Windows.Shapes.Path
    Friend WithEvents Path_1160 As System.Windows.Shapes.Path
    Friend WithEvents Path_1162 As System.Windows.Shapes.Path
    Friend WithEvents Path_1195 As System.Windows.Shapes.Path
    Friend WithEvents Path_1197 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_61 is the last Canvas in the list. The Path fields after it are only declared here,
    ''' and this file does not show which container actually holds each of them.
    ''' </summary>
    Friend WithEvents Group_61 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1227 As System.Windows.Shapes.Path
    Friend WithEvents Path_1229 As System.Windows.Shapes.Path
    Friend WithEvents Path_1255 As System.Windows.Shapes.Path
    Friend WithEvents Path_1257 As System.Windows.Shapes.Path
    Friend WithEvents Path_1278 As System.Windows.Shapes.Path
    Friend WithEvents Path_1279 As System.Windows.Shapes.Path
    Friend WithEvents Path_1299 As System.Windows.Shapes.Path
    Friend WithEvents Path_1300 As System.Windows.Shapes.Path
    Friend WithEvents Path_1319 As System.Windows.Shapes.Path
    Friend WithEvents Path_1322 As System.Windows.Shapes.Path
    Friend WithEvents Path_1323 As System.Windows.Shapes.Path
    Friend WithEvents Path_1343 As System.Windows.Shapes.Path
    Friend WithEvents Path_1344 As System.Windows.Shapes.Path
    Friend WithEvents Path_1363 As System.Windows.Shapes.Path
    Friend WithEvents Path_1366 As System.Windows.Shapes.Path
    Friend WithEvents Path_1367 As System.Windows.Shapes.Path
    Friend WithEvents Path_1387 As System.Windows.Shapes.Path
    Friend WithEvents Path_1388 As System.Windows.Shapes.Path
    Friend WithEvents Path_1407 As System.Windows.Shapes.Path
    Friend WithEvents Path_1410 As System.Windows.Shapes.Path
    Friend WithEvents Path_1411 As System.Windows.Shapes.Path
    Friend WithEvents Path_1431 As System.Windows.Shapes.Path
    Friend WithEvents Path_1432 As System.Windows.Shapes.Path
    Friend WithEvents Path_1451 As System.Windows.Shapes.Path
    Friend WithEvents Path_1452 As System.Windows.Shapes.Path
    Friend WithEvents Path_1454 As System.Windows.Shapes.Path
    Friend WithEvents Path_1485 As System.Windows.Shapes.Path
    Friend WithEvents Path_1487 As System.Windows.Shapes.Path
    Friend WithEvents Path_1520 As System.Windows.Shapes.Path
    Friend WithEvents Path_1522 As System.Windows.Shapes.Path
    Friend WithEvents Path_1552 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Every field here starts as Nothing until it is assigned. Reading a property of any of them
    ''' earlier, for example Path_1554.Data, throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Path_1554 As System.Windows.Shapes.Path
End Class
