Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Each field is Nothing until an element is assigned to it, so reading a field before then
    ''' throws a NullReferenceException. WithEvents means any Handles clause on a field follows
    ''' whatever object is currently assigned and detaches from the previous one. Friend lets code
    ''' anywhere in the same assembly reach these shapes, but nothing outside it.
    ''' </summary>
    Friend WithEvents Path_1341 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Path inherits from Shape, so its outline comes from its Data geometry and its look from
    ''' Fill, Stroke and StrokeThickness; replacing Data on one of these fields redraws only that
    ''' element.
    ''' </summary>
    Friend WithEvents Path_1342 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Group fields are Canvas containers rather than shapes, so moving, hiding or transforming one
    ''' affects every shape nested inside it. Field declaration order has no bearing on drawing
    ''' order or nesting; both come from the element tree the fields point into.
    ''' </summary>
    Friend WithEvents Group_1343 As System.Windows.Controls.Canvas

    ''' <summary>
    ''' A Canvas places children only by their attached Canvas.Left and Canvas.Top values and never
    ''' stretches them, so a child with no offset sits at the group's top-left corner.
    ''' </summary>
    Friend WithEvents Group_1344 As System.Windows.Controls.Canvas

    ''' <summary>
    ''' Setting Visibility to Collapsed removes a shape from both rendering and hit testing, while
    ''' an Opacity of zero hides it but leaves it hit-testable, so the choice matters wherever mouse
    ''' events on the shape are handled.
    ''' </summary>
    Friend WithEvents Path_1345 As System.Windows.Shapes.Path

    Friend WithEvents Path_1346 As System.Windows.Shapes.Path

    Friend WithEvents Path_1347 As System.Windows.Shapes.Path

    Friend WithEvents Path_1348 As System.Windows.Shapes.Path

    Friend WithEvents Path_1349 As System.Windows.Shapes.Path

    Friend WithEvents Path_1350 As System.Windows.Shapes.Path

    Friend WithEvents Path_1351 As System.Windows.Shapes.Path

    Friend WithEvents Path_1352 As System.Windows.Shapes.Path

    Friend WithEvents Path_1353 As System.Windows.Shapes.Path

    Friend WithEvents Path_1354 As System.Windows.Shapes.Path

    Friend WithEvents Path_1355 As System.Windows.Shapes.Path

    Friend WithEvents Path_1356 As System.Windows.Shapes.Path

    Friend WithEvents Path_1357 As System.Windows.Shapes.Path

    Friend WithEvents Path_1358 As System.Windows.Shapes.Path

    Friend WithEvents Path_1359 As System.Windows.Shapes.Path

    Friend WithEvents Path_1360 As System.Windows.Shapes.Path

    Friend WithEvents Path_1361 As System.Windows.Shapes.Path

    Friend WithEvents Path_1362 As System.Windows.Shapes.Path

    ''' <summary>
    ''' The numeric suffix runs consecutively from 1341 to 1419 across Path and Group fields alike,
    ''' so each number names exactly one field of either type.
    ''' </summary>
    Friend WithEvents Group_1363 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1364 As System.Windows.Shapes.Path

    Friend WithEvents Path_1365 As System.Windows.Shapes.Path

    ''' <summary>
    ''' With the default transform origin, a child's RenderTransform applies first and its group's
    ''' applies on top. For example, a group ScaleTransform of 2 and a child TranslateTransform with
    ''' X of 10 move the child 20 units on screen.
    ''' </summary>
    Friend WithEvents Group_1366 As System.Windows.Controls.Canvas

    Friend WithEvents Group_1367 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1368 As System.Windows.Shapes.Path

    Friend WithEvents Path_1369 As System.Windows.Shapes.Path

    Friend WithEvents Path_1370 As System.Windows.Shapes.Path

    Friend WithEvents Path_1371 As System.Windows.Shapes.Path

    Friend WithEvents Path_1372 As System.Windows.Shapes.Path

    Friend WithEvents Path_1373 As System.Windows.Shapes.Path

    Friend WithEvents Path_1374 As System.Windows.Shapes.Path

    Friend WithEvents Path_1375 As System.Windows.Shapes.Path

    Friend WithEvents Path_1376 As System.Windows.Shapes.Path

    Friend WithEvents Path_1377 As System.Windows.Shapes.Path

    Friend WithEvents Path_1378 As System.Windows.Shapes.Path

    Friend WithEvents Path_1379 As System.Windows.Shapes.Path

    Friend WithEvents Path_1380 As System.Windows.Shapes.Path

    Friend WithEvents Path_1381 As System.Windows.Shapes.Path

    Friend WithEvents Path_1382 As System.Windows.Shapes.Path

    Friend WithEvents Path_1383 As System.Windows.Shapes.Path

    Friend WithEvents Path_1384 As System.Windows.Shapes.Path

    Friend WithEvents Path_1385 As System.Windows.Shapes.Path

    Friend WithEvents Path_1386 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A Handles clause refers to the field name, not to the element, so renaming one of these
    ''' fields means renaming each Handles clause that uses it.
    ''' </summary>
    Friend WithEvents Group_1387 As System.Windows.Controls.Canvas

    Friend WithEvents Group_1388 As System.Windows.Controls.Canvas

    ''' <summary>
    ''' Because Page is declared Partial, these fields join its other parts into one class at
    ''' compile time, and declaring a field of the same name in another part is a compile error.
    ''' </summary>
    Friend WithEvents Path_1389 As System.Windows.Shapes.Path

    Friend WithEvents Path_1390 As System.Windows.Shapes.Path

    Friend WithEvents Path_1391 As System.Windows.Shapes.Path

    Friend WithEvents Path_1392 As System.Windows.Shapes.Path

    Friend WithEvents Path_1393 As System.Windows.Shapes.Path

    Friend WithEvents Path_1394 As System.Windows.Shapes.Path

    Friend WithEvents Path_1395 As System.Windows.Shapes.Path

    Friend WithEvents Path_1396 As System.Windows.Shapes.Path

    Friend WithEvents Path_1397 As System.Windows.Shapes.Path

    Friend WithEvents Path_1398 As System.Windows.Shapes.Path

    Friend WithEvents Path_1399 As System.Windows.Shapes.Path

    Friend WithEvents Path_1400 As System.Windows.Shapes.Path

    Friend WithEvents Path_1401 As System.Windows.Shapes.Path

    Friend WithEvents Path_1402 As System.Windows.Shapes.Path

    Friend WithEvents Path_1403 As System.Windows.Shapes.Path

    Friend WithEvents Path_1404 As System.Windows.Shapes.Path

    Friend WithEvents Path_1405 As System.Windows.Shapes.Path

    Friend WithEvents Path_1406 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A Canvas does not clip its children by default, so a shape positioned beyond a group's Width
    ''' and Height still draws outside that group.
    ''' </summary>
    Friend WithEvents Group_1407 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1408 As System.Windows.Shapes.Path

    Friend WithEvents Path_1409 As System.Windows.Shapes.Path

    Friend WithEvents Group_1410 As System.Windows.Controls.Canvas

    Friend WithEvents Group_1411 As System.Windows.Controls.Canvas

    ''' <summary>
    ''' A Handles clause on one of these fields can name only events declared on Path or its base
    ''' classes, such as the mouse events inherited from UIElement.
    ''' </summary>
    Friend WithEvents Path_1412 As System.Windows.Shapes.Path

    Friend WithEvents Path_1413 As System.Windows.Shapes.Path

    Friend WithEvents Path_1414 As System.Windows.Shapes.Path

    Friend WithEvents Path_1415 As System.Windows.Shapes.Path

    Friend WithEvents Path_1416 As System.Windows.Shapes.Path

    Friend WithEvents Path_1417 As System.Windows.Shapes.Path

    Friend WithEvents Path_1418 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Declaring the fields as Path rather than Shape lets code read and set Data directly, without
    ''' a cast.
    ''' </summary>
    Friend WithEvents Path_1419 As System.Windows.Shapes.Path

End Class
