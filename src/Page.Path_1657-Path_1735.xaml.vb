' Declares a run of element fields for one piece of the partial Page user control: Path shapes
' numbered 1657 to 1735, with four Canvas fields among them. Every field is Friend WithEvents, and
' none is assigned here, so each holds Nothing until some code sets it. The language merges these
' declarations with any other Partial declarations of Page into one class. So the fields can be
' used from any member of Page.
Imports System
Imports System.Windows
Imports System.Windows.Media.Animation
Imports System.Windows.Controls
Imports System.Windows.Shapes


Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Friend limits access to code in the same assembly. WithEvents lets methods of Page subscribe
    ''' through Handles clauses. Reassigning the field detaches those handlers from the old object
    ''' and attaches them to the new one, so an element swapped by assignment keeps its handlers.
    ''' </summary>
    Friend WithEvents Path_1657 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Reading a property of any of these fields before it is assigned throws
    ''' NullReferenceException. Code that touches them must run only after they have been set, or
    ''' must test for Nothing first.
    ''' </summary>
    Friend WithEvents Path_1658 As System.Windows.Shapes.Path
    Friend WithEvents Path_1659 As System.Windows.Shapes.Path
    Friend WithEvents Path_1660 As System.Windows.Shapes.Path
    Friend WithEvents Path_1661 As System.Windows.Shapes.Path
    Friend WithEvents Path_1662 As System.Windows.Shapes.Path
    Friend WithEvents Path_1663 As System.Windows.Shapes.Path
    Friend WithEvents Path_1664 As System.Windows.Shapes.Path
    Friend WithEvents Path_1665 As System.Windows.Shapes.Path
    Friend WithEvents Path_1666 As System.Windows.Shapes.Path
    Friend WithEvents Path_1667 As System.Windows.Shapes.Path
    Friend WithEvents Path_1668 As System.Windows.Shapes.Path
    Friend WithEvents Path_1669 As System.Windows.Shapes.Path
    Friend WithEvents Path_1670 As System.Windows.Shapes.Path
    Friend WithEvents Path_1671 As System.Windows.Shapes.Path
    Friend WithEvents Path_1672 As System.Windows.Shapes.Path
    Friend WithEvents Path_1673 As System.Windows.Shapes.Path
    Friend WithEvents Path_1674 As System.Windows.Shapes.Path
    Friend WithEvents Path_1675 As System.Windows.Shapes.Path
    Friend WithEvents Path_1676 As System.Windows.Shapes.Path
    Friend WithEvents Path_1677 As System.Windows.Shapes.Path
    Friend WithEvents Path_1678 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This field is a Canvas, not a Path, although it shares the same numbering sequence. A Canvas
    ''' is a panel that positions its children through the attached Left and Top properties. Code
    ''' that treats all numbered fields as Path must skip the four Canvas fields.
    ''' </summary>
    Friend WithEvents Group_1679 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1680 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This is the second Canvas in the run. It sits between Path_1680 and Path_1682, so the number
    ''' sequence alternates types here.
    ''' </summary>
    Friend WithEvents Group_1681 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1682 As System.Windows.Shapes.Path
    Friend WithEvents Path_1683 As System.Windows.Shapes.Path
    Friend WithEvents Path_1684 As System.Windows.Shapes.Path
    Friend WithEvents Path_1685 As System.Windows.Shapes.Path
    Friend WithEvents Path_1686 As System.Windows.Shapes.Path
    Friend WithEvents Path_1687 As System.Windows.Shapes.Path
    Friend WithEvents Path_1688 As System.Windows.Shapes.Path
    Friend WithEvents Path_1689 As System.Windows.Shapes.Path
    Friend WithEvents Path_1690 As System.Windows.Shapes.Path
    Friend WithEvents Path_1691 As System.Windows.Shapes.Path
    Friend WithEvents Path_1692 As System.Windows.Shapes.Path
    Friend WithEvents Path_1693 As System.Windows.Shapes.Path
    Friend WithEvents Path_1694 As System.Windows.Shapes.Path
    Friend WithEvents Path_1695 As System.Windows.Shapes.Path
    Friend WithEvents Path_1696 As System.Windows.Shapes.Path
    Friend WithEvents Path_1697 As System.Windows.Shapes.Path
    Friend WithEvents Path_1698 As System.Windows.Shapes.Path
    Friend WithEvents Path_1699 As System.Windows.Shapes.Path
    Friend WithEvents Path_1700 As System.Windows.Shapes.Path
    Friend WithEvents Path_1701 As System.Windows.Shapes.Path
    Friend WithEvents Path_1702 As System.Windows.Shapes.Path
    Friend WithEvents Path_1703 As System.Windows.Shapes.Path
    Friend WithEvents Path_1704 As System.Windows.Shapes.Path
    Friend WithEvents Path_1705 As System.Windows.Shapes.Path
    Friend WithEvents Path_1706 As System.Windows.Shapes.Path
    Friend WithEvents Path_1707 As System.Windows.Shapes.Path
    Friend WithEvents Path_1708 As System.Windows.Shapes.Path
    Friend WithEvents Path_1709 As System.Windows.Shapes.Path
    Friend WithEvents Path_1710 As System.Windows.Shapes.Path
    Friend WithEvents Path_1711 As System.Windows.Shapes.Path
    Friend WithEvents Path_1712 As System.Windows.Shapes.Path
    Friend WithEvents Path_1713 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Declaration order has no effect on layout. Which Path, if any, becomes a child of which
    ''' Canvas is decided by whatever builds the visual tree, not by where this field is placed
    ''' after Path_1713.
    ''' </summary>
    Friend WithEvents Group_1714 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1715 As System.Windows.Shapes.Path
    Friend WithEvents Group_1716 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1717 As System.Windows.Shapes.Path
    Friend WithEvents Path_1718 As System.Windows.Shapes.Path
    Friend WithEvents Path_1719 As System.Windows.Shapes.Path
    Friend WithEvents Path_1720 As System.Windows.Shapes.Path
    Friend WithEvents Path_1721 As System.Windows.Shapes.Path
    Friend WithEvents Path_1722 As System.Windows.Shapes.Path
    Friend WithEvents Path_1723 As System.Windows.Shapes.Path
    Friend WithEvents Path_1724 As System.Windows.Shapes.Path
    Friend WithEvents Path_1725 As System.Windows.Shapes.Path
    Friend WithEvents Path_1726 As System.Windows.Shapes.Path
    Friend WithEvents Path_1727 As System.Windows.Shapes.Path
    Friend WithEvents Path_1728 As System.Windows.Shapes.Path
    Friend WithEvents Path_1729 As System.Windows.Shapes.Path
    Friend WithEvents Path_1730 As System.Windows.Shapes.Path
    Friend WithEvents Path_1731 As System.Windows.Shapes.Path
    Friend WithEvents Path_1732 As System.Windows.Shapes.Path
    Friend WithEvents Path_1733 As System.Windows.Shapes.Path
    Friend WithEvents Path_1734 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This is the last field of the run. The range 1657 to 1735 holds 79 fields, of which 75 are
    ''' Path and 4 are Canvas: 1679, 1681, 1714 and 1716.
    ''' </summary>
    Friend WithEvents Path_1735 As System.Windows.Shapes.Path
End Class
