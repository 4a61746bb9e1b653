' Declares, as part of the partial class Page derived from UserControl, one field for each of a
' run of elements: Path fields for drawn geometry and Canvas fields for containers that can hold
' other elements. Each field is Friend, so other code in the same assembly can reach it. Each is
' also WithEvents, so Handles clauses can attach event handlers to whatever object the field
' holds. Every field starts as Nothing until some code assigns it, and no logic, shared state or
' call order lives in these declarations.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different Path to it moves any Handles-bound
    ''' handlers from the old object to the new one, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Path_1578 As System.Windows.Shapes.Path
    Friend WithEvents Path_1579 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Canvas, unlike Path, derives from Panel and so can contain child elements, placed through
    ''' the attached Canvas.Left and Canvas.Top properties. This field gives typed access to that
    ''' container and its children.
    ''' </summary>
    Friend WithEvents Group_1580 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1581 As System.Windows.Shapes.Path
    Friend WithEvents Group_1582 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1583 As System.Windows.Shapes.Path
    Friend WithEvents Path_1584 As System.Windows.Shapes.Path
    Friend WithEvents Path_1585 As System.Windows.Shapes.Path
    Friend WithEvents Path_1586 As System.Windows.Shapes.Path
    Friend WithEvents Path_1587 As System.Windows.Shapes.Path
    Friend WithEvents Path_1588 As System.Windows.Shapes.Path
    Friend WithEvents Path_1589 As System.Windows.Shapes.Path
    Friend WithEvents Path_1590 As System.Windows.Shapes.Path
    Friend WithEvents Path_1591 As System.Windows.Shapes.Path
    Friend WithEvents Path_1592 As System.Windows.Shapes.Path
    Friend WithEvents Path_1593 As System.Windows.Shapes.Path
    Friend WithEvents Path_1594 As System.Windows.Shapes.Path
    Friend WithEvents Path_1595 As System.Windows.Shapes.Path
    Friend WithEvents Path_1596 As System.Windows.Shapes.Path
    Friend WithEvents Path_1597 As System.Windows.Shapes.Path
    Friend WithEvents Path_1598 As System.Windows.Shapes.Path
    Friend WithEvents Path_1599 As System.Windows.Shapes.Path
    Friend WithEvents Path_1600 As System.Windows.Shapes.Path
    Friend WithEvents Path_1601 As System.Windows.Shapes.Path
    Friend WithEvents Group_1602 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1603 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The order of field declarations carries no nesting or drawing-order meaning. Two Canvas
    ''' fields in a row say nothing about whether one contains the other, since containment and
    ''' stacking come from the element tree the objects belong to.
    ''' </summary>
    Friend WithEvents Group_1604 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1605 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1606 As System.Windows.Shapes.Path
    Friend WithEvents Path_1607 As System.Windows.Shapes.Path
    Friend WithEvents Path_1608 As System.Windows.Shapes.Path
    Friend WithEvents Path_1609 As System.Windows.Shapes.Path
    Friend WithEvents Path_1610 As System.Windows.Shapes.Path
    Friend WithEvents Path_1611 As System.Windows.Shapes.Path
    Friend WithEvents Path_1612 As System.Windows.Shapes.Path
    Friend WithEvents Path_1613 As System.Windows.Shapes.Path
    Friend WithEvents Path_1614 As System.Windows.Shapes.Path
    Friend WithEvents Path_1615 As System.Windows.Shapes.Path
    Friend WithEvents Path_1616 As System.Windows.Shapes.Path
    Friend WithEvents Path_1617 As System.Windows.Shapes.Path
    Friend WithEvents Path_1618 As System.Windows.Shapes.Path
    Friend WithEvents Path_1619 As System.Windows.Shapes.Path
    Friend WithEvents Path_1620 As System.Windows.Shapes.Path
    Friend WithEvents Path_1621 As System.Windows.Shapes.Path
    Friend WithEvents Path_1622 As System.Windows.Shapes.Path
    Friend WithEvents Path_1623 As System.Windows.Shapes.Path
    Friend WithEvents Path_1624 As System.Windows.Shapes.Path
    Friend WithEvents Group_1625 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1626 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1627 As System.Windows.Shapes.Path
    Friend WithEvents Path_1628 As System.Windows.Shapes.Path
    Friend WithEvents Path_1629 As System.Windows.Shapes.Path
    Friend WithEvents Path_1630 As System.Windows.Shapes.Path
    Friend WithEvents Path_1631 As System.Windows.Shapes.Path
    Friend WithEvents Path_1632 As System.Windows.Shapes.Path
    Friend WithEvents Path_1633 As System.Windows.Shapes.Path
    Friend WithEvents Path_1634 As System.Windows.Shapes.Path
    Friend WithEvents Path_1635 As System.Windows.Shapes.Path
    Friend WithEvents Path_1636 As System.Windows.Shapes.Path
    Friend WithEvents Path_1637 As System.Windows.Shapes.Path
    Friend WithEvents Path_1638 As System.Windows.Shapes.Path
    Friend WithEvents Path_1639 As System.Windows.Shapes.Path
    Friend WithEvents Path_1640 As System.Windows.Shapes.Path
    Friend WithEvents Path_1641 As System.Windows.Shapes.Path
    Friend WithEvents Path_1642 As System.Windows.Shapes.Path
    Friend WithEvents Path_1643 As System.Windows.Shapes.Path
    Friend WithEvents Path_1644 As System.Windows.Shapes.Path
    Friend WithEvents Group_1645 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1646 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1647 As System.Windows.Shapes.Path
    Friend WithEvents Group_1648 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1649 As System.Windows.Shapes.Path
    Friend WithEvents Path_1650 As System.Windows.Shapes.Path
    Friend WithEvents Path_1651 As System.Windows.Shapes.Path
    Friend WithEvents Path_1652 As System.Windows.Shapes.Path
    Friend WithEvents Path_1653 As System.Windows.Shapes.Path
    Friend WithEvents Path_1654 As System.Windows.Shapes.Path
    Friend WithEvents Path_1655 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Renaming or removing any of these fields breaks every Handles clause or other reference that
    ''' names it, so such a change has to be made together with those references.
    ''' </summary>
    Friend WithEvents Path_1656 As System.Windows.Shapes.Path
End Class
