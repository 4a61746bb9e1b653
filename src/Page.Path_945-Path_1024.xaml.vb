Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' WithEvents lets methods of Page attach to these shapes with Handles clauses. Assigning a new
    ''' object to one of these fields moves those handlers from the old object to the new one. Each
    ''' field is Nothing until something assigns it, so touching it earlier throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents Path_945 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Friend access lets any code in the same assembly, not only Page, read or assign these
    ''' fields. An assignment made from outside Page also moves Page's Handles methods to the new
    ''' object.
    ''' </summary>
    Friend WithEvents Path_946 As System.Windows.Shapes.Path
    Friend WithEvents Path_947 As System.Windows.Shapes.Path
    Friend WithEvents Path_948 As System.Windows.Shapes.Path
    Friend WithEvents Path_949 As System.Windows.Shapes.Path
    Friend WithEvents Path_950 As System.Windows.Shapes.Path
    Friend WithEvents Path_951 As System.Windows.Shapes.Path
    Friend WithEvents Path_952 As System.Windows.Shapes.Path
    Friend WithEvents Path_953 As System.Windows.Shapes.Path
    Friend WithEvents Path_954 As System.Windows.Shapes.Path
    Friend WithEvents Path_955 As System.Windows.Shapes.Path
    Friend WithEvents Path_956 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group fields are typed as Canvas rather than Path. Code using them gets Canvas members, and
    ''' Handles clauses on them can only name Canvas events. Changing a field's type would break any
    ''' handler that relies on events of the current type.
    ''' </summary>
    Friend WithEvents Group_957 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Declaring a Path field right after a Canvas field does not put that shape inside the canvas.
    ''' Field order in a class creates no parent-child link; the visual tree holds that
    ''' relationship.
    ''' </summary>
    Friend WithEvents Path_958 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas places each child by the Canvas.Left and Canvas.Top values set on that child. To
    ''' move something inside a group, change those values on the child element, not on the group
    ''' field.
    ''' </summary>
    Friend WithEvents Group_959 As System.Windows.Controls.Canvas
    Friend WithEvents Path_960 As System.Windows.Shapes.Path
    Friend WithEvents Path_961 As System.Windows.Shapes.Path
    Friend WithEvents Path_962 As System.Windows.Shapes.Path
    Friend WithEvents Path_963 As System.Windows.Shapes.Path
    Friend WithEvents Path_964 As System.Windows.Shapes.Path
    Friend WithEvents Path_965 As System.Windows.Shapes.Path
    Friend WithEvents Path_966 As System.Windows.Shapes.Path
    Friend WithEvents Path_967 As System.Windows.Shapes.Path
    Friend WithEvents Path_968 As System.Windows.Shapes.Path
    Friend WithEvents Path_969 As System.Windows.Shapes.Path
    Friend WithEvents Path_970 As System.Windows.Shapes.Path
    Friend WithEvents Path_971 As System.Windows.Shapes.Path
    Friend WithEvents Path_972 As System.Windows.Shapes.Path
    Friend WithEvents Path_973 As System.Windows.Shapes.Path
    Friend WithEvents Path_974 As System.Windows.Shapes.Path
    Friend WithEvents Path_975 As System.Windows.Shapes.Path
    Friend WithEvents Path_976 As System.Windows.Shapes.Path
    Friend WithEvents Path_977 As System.Windows.Shapes.Path
    Friend WithEvents Path_978 As System.Windows.Shapes.Path
    Friend WithEvents Path_979 As System.Windows.Shapes.Path
    Friend WithEvents Path_980 As System.Windows.Shapes.Path
    Friend WithEvents Path_981 As System.Windows.Shapes.Path
    Friend WithEvents Path_982 As System.Windows.Shapes.Path
    Friend WithEvents Path_983 As System.Windows.Shapes.Path
    Friend WithEvents Path_984 As System.Windows.Shapes.Path
    Friend WithEvents Path_985 As System.Windows.Shapes.Path
    Friend WithEvents Path_986 As System.Windows.Shapes.Path
    Friend WithEvents Path_987 As System.Windows.Shapes.Path
    Friend WithEvents Path_988 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Setting one of these fields to Nothing detaches Page's Handles methods from the old object.
    ''' It does not remove that object from any panel it sits in, so the shape stays on screen.
    ''' </summary>
    Friend WithEvents Group_989 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' A Path draws only the geometry in its Data property, using its Fill and Stroke brushes. If
    ''' Data is empty, the shape renders nothing.
    ''' </summary>
    Friend WithEvents Path_990 As System.Windows.Shapes.Path
    Friend WithEvents Group_991 As System.Windows.Controls.Canvas
    Friend WithEvents Path_992 As System.Windows.Shapes.Path
    Friend WithEvents Path_993 As System.Windows.Shapes.Path
    Friend WithEvents Path_994 As System.Windows.Shapes.Path
    Friend WithEvents Path_995 As System.Windows.Shapes.Path
    Friend WithEvents Path_996 As System.Windows.Shapes.Path
    Friend WithEvents Path_997 As System.Windows.Shapes.Path
    Friend WithEvents Path_998 As System.Windows.Shapes.Path
    Friend WithEvents Path_999 As System.Windows.Shapes.Path
    Friend WithEvents Path_1000 As System.Windows.Shapes.Path
    Friend WithEvents Path_1001 As System.Windows.Shapes.Path
    Friend WithEvents Path_1002 As System.Windows.Shapes.Path
    Friend WithEvents Path_1003 As System.Windows.Shapes.Path
    Friend WithEvents Path_1004 As System.Windows.Shapes.Path
    Friend WithEvents Path_1005 As System.Windows.Shapes.Path
    Friend WithEvents Path_1006 As System.Windows.Shapes.Path
    Friend WithEvents Path_1007 As System.Windows.Shapes.Path
    Friend WithEvents Path_1008 As System.Windows.Shapes.Path
    Friend WithEvents Path_1009 As System.Windows.Shapes.Path
    Friend WithEvents Path_1010 As System.Windows.Shapes.Path
    Friend WithEvents Path_1011 As System.Windows.Shapes.Path
    Friend WithEvents Path_1012 As System.Windows.Shapes.Path
    Friend WithEvents Path_1013 As System.Windows.Shapes.Path
    Friend WithEvents Path_1014 As System.Windows.Shapes.Path
    Friend WithEvents Path_1015 As System.Windows.Shapes.Path
    Friend WithEvents Path_1016 As System.Windows.Shapes.Path
    ''' <summary>
    ''' By default a Canvas does not clip its children. A child placed at negative coordinates or
    ''' beyond the canvas size still draws outside the canvas area.
    ''' </summary>
    Friend WithEvents Group_1017 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1018 As System.Windows.Shapes.Path
    Friend WithEvents Group_1019 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' These shapes are UI elements, so their properties may only be read or changed on the thread
    ''' that owns them. Work from other threads has to go through the element's Dispatcher.
    ''' </summary>
    Friend WithEvents Path_1020 As System.Windows.Shapes.Path
    Friend WithEvents Path_1021 As System.Windows.Shapes.Path
    Friend WithEvents Path_1022 As System.Windows.Shapes.Path
    Friend WithEvents Path_1023 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A shape field that needs a Handles clause must be declared WithEvents like these. With a
    ''' plain declaration, any Handles clause naming it will not compile.
    ''' </summary>
    Friend WithEvents Path_1024 As System.Windows.Shapes.Path

End Class
