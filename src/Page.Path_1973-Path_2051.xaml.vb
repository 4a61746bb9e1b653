' Declares, as one part of the partial Page user control, a field for each of a run of Path shapes
' and Canvas containers, so that other parts of the class can reach them by name. Each field is
' Friend, so any code in the same assembly can read or replace it. Each is also WithEvents, so
' methods in any part of Page can attach to its events with a Handles clause. No field is assigned
' here, so each holds Nothing until other code sets it.
Imports system.Windows
Imports system.Windows.Controls
Imports system.Windows.Ink
Imports system.Windows.Input
Imports system.Windows.Media
Imports system.Windows.Media.Animation
Imports system.Windows.Shapes

Partial Public Class [Page]
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Assigning a new Path to a WithEvents field detaches Handles-bound handlers from the old
    ''' object and attaches them to the new one, so replacing one of these fields moves its event
    ''' wiring with it.
    ''' </summary>
    Friend WithEvents Path_1973 As Path
    Friend WithEvents Path_1974 As Path
    Friend WithEvents Path_1975 As Path
    Friend WithEvents Path_1976 As Path
    Friend WithEvents Path_1977 As Path
    Friend WithEvents Path_1978 As Path
    ''' <summary>
    ''' Group fields are typed Canvas rather than Path, so they expose panel members such as
    ''' Children, and a Handles clause on them must name Canvas events.
    ''' </summary>
    Friend WithEvents Group_1979 As Canvas
    Friend WithEvents Path_1980 As Path
    Friend WithEvents Group_1981 As Canvas
    Friend WithEvents Path_1982 As Path
    Friend WithEvents Path_1983 As Path
    Friend WithEvents Path_1984 As Path
    Friend WithEvents Path_1985 As Path
    Friend WithEvents Path_1986 As Path
    Friend WithEvents Path_1987 As Path
    Friend WithEvents Path_1988 As Path
    Friend WithEvents Path_1989 As Path
    Friend WithEvents Path_1990 As Path
    Friend WithEvents Path_1991 As Path
    Friend WithEvents Path_1992 As Path
    Friend WithEvents Path_1993 As Path
    Friend WithEvents Path_1994 As Path
    Friend WithEvents Path_1995 As Path
    Friend WithEvents Path_1996 As Path
    Friend WithEvents Path_1997 As Path
    Friend WithEvents Path_1998 As Path
    Friend WithEvents Path_1999 As Path
    Friend WithEvents Path_2000 As Path
    Friend WithEvents Path_2001 As Path
    Friend WithEvents Path_2002 As Path
    Friend WithEvents Path_2003 As Path
    Friend WithEvents Path_2004 As Path
    Friend WithEvents Path_2005 As Path
    Friend WithEvents Path_2006 As Path
    Friend WithEvents Path_2007 As Path
    Friend WithEvents Path_2008 As Path
    Friend WithEvents Path_2009 As Path
    Friend WithEvents Path_2010 As Path
    Friend WithEvents Path_2011 As Path
    Friend WithEvents Path_2012 As Path
    Friend WithEvents Path_2013 As Path
    ''' <summary>
    ''' Path and Canvas fields share one numeric suffix sequence that runs without gaps from 1973 to
    ''' 2051, so each suffix names exactly one element whatever its type.
    ''' </summary>
    Friend WithEvents Group_2014 As Canvas
    Friend WithEvents Path_2015 As Path
    Friend WithEvents Group_2016 As Canvas
    Friend WithEvents Path_2017 As Path
    Friend WithEvents Path_2018 As Path
    Friend WithEvents Path_2019 As Path
    Friend WithEvents Path_2020 As Path
    Friend WithEvents Path_2021 As Path
    Friend WithEvents Path_2022 As Path
    Friend WithEvents Path_2023 As Path
    Friend WithEvents Path_2024 As Path
    Friend WithEvents Path_2025 As Path
    Friend WithEvents Path_2026 As Path
    Friend WithEvents Path_2027 As Path
    Friend WithEvents Path_2028 As Path
    Friend WithEvents Path_2029 As Path
    Friend WithEvents Path_2030 As Path
    Friend WithEvents Path_2031 As Path
    Friend WithEvents Path_2032 As Path
    Friend WithEvents Path_2033 As Path
    Friend WithEvents Path_2034 As Path
    Friend WithEvents Path_2035 As Path
    Friend WithEvents Path_2036 As Path
    Friend WithEvents Path_2037 As Path
    Friend WithEvents Path_2038 As Path
    Friend WithEvents Path_2039 As Path
    Friend WithEvents Path_2040 As Path
    Friend WithEvents Path_2041 As Path
    Friend WithEvents Path_2042 As Path
    Friend WithEvents Path_2043 As Path
    Friend WithEvents Path_2044 As Path
    Friend WithEvents Path_2045 As Path
    Friend WithEvents Group_2046 As Canvas
    Friend WithEvents Path_2047 As Path
    Friend WithEvents Group_2048 As Canvas
    Friend WithEvents Path_2049 As Path
    Friend WithEvents Path_2050 As Path
    ''' <summary>
    ''' Reading any of these fields before it is set gives Nothing, so code using them must run
    ''' after assignment. A Handles method never fires for a field that still holds Nothing.
    ''' </summary>
    Friend WithEvents Path_2051 As Path
End Class
