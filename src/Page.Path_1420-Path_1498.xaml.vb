' Declares a user control that holds 79 element references, 72 of type Path and 7 of type Canvas,
' numbered from 1420 to 1498 with each number used by exactly one field. Being Friend, each field
' can be reached from any code in the same assembly. Being WithEvents, each can be named in a
' Handles clause so that a method receives that element's events. Every field stays Nothing until
' something assigns it, so reading one before then raises a NullReferenceException.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' A Path draws the geometry in its Data property, using its Fill and Stroke brushes; this
    ''' field only refers to the element and draws nothing itself. Because the field is WithEvents,
    ''' assigning a different Path to it detaches Handles-bound handlers from the old element and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents Path_1420 As System.Windows.Shapes.Path
    Friend WithEvents Path_1421 As System.Windows.Shapes.Path
    Friend WithEvents Path_1422 As System.Windows.Shapes.Path
    Friend WithEvents Path_1423 As System.Windows.Shapes.Path
    Friend WithEvents Path_1424 As System.Windows.Shapes.Path
    Friend WithEvents Path_1425 As System.Windows.Shapes.Path
    Friend WithEvents Path_1426 As System.Windows.Shapes.Path
    Friend WithEvents Path_1427 As System.Windows.Shapes.Path
    Friend WithEvents Path_1428 As System.Windows.Shapes.Path
    Friend WithEvents Path_1429 As System.Windows.Shapes.Path
    Friend WithEvents Path_1430 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas places each child at absolute coordinates, set through the Canvas.Left and
    ''' Canvas.Top attached properties, so moving this element moves its children together without
    ''' changing their offsets.
    ''' </summary>
    Friend WithEvents Group_1431 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1432 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1433 As System.Windows.Shapes.Path
    Friend WithEvents Path_1434 As System.Windows.Shapes.Path
    Friend WithEvents Path_1435 As System.Windows.Shapes.Path
    Friend WithEvents Path_1436 As System.Windows.Shapes.Path
    Friend WithEvents Path_1437 As System.Windows.Shapes.Path
    Friend WithEvents Path_1438 As System.Windows.Shapes.Path
    Friend WithEvents Path_1439 As System.Windows.Shapes.Path
    Friend WithEvents Path_1440 As System.Windows.Shapes.Path
    Friend WithEvents Path_1441 As System.Windows.Shapes.Path
    Friend WithEvents Path_1442 As System.Windows.Shapes.Path
    Friend WithEvents Path_1443 As System.Windows.Shapes.Path
    Friend WithEvents Path_1444 As System.Windows.Shapes.Path
    Friend WithEvents Path_1445 As System.Windows.Shapes.Path
    Friend WithEvents Path_1446 As System.Windows.Shapes.Path
    Friend WithEvents Path_1447 As System.Windows.Shapes.Path
    Friend WithEvents Path_1448 As System.Windows.Shapes.Path
    Friend WithEvents Path_1449 As System.Windows.Shapes.Path
    Friend WithEvents Path_1450 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The Children collection of a Canvas also sets drawing order: later children paint over
    ''' earlier ones.
    ''' </summary>
    Friend WithEvents Group_1451 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1452 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1453 As System.Windows.Shapes.Path
    Friend WithEvents Group_1454 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1455 As System.Windows.Shapes.Path
    Friend WithEvents Path_1456 As System.Windows.Shapes.Path
    Friend WithEvents Path_1457 As System.Windows.Shapes.Path
    Friend WithEvents Path_1458 As System.Windows.Shapes.Path
    Friend WithEvents Path_1459 As System.Windows.Shapes.Path
    Friend WithEvents Path_1460 As System.Windows.Shapes.Path
    Friend WithEvents Path_1461 As System.Windows.Shapes.Path
    Friend WithEvents Path_1462 As System.Windows.Shapes.Path
    Friend WithEvents Path_1463 As System.Windows.Shapes.Path
    Friend WithEvents Path_1464 As System.Windows.Shapes.Path
    Friend WithEvents Path_1465 As System.Windows.Shapes.Path
    Friend WithEvents Path_1466 As System.Windows.Shapes.Path
    Friend WithEvents Path_1467 As System.Windows.Shapes.Path
    Friend WithEvents Path_1468 As System.Windows.Shapes.Path
    Friend WithEvents Path_1469 As System.Windows.Shapes.Path
    Friend WithEvents Path_1470 As System.Windows.Shapes.Path
    Friend WithEvents Path_1471 As System.Windows.Shapes.Path
    Friend WithEvents Path_1472 As System.Windows.Shapes.Path
    Friend WithEvents Path_1473 As System.Windows.Shapes.Path
    Friend WithEvents Path_1474 As System.Windows.Shapes.Path
    Friend WithEvents Path_1475 As System.Windows.Shapes.Path
    Friend WithEvents Path_1476 As System.Windows.Shapes.Path
    Friend WithEvents Path_1477 As System.Windows.Shapes.Path
    Friend WithEvents Path_1478 As System.Windows.Shapes.Path
    Friend WithEvents Path_1479 As System.Windows.Shapes.Path
    Friend WithEvents Path_1480 As System.Windows.Shapes.Path
    Friend WithEvents Path_1481 As System.Windows.Shapes.Path
    Friend WithEvents Path_1482 As System.Windows.Shapes.Path
    Friend WithEvents Path_1483 As System.Windows.Shapes.Path
    Friend WithEvents Path_1484 As System.Windows.Shapes.Path
    ''' <summary>
    ''' These declarations create no parent-child link between any Path and any Canvas. Shapes and
    ''' containers also share one numbering, so a field's number alone does not tell which kind it
    ''' is.
    ''' </summary>
    Friend WithEvents Group_1485 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1486 As System.Windows.Shapes.Path
    Friend WithEvents Group_1487 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1488 As System.Windows.Shapes.Path
    Friend WithEvents Path_1489 As System.Windows.Shapes.Path
    Friend WithEvents Path_1490 As System.Windows.Shapes.Path
    Friend WithEvents Path_1491 As System.Windows.Shapes.Path
    Friend WithEvents Path_1492 As System.Windows.Shapes.Path
    Friend WithEvents Path_1493 As System.Windows.Shapes.Path
    Friend WithEvents Path_1494 As System.Windows.Shapes.Path
    Friend WithEvents Path_1495 As System.Windows.Shapes.Path
    Friend WithEvents Path_1496 As System.Windows.Shapes.Path
    Friend WithEvents Path_1497 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This field ends the numbered run. Any field added after it needs the WithEvents modifier if
    ''' a Handles clause will name it, because Handles accepts only WithEvents variables.
    ''' </summary>
    Friend WithEvents Path_1498 As System.Windows.Shapes.Path
End Class
