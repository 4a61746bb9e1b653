' Declares, as part of the partial Page user control, a run of element references: most are Path
' shapes, with a few Canvas panels interleaved among them. The fields hold no logic of their own
' and only give the rest of the Page class typed, named handles to drawing elements. Because each
' field is declared WithEvents, any method in the class that names one of them in a Handles clause
' is attached to whatever object the field currently holds, and is detached again when the field
' is reassigned. Until it is assigned, each field is Nothing, so reaching a member through it
' before then throws a NullReferenceException.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or replace these references, not only
    ''' Page itself. Replacing one through WithEvents moves its Handles-clause handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents Path_1104 As System.Windows.Shapes.Path
    Friend WithEvents Path_1105 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_1106 and Group_1107 are typed as Canvas, a panel that can hold child elements placed
    ''' by Canvas attached properties. The Path fields, by contrast, each refer to a single shape.
    ''' </summary>
    Friend WithEvents Group_1106 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1107 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1108 As System.Windows.Shapes.Path
    Friend WithEvents Path_1109 As System.Windows.Shapes.Path
    Friend WithEvents Path_1110 As System.Windows.Shapes.Path
    Friend WithEvents Path_1111 As System.Windows.Shapes.Path
    Friend WithEvents Path_1112 As System.Windows.Shapes.Path
    Friend WithEvents Path_1113 As System.Windows.Shapes.Path
    Friend WithEvents Path_1114 As System.Windows.Shapes.Path
    Friend WithEvents Path_1115 As System.Windows.Shapes.Path
    Friend WithEvents Path_1116 As System.Windows.Shapes.Path
    Friend WithEvents Path_1117 As System.Windows.Shapes.Path
    Friend WithEvents Path_1118 As System.Windows.Shapes.Path
    Friend WithEvents Path_1119 As System.Windows.Shapes.Path
    Friend WithEvents Path_1120 As System.Windows.Shapes.Path
    Friend WithEvents Path_1121 As System.Windows.Shapes.Path
    Friend WithEvents Path_1122 As System.Windows.Shapes.Path
    Friend WithEvents Path_1123 As System.Windows.Shapes.Path
    Friend WithEvents Path_1124 As System.Windows.Shapes.Path
    Friend WithEvents Path_1125 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The order of these declarations has no effect on visual nesting or drawing order. Those
    ''' depend on where the elements sit in the element tree, not on the order of the fields.
    ''' </summary>
    Friend WithEvents Group_1126 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1127 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1128 As System.Windows.Shapes.Path
    Friend WithEvents Group_1129 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1130 As System.Windows.Shapes.Path
    Friend WithEvents Path_1131 As System.Windows.Shapes.Path
    Friend WithEvents Path_1132 As System.Windows.Shapes.Path
    Friend WithEvents Path_1133 As System.Windows.Shapes.Path
    Friend WithEvents Path_1134 As System.Windows.Shapes.Path
    Friend WithEvents Path_1135 As System.Windows.Shapes.Path
    Friend WithEvents Path_1136 As System.Windows.Shapes.Path
    Friend WithEvents Path_1137 As System.Windows.Shapes.Path
    Friend WithEvents Path_1138 As System.Windows.Shapes.Path
    Friend WithEvents Path_1139 As System.Windows.Shapes.Path
    Friend WithEvents Path_1140 As System.Windows.Shapes.Path
    Friend WithEvents Path_1141 As System.Windows.Shapes.Path
    Friend WithEvents Path_1142 As System.Windows.Shapes.Path
    Friend WithEvents Path_1143 As System.Windows.Shapes.Path
    Friend WithEvents Path_1144 As System.Windows.Shapes.Path
    Friend WithEvents Path_1145 As System.Windows.Shapes.Path
    Friend WithEvents Path_1146 As System.Windows.Shapes.Path
    Friend WithEvents Path_1147 As System.Windows.Shapes.Path
    Friend WithEvents Path_1148 As System.Windows.Shapes.Path
    Friend WithEvents Path_1149 As System.Windows.Shapes.Path
    Friend WithEvents Path_1150 As System.Windows.Shapes.Path
    Friend WithEvents Path_1151 As System.Windows.Shapes.Path
    Friend WithEvents Path_1152 As System.Windows.Shapes.Path
    Friend WithEvents Path_1153 As System.Windows.Shapes.Path
    Friend WithEvents Path_1154 As System.Windows.Shapes.Path
    Friend WithEvents Path_1155 As System.Windows.Shapes.Path
    Friend WithEvents Path_1156 As System.Windows.Shapes.Path
    Friend WithEvents Path_1157 As System.Windows.Shapes.Path
    Friend WithEvents Path_1158 As System.Windows.Shapes.Path
    Friend WithEvents Path_1159 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A WithEvents field of type Canvas exposes Canvas events to Handles clauses. Handlers written
    ''' against Group_1160 or Group_1162 must therefore match Canvas event signatures rather than
    ''' those of Path.
    ''' </summary>
    Friend WithEvents Group_1160 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1161 As System.Windows.Shapes.Path
    Friend WithEvents Group_1162 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1163 As System.Windows.Shapes.Path
    Friend WithEvents Path_1164 As System.Windows.Shapes.Path
    Friend WithEvents Path_1165 As System.Windows.Shapes.Path
    Friend WithEvents Path_1166 As System.Windows.Shapes.Path
    Friend WithEvents Path_1167 As System.Windows.Shapes.Path
    Friend WithEvents Path_1168 As System.Windows.Shapes.Path
    Friend WithEvents Path_1169 As System.Windows.Shapes.Path
    Friend WithEvents Path_1170 As System.Windows.Shapes.Path
    Friend WithEvents Path_1171 As System.Windows.Shapes.Path
    Friend WithEvents Path_1172 As System.Windows.Shapes.Path
    Friend WithEvents Path_1173 As System.Windows.Shapes.Path
    Friend WithEvents Path_1174 As System.Windows.Shapes.Path
    Friend WithEvents Path_1175 As System.Windows.Shapes.Path
    Friend WithEvents Path_1176 As System.Windows.Shapes.Path
    Friend WithEvents Path_1177 As System.Windows.Shapes.Path
    Friend WithEvents Path_1178 As System.Windows.Shapes.Path
    Friend WithEvents Path_1179 As System.Windows.Shapes.Path
    Friend WithEvents Path_1180 As System.Windows.Shapes.Path
    Friend WithEvents Path_1181 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_1182 ends the declared range. A WithEvents declaration never creates its object, so any
    ''' field added here also needs an assignment before it is used.
    ''' </summary>
    Friend WithEvents Path_1182 As System.Windows.Shapes.Path

End Class
