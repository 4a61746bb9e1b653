Imports System
Imports System.Windows
Imports System.Windows.Controls

Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' WithEvents binds any method in this class declared with Handles Path_1262.SomeEvent to
    ''' whatever object this field currently holds. Assigning a different Path moves those handlers
    ''' to the new object and unbinds the old one.
    ''' </summary>
    Friend WithEvents Path_1262 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Each field starts as Nothing, so any code that reads a member of it, such as Path_1263.Data,
    ''' throws a NullReferenceException until a Path object has been assigned to the field.
    ''' </summary>
    Friend WithEvents Path_1263 As System.Windows.Shapes.Path
    Friend WithEvents Path_1264 As System.Windows.Shapes.Path
    Friend WithEvents Path_1265 As System.Windows.Shapes.Path
    Friend WithEvents Path_1266 As System.Windows.Shapes.Path
    Friend WithEvents Path_1267 As System.Windows.Shapes.Path
    Friend WithEvents Path_1268 As System.Windows.Shapes.Path
    Friend WithEvents Path_1269 As System.Windows.Shapes.Path
    Friend WithEvents Path_1270 As System.Windows.Shapes.Path
    Friend WithEvents Path_1271 As System.Windows.Shapes.Path
    Friend WithEvents Path_1272 As System.Windows.Shapes.Path
    Friend WithEvents Path_1273 As System.Windows.Shapes.Path
    Friend WithEvents Path_1274 As System.Windows.Shapes.Path
    Friend WithEvents Path_1275 As System.Windows.Shapes.Path
    Friend WithEvents Path_1276 As System.Windows.Shapes.Path
    Friend WithEvents Path_1277 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group fields are Canvas rather than Path, so they act as containers. A transform, opacity or
    ''' visibility change on a group applies to all of its children at once.
    ''' </summary>
    Friend WithEvents Group_1278 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1279 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Field order in the class has no effect on drawing. Which shape appears on top depends on
    ''' element order in a panel's Children collection, where later children are drawn over earlier
    ''' ones unless Canvas.ZIndex says otherwise.
    ''' </summary>
    Friend WithEvents Path_1280 As System.Windows.Shapes.Path
    Friend WithEvents Path_1281 As System.Windows.Shapes.Path
    Friend WithEvents Path_1282 As System.Windows.Shapes.Path
    Friend WithEvents Path_1283 As System.Windows.Shapes.Path
    Friend WithEvents Path_1284 As System.Windows.Shapes.Path
    Friend WithEvents Path_1285 As System.Windows.Shapes.Path
    Friend WithEvents Path_1286 As System.Windows.Shapes.Path
    Friend WithEvents Path_1287 As System.Windows.Shapes.Path
    Friend WithEvents Path_1288 As System.Windows.Shapes.Path
    Friend WithEvents Path_1289 As System.Windows.Shapes.Path
    Friend WithEvents Path_1290 As System.Windows.Shapes.Path
    Friend WithEvents Path_1291 As System.Windows.Shapes.Path
    Friend WithEvents Path_1292 As System.Windows.Shapes.Path
    Friend WithEvents Path_1293 As System.Windows.Shapes.Path
    Friend WithEvents Path_1294 As System.Windows.Shapes.Path
    Friend WithEvents Path_1295 As System.Windows.Shapes.Path
    Friend WithEvents Path_1296 As System.Windows.Shapes.Path
    Friend WithEvents Path_1297 As System.Windows.Shapes.Path
    Friend WithEvents Path_1298 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Renaming a field breaks every Handles clause and every reference that uses the old name.
    ''' </summary>
    Friend WithEvents Group_1299 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Setting a WithEvents field to Nothing detaches every Handles-bound handler from the old
    ''' object and attaches them to nothing. This is the way to stop that object's events from
    ''' reaching this class.
    ''' </summary>
    Friend WithEvents Group_1300 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1301 As System.Windows.Shapes.Path
    Friend WithEvents Path_1302 As System.Windows.Shapes.Path
    Friend WithEvents Path_1303 As System.Windows.Shapes.Path
    Friend WithEvents Path_1304 As System.Windows.Shapes.Path
    Friend WithEvents Path_1305 As System.Windows.Shapes.Path
    Friend WithEvents Path_1306 As System.Windows.Shapes.Path
    Friend WithEvents Path_1307 As System.Windows.Shapes.Path
    Friend WithEvents Path_1308 As System.Windows.Shapes.Path
    Friend WithEvents Path_1309 As System.Windows.Shapes.Path
    Friend WithEvents Path_1310 As System.Windows.Shapes.Path
    Friend WithEvents Path_1311 As System.Windows.Shapes.Path
    Friend WithEvents Path_1312 As System.Windows.Shapes.Path
    Friend WithEvents Path_1313 As System.Windows.Shapes.Path
    Friend WithEvents Path_1314 As System.Windows.Shapes.Path
    Friend WithEvents Path_1315 As System.Windows.Shapes.Path
    Friend WithEvents Path_1316 As System.Windows.Shapes.Path
    Friend WithEvents Path_1317 As System.Windows.Shapes.Path
    Friend WithEvents Path_1318 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Children of a Canvas are placed by the Canvas.Left and Canvas.Top attached properties,
    ''' measured from the canvas's own origin. Moving the group therefore shifts every child by the
    ''' same offset, and the children's own coordinates stay unchanged.
    ''' </summary>
    Friend WithEvents Group_1319 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1320 As System.Windows.Shapes.Path
    Friend WithEvents Path_1321 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Friend gives access to any code in the same assembly, so other classes can read or replace
    ''' these fields, not only Page itself. A replacement still triggers the handler rebinding that
    ''' WithEvents performs.
    ''' </summary>
    Friend WithEvents Group_1322 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1323 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' A Path draws nothing while its Data geometry is Nothing. It fills or outlines only where
    ''' Fill or Stroke is set, so a Path that is assigned and placed in the tree can still be
    ''' invisible.
    ''' </summary>
    Friend WithEvents Path_1324 As System.Windows.Shapes.Path
    Friend WithEvents Path_1325 As System.Windows.Shapes.Path
    Friend WithEvents Path_1326 As System.Windows.Shapes.Path
    Friend WithEvents Path_1327 As System.Windows.Shapes.Path
    Friend WithEvents Path_1328 As System.Windows.Shapes.Path
    Friend WithEvents Path_1329 As System.Windows.Shapes.Path
    Friend WithEvents Path_1330 As System.Windows.Shapes.Path
    Friend WithEvents Path_1331 As System.Windows.Shapes.Path
    Friend WithEvents Path_1332 As System.Windows.Shapes.Path
    Friend WithEvents Path_1333 As System.Windows.Shapes.Path
    Friend WithEvents Path_1334 As System.Windows.Shapes.Path
    Friend WithEvents Path_1335 As System.Windows.Shapes.Path
    Friend WithEvents Path_1336 As System.Windows.Shapes.Path
    Friend WithEvents Path_1337 As System.Windows.Shapes.Path
    Friend WithEvents Path_1338 As System.Windows.Shapes.Path
    Friend WithEvents Path_1339 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A UIElement can have only one parent, so one Path object cannot sit in two groups at once.
    ''' Assigning the same object to two fields shares a single reference rather than making two
    ''' copies, so a change made through either field shows through both.
    ''' </summary>
    Friend WithEvents Path_1340 As System.Windows.Shapes.Path
End Class
