' Holds references to the vector shapes and canvas containers of a user control so that its code
' can reach each one by name. Every member is a Friend WithEvents field. A method in this class
' with a Handles clause naming one of them is attached to whatever object that field currently
' holds. Assigning a new object moves the handler from the old one to the new one. Each field
' starts as Nothing, so reading one before it is assigned throws a NullReferenceException.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Each Path field accepts only a System.Windows.Shapes.Path or Nothing. Storing another
    ''' element type here fails at compile time, or at run time through a cast.
    ''' </summary>
    Friend WithEvents Path_1025 As System.Windows.Shapes.Path
    Friend WithEvents Path_1026 As System.Windows.Shapes.Path
    Friend WithEvents Path_1027 As System.Windows.Shapes.Path
    Friend WithEvents Path_1028 As System.Windows.Shapes.Path
    Friend WithEvents Path_1029 As System.Windows.Shapes.Path
    Friend WithEvents Path_1030 As System.Windows.Shapes.Path
    Friend WithEvents Path_1031 As System.Windows.Shapes.Path
    Friend WithEvents Path_1032 As System.Windows.Shapes.Path
    Friend WithEvents Path_1033 As System.Windows.Shapes.Path
    Friend WithEvents Path_1034 As System.Windows.Shapes.Path
    Friend WithEvents Path_1035 As System.Windows.Shapes.Path
    Friend WithEvents Path_1036 As System.Windows.Shapes.Path
    Friend WithEvents Path_1037 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The first Canvas field, unlike the Path fields around it, can hold child elements. Canvas
    ''' places its children by the attached Canvas.Left and Canvas.Top values rather than by
    ''' measuring and arranging them in sequence.
    ''' </summary>
    Friend WithEvents Group_1038 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1039 As System.Windows.Shapes.Path
    Friend WithEvents Path_1040 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Two Canvas fields are declared back to back here. Declaration order sets neither nesting nor
    ''' drawing order, so code must not assume that one contains the other.
    ''' </summary>
    Friend WithEvents Group_1041 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1042 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1043 As System.Windows.Shapes.Path
    Friend WithEvents Path_1044 As System.Windows.Shapes.Path
    Friend WithEvents Path_1045 As System.Windows.Shapes.Path
    Friend WithEvents Path_1046 As System.Windows.Shapes.Path
    Friend WithEvents Path_1047 As System.Windows.Shapes.Path
    Friend WithEvents Path_1048 As System.Windows.Shapes.Path
    Friend WithEvents Path_1049 As System.Windows.Shapes.Path
    Friend WithEvents Path_1050 As System.Windows.Shapes.Path
    Friend WithEvents Path_1051 As System.Windows.Shapes.Path
    Friend WithEvents Path_1052 As System.Windows.Shapes.Path
    Friend WithEvents Path_1053 As System.Windows.Shapes.Path
    Friend WithEvents Path_1054 As System.Windows.Shapes.Path
    Friend WithEvents Path_1055 As System.Windows.Shapes.Path
    Friend WithEvents Path_1056 As System.Windows.Shapes.Path
    Friend WithEvents Path_1057 As System.Windows.Shapes.Path
    Friend WithEvents Path_1058 As System.Windows.Shapes.Path
    Friend WithEvents Path_1059 As System.Windows.Shapes.Path
    Friend WithEvents Path_1060 As System.Windows.Shapes.Path
    Friend WithEvents Path_1061 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Canvas fields are spread among the Path fields, and their names follow the same numbering.
    ''' The type in the declaration, not the number, is the only reliable way to tell a container
    ''' from a shape.
    ''' </summary>
    Friend WithEvents Group_1062 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1063 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1064 As System.Windows.Shapes.Path
    Friend WithEvents Path_1065 As System.Windows.Shapes.Path
    Friend WithEvents Path_1066 As System.Windows.Shapes.Path
    Friend WithEvents Path_1067 As System.Windows.Shapes.Path
    Friend WithEvents Path_1068 As System.Windows.Shapes.Path
    Friend WithEvents Path_1069 As System.Windows.Shapes.Path
    Friend WithEvents Path_1070 As System.Windows.Shapes.Path
    Friend WithEvents Path_1071 As System.Windows.Shapes.Path
    Friend WithEvents Path_1072 As System.Windows.Shapes.Path
    Friend WithEvents Path_1073 As System.Windows.Shapes.Path
    Friend WithEvents Path_1074 As System.Windows.Shapes.Path
    Friend WithEvents Path_1075 As System.Windows.Shapes.Path
    Friend WithEvents Path_1076 As System.Windows.Shapes.Path
    Friend WithEvents Path_1077 As System.Windows.Shapes.Path
    Friend WithEvents Path_1078 As System.Windows.Shapes.Path
    Friend WithEvents Path_1079 As System.Windows.Shapes.Path
    Friend WithEvents Path_1080 As System.Windows.Shapes.Path
    Friend WithEvents Path_1081 As System.Windows.Shapes.Path
    Friend WithEvents Path_1082 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas field that holds children can have them added or removed through its Children
    ''' collection without replacing the field. Handles-bound handlers stay attached to the same
    ''' Canvas.
    ''' </summary>
    Friend WithEvents Group_1083 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1084 As System.Windows.Shapes.Path
    Friend WithEvents Group_1085 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1086 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1087 As System.Windows.Shapes.Path
    Friend WithEvents Path_1088 As System.Windows.Shapes.Path
    Friend WithEvents Path_1089 As System.Windows.Shapes.Path
    Friend WithEvents Path_1090 As System.Windows.Shapes.Path
    Friend WithEvents Path_1091 As System.Windows.Shapes.Path
    Friend WithEvents Path_1092 As System.Windows.Shapes.Path
    Friend WithEvents Path_1093 As System.Windows.Shapes.Path
    Friend WithEvents Path_1094 As System.Windows.Shapes.Path
    Friend WithEvents Path_1095 As System.Windows.Shapes.Path
    Friend WithEvents Path_1096 As System.Windows.Shapes.Path
    Friend WithEvents Path_1097 As System.Windows.Shapes.Path
    Friend WithEvents Path_1098 As System.Windows.Shapes.Path
    Friend WithEvents Path_1099 As System.Windows.Shapes.Path
    Friend WithEvents Path_1100 As System.Windows.Shapes.Path
    Friend WithEvents Path_1101 As System.Windows.Shapes.Path
    Friend WithEvents Path_1102 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Because the fields are Friend, code anywhere in the same assembly can read or replace this
    ''' last Path field. Replacing it through WithEvents rebinds any Handles-bound handler to the
    ''' new object.
    ''' </summary>
    Friend WithEvents Path_1103 As System.Windows.Shapes.Path

End Class
