' Declares part of the Page user control as a list of fields, most typed as vector Path shapes and
' a few as Canvas panels. Each field is Nothing until code assigns it. Because the class is
' Partial, these fields join the other declarations of Page to form one type. Friend access lets
' any code in the same assembly read or replace them. WithEvents lets methods of Page subscribe to
' their events through Handles clauses, and assigning a new object to a field moves those handlers
' over to it.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' A Path draws whatever geometry is set in its Data property, using its Fill and Stroke
    ''' brushes. Until this field is assigned it holds Nothing, so reading a property through it
    ''' earlier throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Path_1499 As System.Windows.Shapes.Path
    Friend WithEvents Path_1500 As System.Windows.Shapes.Path
    Friend WithEvents Path_1501 As System.Windows.Shapes.Path
    Friend WithEvents Path_1502 As System.Windows.Shapes.Path
    Friend WithEvents Path_1503 As System.Windows.Shapes.Path
    Friend WithEvents Path_1504 As System.Windows.Shapes.Path
    Friend WithEvents Path_1505 As System.Windows.Shapes.Path
    Friend WithEvents Path_1506 As System.Windows.Shapes.Path
    Friend WithEvents Path_1507 As System.Windows.Shapes.Path
    Friend WithEvents Path_1508 As System.Windows.Shapes.Path
    Friend WithEvents Path_1509 As System.Windows.Shapes.Path
    Friend WithEvents Path_1510 As System.Windows.Shapes.Path
    Friend WithEvents Path_1511 As System.Windows.Shapes.Path
    Friend WithEvents Path_1512 As System.Windows.Shapes.Path
    Friend WithEvents Path_1513 As System.Windows.Shapes.Path
    Friend WithEvents Path_1514 As System.Windows.Shapes.Path
    Friend WithEvents Path_1515 As System.Windows.Shapes.Path
    Friend WithEvents Path_1516 As System.Windows.Shapes.Path
    Friend WithEvents Path_1517 As System.Windows.Shapes.Path
    Friend WithEvents Path_1518 As System.Windows.Shapes.Path
    Friend WithEvents Path_1519 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Unlike its neighbours, this field is a Canvas, a panel that can hold child elements. It
    ''' places each child at the offsets given by the Canvas.Left and Canvas.Top attached
    ''' properties, so moving the panel moves every shape inside it together.
    ''' </summary>
    Friend WithEvents Group_1520 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1521 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This second Canvas sits right after another Canvas field in the declaration order. The order
    ''' of fields implies nothing about nesting, so which panel holds which elements is decided
    ''' wherever the elements are built.
    ''' </summary>
    Friend WithEvents Group_1522 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1523 As System.Windows.Shapes.Path
    Friend WithEvents Path_1524 As System.Windows.Shapes.Path
    Friend WithEvents Path_1525 As System.Windows.Shapes.Path
    Friend WithEvents Path_1526 As System.Windows.Shapes.Path
    Friend WithEvents Path_1527 As System.Windows.Shapes.Path
    Friend WithEvents Path_1528 As System.Windows.Shapes.Path
    Friend WithEvents Path_1529 As System.Windows.Shapes.Path
    Friend WithEvents Path_1530 As System.Windows.Shapes.Path
    Friend WithEvents Path_1531 As System.Windows.Shapes.Path
    Friend WithEvents Path_1532 As System.Windows.Shapes.Path
    Friend WithEvents Path_1533 As System.Windows.Shapes.Path
    Friend WithEvents Path_1534 As System.Windows.Shapes.Path
    Friend WithEvents Path_1535 As System.Windows.Shapes.Path
    Friend WithEvents Path_1536 As System.Windows.Shapes.Path
    Friend WithEvents Path_1537 As System.Windows.Shapes.Path
    Friend WithEvents Path_1538 As System.Windows.Shapes.Path
    Friend WithEvents Path_1539 As System.Windows.Shapes.Path
    Friend WithEvents Path_1540 As System.Windows.Shapes.Path
    Friend WithEvents Path_1541 As System.Windows.Shapes.Path
    Friend WithEvents Path_1542 As System.Windows.Shapes.Path
    Friend WithEvents Path_1543 As System.Windows.Shapes.Path
    Friend WithEvents Path_1544 As System.Windows.Shapes.Path
    Friend WithEvents Path_1545 As System.Windows.Shapes.Path
    Friend WithEvents Path_1546 As System.Windows.Shapes.Path
    Friend WithEvents Path_1547 As System.Windows.Shapes.Path
    Friend WithEvents Path_1548 As System.Windows.Shapes.Path
    Friend WithEvents Path_1549 As System.Windows.Shapes.Path
    Friend WithEvents Path_1550 As System.Windows.Shapes.Path
    Friend WithEvents Path_1551 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This is another Canvas field. Its children are positioned relative to this panel, not to the
    ''' page, so a shape's coordinates change meaning if it is moved to a different parent.
    ''' </summary>
    Friend WithEvents Group_1552 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1553 As System.Windows.Shapes.Path
    Friend WithEvents Group_1554 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1555 As System.Windows.Shapes.Path
    Friend WithEvents Path_1556 As System.Windows.Shapes.Path
    Friend WithEvents Path_1557 As System.Windows.Shapes.Path
    Friend WithEvents Path_1558 As System.Windows.Shapes.Path
    Friend WithEvents Path_1559 As System.Windows.Shapes.Path
    Friend WithEvents Path_1560 As System.Windows.Shapes.Path
    Friend WithEvents Path_1561 As System.Windows.Shapes.Path
    Friend WithEvents Path_1562 As System.Windows.Shapes.Path
    Friend WithEvents Path_1563 As System.Windows.Shapes.Path
    Friend WithEvents Path_1564 As System.Windows.Shapes.Path
    Friend WithEvents Path_1565 As System.Windows.Shapes.Path
    Friend WithEvents Path_1566 As System.Windows.Shapes.Path
    Friend WithEvents Path_1567 As System.Windows.Shapes.Path
    Friend WithEvents Path_1568 As System.Windows.Shapes.Path
    Friend WithEvents Path_1569 As System.Windows.Shapes.Path
    Friend WithEvents Path_1570 As System.Windows.Shapes.Path
    Friend WithEvents Path_1571 As System.Windows.Shapes.Path
    Friend WithEvents Path_1572 As System.Windows.Shapes.Path
    Friend WithEvents Path_1573 As System.Windows.Shapes.Path
    Friend WithEvents Path_1574 As System.Windows.Shapes.Path
    Friend WithEvents Path_1575 As System.Windows.Shapes.Path
    Friend WithEvents Path_1576 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Handles clause may name only a field declared WithEvents. Removing that modifier from this
    ''' field, or from any field above it, stops every handler that names it from compiling.
    ''' Assigning Nothing to the field detaches those handlers without raising any error.
    ''' </summary>
    Friend WithEvents Path_1577 As System.Windows.Shapes.Path
End Class
