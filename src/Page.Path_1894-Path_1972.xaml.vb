' Declares, as Friend WithEvents fields of the Page user control, references to a run of Path
' shapes and Canvas containers whose names are numbered 1894 through 1972. No logic runs here.
' Each field starts as Nothing and only becomes usable once an object is assigned to it. After
' that, any method with a Handles clause naming the field receives that element's events.
Imports System
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

#Region "Properties"
    ''' <summary>
    ''' Path fields like this one hold a Shape that draws whatever geometry its Data property
    ''' describes. Because the field is WithEvents, assigning a different Path to it moves every
    ''' Handles-bound handler over to the new instance, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Path_1894 As System.Windows.Shapes.Path
    Friend WithEvents Path_1895 As System.Windows.Shapes.Path
    Friend WithEvents Path_1896 As System.Windows.Shapes.Path
    Friend WithEvents Path_1897 As System.Windows.Shapes.Path
    Friend WithEvents Path_1898 As System.Windows.Shapes.Path
    Friend WithEvents Path_1899 As System.Windows.Shapes.Path
    Friend WithEvents Path_1900 As System.Windows.Shapes.Path
    Friend WithEvents Path_1901 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group fields are typed as Canvas, a panel that places its children at the offsets given by
    ''' the Canvas.Left and Canvas.Top attached properties, so these hold containers rather than
    ''' drawn shapes. Reading Children through such a field before it is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents Group_1902 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1903 As System.Windows.Shapes.Path
    Friend WithEvents Group_1904 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1905 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1906 As System.Windows.Shapes.Path
    Friend WithEvents Path_1907 As System.Windows.Shapes.Path
    Friend WithEvents Path_1908 As System.Windows.Shapes.Path
    Friend WithEvents Path_1909 As System.Windows.Shapes.Path
    Friend WithEvents Path_1910 As System.Windows.Shapes.Path
    Friend WithEvents Path_1911 As System.Windows.Shapes.Path
    Friend WithEvents Path_1912 As System.Windows.Shapes.Path
    Friend WithEvents Path_1913 As System.Windows.Shapes.Path
    Friend WithEvents Path_1914 As System.Windows.Shapes.Path
    Friend WithEvents Path_1915 As System.Windows.Shapes.Path
    Friend WithEvents Path_1916 As System.Windows.Shapes.Path
    Friend WithEvents Path_1917 As System.Windows.Shapes.Path
    Friend WithEvents Path_1918 As System.Windows.Shapes.Path
    Friend WithEvents Path_1919 As System.Windows.Shapes.Path
    Friend WithEvents Path_1920 As System.Windows.Shapes.Path
    Friend WithEvents Path_1921 As System.Windows.Shapes.Path
    Friend WithEvents Path_1922 As System.Windows.Shapes.Path
    Friend WithEvents Path_1923 As System.Windows.Shapes.Path
    Friend WithEvents Path_1924 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Consecutive Canvas fields, as here and at Group_1904/Group_1905 and Group_1945/Group_1946,
    ''' are declared independently of each other; the field list records no parent-child nesting
    ''' between them.
    ''' </summary>
    Friend WithEvents Group_1925 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1926 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1927 As System.Windows.Shapes.Path
    Friend WithEvents Path_1928 As System.Windows.Shapes.Path
    Friend WithEvents Path_1929 As System.Windows.Shapes.Path
    Friend WithEvents Path_1930 As System.Windows.Shapes.Path
    Friend WithEvents Path_1931 As System.Windows.Shapes.Path
    Friend WithEvents Path_1932 As System.Windows.Shapes.Path
    Friend WithEvents Path_1933 As System.Windows.Shapes.Path
    Friend WithEvents Path_1934 As System.Windows.Shapes.Path
    Friend WithEvents Path_1935 As System.Windows.Shapes.Path
    Friend WithEvents Path_1936 As System.Windows.Shapes.Path
    Friend WithEvents Path_1937 As System.Windows.Shapes.Path
    Friend WithEvents Path_1938 As System.Windows.Shapes.Path
    Friend WithEvents Path_1939 As System.Windows.Shapes.Path
    Friend WithEvents Path_1940 As System.Windows.Shapes.Path
    Friend WithEvents Path_1941 As System.Windows.Shapes.Path
    Friend WithEvents Path_1942 As System.Windows.Shapes.Path
    Friend WithEvents Path_1943 As System.Windows.Shapes.Path
    Friend WithEvents Path_1944 As System.Windows.Shapes.Path
    Friend WithEvents Group_1945 As System.Windows.Controls.Canvas
    Friend WithEvents Group_1946 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1947 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace this field. Because it is
    ''' WithEvents, replacing it also rebinds its handlers, so assigning a new Canvas from outside
    ''' the class changes which instance Page reacts to.
    ''' </summary>
    Friend WithEvents Group_1948 As System.Windows.Controls.Canvas
    Friend WithEvents Path_1949 As System.Windows.Shapes.Path
    Friend WithEvents Path_1950 As System.Windows.Shapes.Path
    Friend WithEvents Path_1951 As System.Windows.Shapes.Path
    Friend WithEvents Path_1952 As System.Windows.Shapes.Path
    Friend WithEvents Path_1953 As System.Windows.Shapes.Path
    Friend WithEvents Path_1954 As System.Windows.Shapes.Path
    Friend WithEvents Path_1955 As System.Windows.Shapes.Path
    Friend WithEvents Path_1956 As System.Windows.Shapes.Path
    Friend WithEvents Path_1957 As System.Windows.Shapes.Path
    Friend WithEvents Path_1958 As System.Windows.Shapes.Path
    Friend WithEvents Path_1959 As System.Windows.Shapes.Path
    Friend WithEvents Path_1960 As System.Windows.Shapes.Path
    Friend WithEvents Path_1961 As System.Windows.Shapes.Path
    Friend WithEvents Path_1962 As System.Windows.Shapes.Path
    Friend WithEvents Path_1963 As System.Windows.Shapes.Path
    Friend WithEvents Path_1964 As System.Windows.Shapes.Path
    Friend WithEvents Path_1965 As System.Windows.Shapes.Path
    Friend WithEvents Path_1966 As System.Windows.Shapes.Path
    Friend WithEvents Path_1967 As System.Windows.Shapes.Path
    Friend WithEvents Path_1968 As System.Windows.Shapes.Path
    Friend WithEvents Path_1969 As System.Windows.Shapes.Path
    Friend WithEvents Path_1970 As System.Windows.Shapes.Path
    Friend WithEvents Path_1971 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The numeric suffixes run without gaps from 1894 to 1972 across both Path and Canvas fields.
    ''' A name therefore identifies one element, but its number alone does not tell whether that
    ''' element is a shape or a container.
    ''' </summary>
    Friend WithEvents Path_1972 As System.Windows.Shapes.Path
#End Region

End Class
