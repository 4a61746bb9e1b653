' Declares Friend WithEvents fields on the Page user control, each holding either a Path shape or
' a Canvas group, so that code in the same assembly can reach these visual elements by name and
' bind their events through Handles clauses.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes
Imports System.IO.IsolatedStorage
Imports System.Windows.Markup

Partial Public Class Page
    Inherits UserControl

#Region "Fields"

    ''' <summary>
    ''' Each WithEvents field stays Nothing until something assigns it, so reading a member such as
    ''' Data or Fill through it before then throws a NullReferenceException. Assigning a new object
    ''' to the field detaches any Handles-clause handlers from the previous object and attaches them
    ''' to the new one, so replacing a shape at run time keeps its handlers wired.
    ''' </summary>
    Friend WithEvents Path_1183 As System.Windows.Shapes.Path
    Friend WithEvents Path_1184 As System.Windows.Shapes.Path
    Friend WithEvents Path_1185 As System.Windows.Shapes.Path
    Friend WithEvents Path_1186 As System.Windows.Shapes.Path
    Friend WithEvents Path_1187 As System.Windows.Shapes.Path
    Friend WithEvents Path_1188 As System.Windows.Shapes.Path
    Friend WithEvents Path_1189 As System.Windows.Shapes.Path
    Friend WithEvents Path_1190 As System.Windows.Shapes.Path
    Friend WithEvents Path_1191 As System.Windows.Shapes.Path
    Friend WithEvents Path_1192 As System.Windows.Shapes.Path
    Friend WithEvents Path_1193 As System.Windows.Shapes.Path
    Friend WithEvents Path_1194 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_1195 is a Canvas, a panel that places its children by their attached Left and Top
    ''' coordinates. Declaring the neighbouring Path fields here does not make them children of this
    ''' Canvas, because parenting depends only on which Children collection an element is added to.
    ''' </summary>
    Friend WithEvents Group_1195 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1196 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The order of these declarations, with Group fields interleaved among single Paths, has no
    ''' effect on drawing. Drawing order inside a Canvas follows each child's position in the
    ''' Children collection and its Canvas.ZIndex value.
    ''' </summary>
    Friend WithEvents Group_1197 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1198 As System.Windows.Shapes.Path
    Friend WithEvents Path_1199 As System.Windows.Shapes.Path
    Friend WithEvents Path_1200 As System.Windows.Shapes.Path
    Friend WithEvents Path_1201 As System.Windows.Shapes.Path
    Friend WithEvents Path_1202 As System.Windows.Shapes.Path
    Friend WithEvents Path_1203 As System.Windows.Shapes.Path
    Friend WithEvents Path_1204 As System.Windows.Shapes.Path
    Friend WithEvents Path_1205 As System.Windows.Shapes.Path
    Friend WithEvents Path_1206 As System.Windows.Shapes.Path
    Friend WithEvents Path_1207 As System.Windows.Shapes.Path
    Friend WithEvents Path_1208 As System.Windows.Shapes.Path
    Friend WithEvents Path_1209 As System.Windows.Shapes.Path
    Friend WithEvents Path_1210 As System.Windows.Shapes.Path
    Friend WithEvents Path_1211 As System.Windows.Shapes.Path
    Friend WithEvents Path_1212 As System.Windows.Shapes.Path
    Friend WithEvents Path_1213 As System.Windows.Shapes.Path
    Friend WithEvents Path_1214 As System.Windows.Shapes.Path
    Friend WithEvents Path_1215 As System.Windows.Shapes.Path
    Friend WithEvents Path_1216 As System.Windows.Shapes.Path
    Friend WithEvents Path_1217 As System.Windows.Shapes.Path
    Friend WithEvents Path_1218 As System.Windows.Shapes.Path
    Friend WithEvents Path_1219 As System.Windows.Shapes.Path
    Friend WithEvents Path_1220 As System.Windows.Shapes.Path
    Friend WithEvents Path_1221 As System.Windows.Shapes.Path
    Friend WithEvents Path_1222 As System.Windows.Shapes.Path
    Friend WithEvents Path_1223 As System.Windows.Shapes.Path
    Friend WithEvents Path_1224 As System.Windows.Shapes.Path
    Friend WithEvents Path_1225 As System.Windows.Shapes.Path
    Friend WithEvents Path_1226 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Because the fields are Friend, any code in the assembly can read or replace them, and with
    ''' WithEvents a replacement also moves the handlers. Removing WithEvents or changing a field's
    ''' type breaks any Handles clause that names the field and its events.
    ''' </summary>
    Friend WithEvents Group_1227 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1228 As System.Windows.Shapes.Path
    Friend WithEvents Group_1229 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1230 As System.Windows.Shapes.Path
    Friend WithEvents Path_1231 As System.Windows.Shapes.Path
    Friend WithEvents Path_1232 As System.Windows.Shapes.Path
    Friend WithEvents Path_1233 As System.Windows.Shapes.Path
    Friend WithEvents Path_1234 As System.Windows.Shapes.Path
    Friend WithEvents Path_1235 As System.Windows.Shapes.Path
    Friend WithEvents Path_1236 As System.Windows.Shapes.Path
    Friend WithEvents Path_1237 As System.Windows.Shapes.Path
    Friend WithEvents Path_1238 As System.Windows.Shapes.Path
    Friend WithEvents Path_1239 As System.Windows.Shapes.Path
    Friend WithEvents Path_1240 As System.Windows.Shapes.Path
    Friend WithEvents Path_1241 As System.Windows.Shapes.Path
    Friend WithEvents Path_1242 As System.Windows.Shapes.Path
    Friend WithEvents Path_1243 As System.Windows.Shapes.Path
    Friend WithEvents Path_1244 As System.Windows.Shapes.Path
    Friend WithEvents Path_1245 As System.Windows.Shapes.Path
    Friend WithEvents Path_1246 As System.Windows.Shapes.Path
    Friend WithEvents Path_1247 As System.Windows.Shapes.Path
    Friend WithEvents Path_1248 As System.Windows.Shapes.Path
    Friend WithEvents Path_1249 As System.Windows.Shapes.Path
    Friend WithEvents Path_1250 As System.Windows.Shapes.Path
    Friend WithEvents Path_1251 As System.Windows.Shapes.Path
    Friend WithEvents Path_1252 As System.Windows.Shapes.Path
    Friend WithEvents Path_1253 As System.Windows.Shapes.Path
    Friend WithEvents Path_1254 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Handles clause binds to a field by its exact name, so renaming one of these fields needs
    ''' the same change in every clause and reference that uses it.
    ''' </summary>
    Friend WithEvents Group_1255 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1256 As System.Windows.Shapes.Path
    Friend WithEvents Group_1257 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1258 As System.Windows.Shapes.Path
    Friend WithEvents Path_1259 As System.Windows.Shapes.Path
    Friend WithEvents Path_1260 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Path whose Data is not set draws nothing and takes no layout space, even when Fill and
    ''' Stroke are set.
    ''' </summary>
    Friend WithEvents Path_1261 As System.Windows.Shapes.Path

#End Region

End Class
