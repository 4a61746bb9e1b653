' Declares fields on the partial Page user control that hold references to vector Path shapes and
' Canvas containers, so code in the class can reach each drawing element directly. Each field is
' Friend, so other code in the same assembly can read or replace it. Each is also WithEvents, so
' Visual Basic wires any Handles clause to whatever object the field currently holds. Every field
' starts as Nothing, and code that uses one before it is assigned throws a NullReferenceException.
Imports System
Imports System.Windows
Imports System.Windows.Automation
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Markup
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes


Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' Assigning a new Path to a WithEvents field detaches Handles-based handlers from the old
    ''' object and attaches them to the new one, so swapping a shape at run time keeps its handlers
    ''' working.
    ''' </summary>
    Friend WithEvents Path_1736 As System.Windows.Shapes.Path

    Friend WithEvents Path_1737 As System.Windows.Shapes.Path

    Friend WithEvents Path_1738 As System.Windows.Shapes.Path

    Friend WithEvents Path_1739 As System.Windows.Shapes.Path

    Friend WithEvents Path_1740 As System.Windows.Shapes.Path

    Friend WithEvents Path_1741 As System.Windows.Shapes.Path

    Friend WithEvents Path_1742 As System.Windows.Shapes.Path

    Friend WithEvents Path_1743 As System.Windows.Shapes.Path

    Friend WithEvents Path_1744 As System.Windows.Shapes.Path

    Friend WithEvents Path_1745 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A Canvas positions its children by their Canvas.Left and Canvas.Top attached values rather
    ''' than by layout flow, so moving or transforming the container shifts everything placed in it
    ''' together.
    ''' </summary>
    Friend WithEvents Group_1746 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1747 As System.Windows.Shapes.Path

    Friend WithEvents Group_1748 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1749 As System.Windows.Shapes.Path

    Friend WithEvents Path_1750 As System.Windows.Shapes.Path

    Friend WithEvents Path_1751 As System.Windows.Shapes.Path

    Friend WithEvents Path_1752 As System.Windows.Shapes.Path

    Friend WithEvents Path_1753 As System.Windows.Shapes.Path

    Friend WithEvents Path_1754 As System.Windows.Shapes.Path

    Friend WithEvents Path_1755 As System.Windows.Shapes.Path

    Friend WithEvents Path_1756 As System.Windows.Shapes.Path

    Friend WithEvents Path_1757 As System.Windows.Shapes.Path

    Friend WithEvents Path_1758 As System.Windows.Shapes.Path

    Friend WithEvents Path_1759 As System.Windows.Shapes.Path

    Friend WithEvents Path_1760 As System.Windows.Shapes.Path

    Friend WithEvents Path_1761 As System.Windows.Shapes.Path

    Friend WithEvents Path_1762 As System.Windows.Shapes.Path

    Friend WithEvents Path_1763 As System.Windows.Shapes.Path

    Friend WithEvents Path_1764 As System.Windows.Shapes.Path

    Friend WithEvents Path_1765 As System.Windows.Shapes.Path

    Friend WithEvents Path_1766 As System.Windows.Shapes.Path

    Friend WithEvents Path_1767 As System.Windows.Shapes.Path

    Friend WithEvents Path_1768 As System.Windows.Shapes.Path

    Friend WithEvents Path_1769 As System.Windows.Shapes.Path

    Friend WithEvents Path_1770 As System.Windows.Shapes.Path

    Friend WithEvents Path_1771 As System.Windows.Shapes.Path

    Friend WithEvents Path_1772 As System.Windows.Shapes.Path

    Friend WithEvents Path_1773 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Renaming or removing one of these fields breaks the build for any Handles clause that names
    ''' it, so the field and its handlers must change together.
    ''' </summary>
    Friend WithEvents Group_1774 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1775 As System.Windows.Shapes.Path

    Friend WithEvents Group_1776 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1777 As System.Windows.Shapes.Path

    Friend WithEvents Path_1778 As System.Windows.Shapes.Path

    Friend WithEvents Path_1779 As System.Windows.Shapes.Path

    Friend WithEvents Path_1780 As System.Windows.Shapes.Path

    Friend WithEvents Path_1781 As System.Windows.Shapes.Path

    Friend WithEvents Path_1782 As System.Windows.Shapes.Path

    Friend WithEvents Path_1783 As System.Windows.Shapes.Path

    Friend WithEvents Path_1784 As System.Windows.Shapes.Path

    Friend WithEvents Path_1785 As System.Windows.Shapes.Path

    Friend WithEvents Path_1786 As System.Windows.Shapes.Path

    Friend WithEvents Path_1787 As System.Windows.Shapes.Path

    Friend WithEvents Path_1788 As System.Windows.Shapes.Path

    Friend WithEvents Path_1789 As System.Windows.Shapes.Path

    Friend WithEvents Path_1790 As System.Windows.Shapes.Path

    Friend WithEvents Path_1791 As System.Windows.Shapes.Path

    Friend WithEvents Path_1792 As System.Windows.Shapes.Path

    Friend WithEvents Path_1793 As System.Windows.Shapes.Path

    Friend WithEvents Path_1794 As System.Windows.Shapes.Path

    Friend WithEvents Group_1795 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1796 As System.Windows.Shapes.Path

    Friend WithEvents Group_1797 As System.Windows.Controls.Canvas

    ''' <summary>
    ''' Declaration order here sets neither nesting nor drawing order; both depend only on where
    ''' each element sits in the visual tree.
    ''' </summary>
    Friend WithEvents Group_1798 As System.Windows.Controls.Canvas

    Friend WithEvents Path_1799 As System.Windows.Shapes.Path

    Friend WithEvents Path_1800 As System.Windows.Shapes.Path

    Friend WithEvents Path_1801 As System.Windows.Shapes.Path

    Friend WithEvents Path_1802 As System.Windows.Shapes.Path

    Friend WithEvents Path_1803 As System.Windows.Shapes.Path

    Friend WithEvents Path_1804 As System.Windows.Shapes.Path

    Friend WithEvents Path_1805 As System.Windows.Shapes.Path

    Friend WithEvents Path_1806 As System.Windows.Shapes.Path

    Friend WithEvents Path_1807 As System.Windows.Shapes.Path

    Friend WithEvents Path_1808 As System.Windows.Shapes.Path

    Friend WithEvents Path_1809 As System.Windows.Shapes.Path

    Friend WithEvents Path_1810 As System.Windows.Shapes.Path

    Friend WithEvents Path_1811 As System.Windows.Shapes.Path

    Friend WithEvents Path_1812 As System.Windows.Shapes.Path

    Friend WithEvents Path_1813 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Setting a field to Nothing unhooks its WithEvents handlers but leaves the element in its
    ''' parent panel, so the shape stays on screen until it is removed from that panel's Children.
    ''' </summary>
    Friend WithEvents Path_1814 As System.Windows.Shapes.Path

End Class
