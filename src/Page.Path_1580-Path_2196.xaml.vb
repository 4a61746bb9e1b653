' Declares, as part of the Page user control, assembly-visible fields that hold Path shapes and
' the Canvas panels used as groups, so other code in the partial class can reach those elements
' through a field. Each field is declared WithEvents, which lets any Page method whose Handles
' clause names the field respond to that element's events.
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes
Imports System.Windows

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Every field starts as Nothing, and nothing in this part assigns one, so reading a member
    ''' such as Data or Fill before the field is set throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Path_1580 As System.Windows.Shapes.Path
    Friend WithEvents Path_1582 As System.Windows.Shapes.Path
    Friend WithEvents Path_1602 As System.Windows.Shapes.Path
    Friend WithEvents Path_1604 As System.Windows.Shapes.Path
    Friend WithEvents Path_1605 As System.Windows.Shapes.Path
    Friend WithEvents Path_1625 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The Group fields hold Canvas panels rather than shapes; a Canvas places its children by
    ''' their attached Canvas.Left and Canvas.Top values, so moving, hiding or transforming one of
    ''' these panels affects every child it holds together.
    ''' </summary>
    Friend WithEvents Group_62 As System.Windows.Controls.Canvas
    Friend WithEvents Group_63 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1626 As System.Windows.Shapes.Path
    Friend WithEvents Path_1645 As System.Windows.Shapes.Path
    Friend WithEvents Group_64 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1646 As System.Windows.Shapes.Path
    Friend WithEvents Path_1648 As System.Windows.Shapes.Path
    Friend WithEvents Group_65 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1679 As System.Windows.Shapes.Path
    Friend WithEvents Path_1681 As System.Windows.Shapes.Path
    Friend WithEvents Group_66 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1714 As System.Windows.Shapes.Path
    Friend WithEvents Path_1716 As System.Windows.Shapes.Path
    Friend WithEvents Group_67 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1746 As System.Windows.Shapes.Path
    Friend WithEvents Path_1748 As System.Windows.Shapes.Path
    Friend WithEvents Group_69 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1774 As System.Windows.Shapes.Path
    Friend WithEvents Path_1776 As System.Windows.Shapes.Path
    Friend WithEvents Group_72 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1795 As System.Windows.Shapes.Path
    Friend WithEvents Path_1797 As System.Windows.Shapes.Path
    Friend WithEvents Group_68 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1798 As System.Windows.Shapes.Path
    Friend WithEvents Path_1818 As System.Windows.Shapes.Path
    Friend WithEvents Group_78 As System.Windows.Controls.Canvas
    Friend WithEvents Group_79 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1819 As System.Windows.Shapes.Path
    Friend WithEvents Group_81 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1838 As System.Windows.Shapes.Path
    Friend WithEvents Path_1839 As System.Windows.Shapes.Path
    Friend WithEvents Path_1841 As System.Windows.Shapes.Path
    Friend WithEvents Path_1854 As System.Windows.Shapes.Path
    Friend WithEvents Path_1855 As System.Windows.Shapes.Path
    Friend WithEvents Path_1856 As System.Windows.Shapes.Path
    Friend WithEvents Path_1857 As System.Windows.Shapes.Path
    Friend WithEvents Path_1858 As System.Windows.Shapes.Path
    Friend WithEvents Path_1859 As System.Windows.Shapes.Path
    Friend WithEvents Path_1861 As System.Windows.Shapes.Path
    Friend WithEvents Path_1862 As System.Windows.Shapes.Path
    Friend WithEvents Path_1882 As System.Windows.Shapes.Path
    Friend WithEvents Path_1883 As System.Windows.Shapes.Path
    Friend WithEvents Path_1902 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Reordering these declarations changes nothing on screen, because drawing order comes from
    ''' each element's place in its parent's Children collection or its ZIndex, not from field
    ''' order.
    ''' </summary>
    Friend WithEvents Group_70 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1904 As System.Windows.Shapes.Path
    Friend WithEvents Path_1905 As System.Windows.Shapes.Path
    Friend WithEvents Path_1925 As System.Windows.Shapes.Path
    Friend WithEvents Path_1926 As System.Windows.Shapes.Path
    Friend WithEvents Path_1945 As System.Windows.Shapes.Path
    Friend WithEvents Group_102 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1946 As System.Windows.Shapes.Path
    Friend WithEvents Path_1948 As System.Windows.Shapes.Path
    Friend WithEvents Path_1979 As System.Windows.Shapes.Path
    Friend WithEvents Path_1981 As System.Windows.Shapes.Path
    Friend WithEvents Path_2014 As System.Windows.Shapes.Path
    Friend WithEvents Path_2016 As System.Windows.Shapes.Path
    Friend WithEvents Path_2046 As System.Windows.Shapes.Path
    Friend WithEvents Path_2048 As System.Windows.Shapes.Path
    Friend WithEvents Path_2074 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Because of WithEvents, assigning a different Path or Canvas to one of these fields detaches
    ''' its Handles-bound handlers from the old object and attaches them to the new one, and setting
    ''' the field to Nothing just detaches them.
    ''' </summary>
    Friend WithEvents Group_71 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2076 As System.Windows.Shapes.Path
    Friend WithEvents Path_2095 As System.Windows.Shapes.Path
    Friend WithEvents Group_73 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2096 As System.Windows.Shapes.Path
    Friend WithEvents Path_2098 As System.Windows.Shapes.Path
    Friend WithEvents Group_118 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2129 As System.Windows.Shapes.Path
    Friend WithEvents Path_2131 As System.Windows.Shapes.Path
    Friend WithEvents Group_121 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2164 As System.Windows.Shapes.Path
    Friend WithEvents Path_2166 As System.Windows.Shapes.Path
    Friend WithEvents Group_124 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Friend scope lets any code in the same assembly read or replace these fields, not only Page
    ''' itself, and replacing one swaps only the reference, so the element already in the visual
    ''' tree stays there and keeps drawing.
    ''' </summary>
    Friend WithEvents Path_2196 As System.Windows.Shapes.Path
End Class
