' Declares, on a user control, a run of fields that refer to vector shape elements and to the
' canvas panels that can hold groups of them, so that code in the class can reach each element by
' name. Every field is declared WithEvents with Friend access. None is assigned here, so each
' stays Nothing until some code sets it, and using a member of one before then throws a
' NullReferenceException. The fields hold only references, so declaring or clearing one does not
' create, add or remove a visual element on screen.
Imports System.Windows.Controls

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' WithEvents lets a method of this class subscribe to this shape's events through a Handles
    ''' clause. Assigning a new object to the field detaches those handlers from the old shape and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents Path_2052 As System.Windows.Shapes.Path
    Friend WithEvents Path_2053 As System.Windows.Shapes.Path
    Friend WithEvents Path_2054 As System.Windows.Shapes.Path
    Friend WithEvents Path_2055 As System.Windows.Shapes.Path
    Friend WithEvents Path_2056 As System.Windows.Shapes.Path
    Friend WithEvents Path_2057 As System.Windows.Shapes.Path
    Friend WithEvents Path_2058 As System.Windows.Shapes.Path
    Friend WithEvents Path_2059 As System.Windows.Shapes.Path
    Friend WithEvents Path_2060 As System.Windows.Shapes.Path
    Friend WithEvents Path_2061 As System.Windows.Shapes.Path
    Friend WithEvents Path_2062 As System.Windows.Shapes.Path
    Friend WithEvents Path_2063 As System.Windows.Shapes.Path
    Friend WithEvents Path_2064 As System.Windows.Shapes.Path
    Friend WithEvents Path_2065 As System.Windows.Shapes.Path
    Friend WithEvents Path_2066 As System.Windows.Shapes.Path
    Friend WithEvents Path_2067 As System.Windows.Shapes.Path
    Friend WithEvents Path_2068 As System.Windows.Shapes.Path
    Friend WithEvents Path_2069 As System.Windows.Shapes.Path
    Friend WithEvents Path_2070 As System.Windows.Shapes.Path
    Friend WithEvents Path_2071 As System.Windows.Shapes.Path
    Friend WithEvents Path_2072 As System.Windows.Shapes.Path
    Friend WithEvents Path_2073 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas is a panel. It places its children by their attached Left and Top values, and
    ''' moving, hiding or transforming it carries all of those children with it.
    ''' </summary>
    Friend WithEvents Group_2074 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2075 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The Canvas fields are interleaved with the Path fields, but the order of declarations sets
    ''' neither parenting nor drawing order. Those come from the element tree itself.
    ''' </summary>
    Friend WithEvents Group_2076 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2077 As System.Windows.Shapes.Path
    Friend WithEvents Path_2078 As System.Windows.Shapes.Path
    Friend WithEvents Path_2079 As System.Windows.Shapes.Path
    Friend WithEvents Path_2080 As System.Windows.Shapes.Path
    Friend WithEvents Path_2081 As System.Windows.Shapes.Path
    Friend WithEvents Path_2082 As System.Windows.Shapes.Path
    Friend WithEvents Path_2083 As System.Windows.Shapes.Path
    Friend WithEvents Path_2084 As System.Windows.Shapes.Path
    Friend WithEvents Path_2085 As System.Windows.Shapes.Path
    Friend WithEvents Path_2086 As System.Windows.Shapes.Path
    Friend WithEvents Path_2087 As System.Windows.Shapes.Path
    Friend WithEvents Path_2088 As System.Windows.Shapes.Path
    Friend WithEvents Path_2089 As System.Windows.Shapes.Path
    Friend WithEvents Path_2090 As System.Windows.Shapes.Path
    Friend WithEvents Path_2091 As System.Windows.Shapes.Path
    Friend WithEvents Path_2092 As System.Windows.Shapes.Path
    Friend WithEvents Path_2093 As System.Windows.Shapes.Path
    Friend WithEvents Path_2094 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Two Canvas fields in a row. A Canvas can sit inside another Canvas, so the element tree may
    ''' be deeper than this flat list of fields suggests.
    ''' </summary>
    Friend WithEvents Group_2095 As System.Windows.Controls.Canvas
    Friend WithEvents Group_2096 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2097 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Path draws from its Data geometry, using its Fill and Stroke brushes. A Path with no Data
    ''' renders nothing, though it can still be referenced and handled here.
    ''' </summary>
    Friend WithEvents Group_2098 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2099 As System.Windows.Shapes.Path
    Friend WithEvents Path_2100 As System.Windows.Shapes.Path
    Friend WithEvents Path_2101 As System.Windows.Shapes.Path
    Friend WithEvents Path_2102 As System.Windows.Shapes.Path
    Friend WithEvents Path_2103 As System.Windows.Shapes.Path
    Friend WithEvents Path_2104 As System.Windows.Shapes.Path
    Friend WithEvents Path_2105 As System.Windows.Shapes.Path
    Friend WithEvents Path_2106 As System.Windows.Shapes.Path
    Friend WithEvents Path_2107 As System.Windows.Shapes.Path
    Friend WithEvents Path_2108 As System.Windows.Shapes.Path
    Friend WithEvents Path_2109 As System.Windows.Shapes.Path
    Friend WithEvents Path_2110 As System.Windows.Shapes.Path
    Friend WithEvents Path_2111 As System.Windows.Shapes.Path
    Friend WithEvents Path_2112 As System.Windows.Shapes.Path
    Friend WithEvents Path_2113 As System.Windows.Shapes.Path
    Friend WithEvents Path_2114 As System.Windows.Shapes.Path
    Friend WithEvents Path_2115 As System.Windows.Shapes.Path
    Friend WithEvents Path_2116 As System.Windows.Shapes.Path
    Friend WithEvents Path_2117 As System.Windows.Shapes.Path
    Friend WithEvents Path_2118 As System.Windows.Shapes.Path
    Friend WithEvents Path_2119 As System.Windows.Shapes.Path
    Friend WithEvents Path_2120 As System.Windows.Shapes.Path
    Friend WithEvents Path_2121 As System.Windows.Shapes.Path
    Friend WithEvents Path_2122 As System.Windows.Shapes.Path
    Friend WithEvents Path_2123 As System.Windows.Shapes.Path
    Friend WithEvents Path_2124 As System.Windows.Shapes.Path
    Friend WithEvents Path_2125 As System.Windows.Shapes.Path
    Friend WithEvents Path_2126 As System.Windows.Shapes.Path
    Friend WithEvents Path_2127 As System.Windows.Shapes.Path
    Friend WithEvents Path_2128 As System.Windows.Shapes.Path
    Friend WithEvents Group_2129 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this field. Replacing it
    ''' moves any Handles subscriptions to the new object as well.
    ''' </summary>
    Friend WithEvents Path_2130 As System.Windows.Shapes.Path
End Class
