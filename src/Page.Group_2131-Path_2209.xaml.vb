' Declares, as one part of the partial Page user control, Friend WithEvents fields that hold
' Canvas and Path elements, so any code in the same assembly can reach them by name. No field is
' assigned here, so each stays Nothing until it is set, and using one before then throws a
' NullReferenceException. Because the fields are WithEvents, a method with a matching Handles
' clause is attached to whichever object the field holds, and it moves to the new object when the
' field is reassigned.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' Group fields are typed Canvas, which places its children by absolute coordinates; these
    ''' declarations alone do not decide which paths each group contains.
    ''' </summary>
    Friend WithEvents Group_2131 As Canvas
    ''' <summary>
    ''' The numbers in the Path names carry no behaviour, but renaming a field breaks every Handles
    ''' clause or reference that still uses the old name.
    ''' </summary>
    Friend WithEvents Path_2132 As Path
    Friend WithEvents Path_2133 As Path
    Friend WithEvents Path_2134 As Path
    Friend WithEvents Path_2135 As Path
    Friend WithEvents Path_2136 As Path
    Friend WithEvents Path_2137 As Path
    Friend WithEvents Path_2138 As Path
    Friend WithEvents Path_2139 As Path
    Friend WithEvents Path_2140 As Path
    Friend WithEvents Path_2141 As Path
    Friend WithEvents Path_2142 As Path
    Friend WithEvents Path_2143 As Path
    Friend WithEvents Path_2144 As Path
    Friend WithEvents Path_2145 As Path
    Friend WithEvents Path_2146 As Path
    Friend WithEvents Path_2147 As Path
    Friend WithEvents Path_2148 As Path
    Friend WithEvents Path_2149 As Path
    Friend WithEvents Path_2150 As Path
    Friend WithEvents Path_2151 As Path
    Friend WithEvents Path_2152 As Path
    Friend WithEvents Path_2153 As Path
    Friend WithEvents Path_2154 As Path
    Friend WithEvents Path_2155 As Path
    Friend WithEvents Path_2156 As Path
    Friend WithEvents Path_2157 As Path
    Friend WithEvents Path_2158 As Path
    Friend WithEvents Path_2159 As Path
    Friend WithEvents Path_2160 As Path
    Friend WithEvents Path_2161 As Path
    Friend WithEvents Path_2162 As Path
    Friend WithEvents Path_2163 As Path
    ''' <summary>
    ''' The order in which fields are declared has no effect on layout or on drawing order.
    ''' </summary>
    Friend WithEvents Group_2164 As Canvas
    Friend WithEvents Path_2165 As Path
    Friend WithEvents Group_2166 As Canvas
    Friend WithEvents Path_2167 As Path
    Friend WithEvents Path_2168 As Path
    Friend WithEvents Path_2169 As Path
    Friend WithEvents Path_2170 As Path
    Friend WithEvents Path_2171 As Path
    Friend WithEvents Path_2172 As Path
    Friend WithEvents Path_2173 As Path
    Friend WithEvents Path_2174 As Path
    Friend WithEvents Path_2175 As Path
    Friend WithEvents Path_2176 As Path
    Friend WithEvents Path_2177 As Path
    Friend WithEvents Path_2178 As Path
    Friend WithEvents Path_2179 As Path
    Friend WithEvents Path_2180 As Path
    Friend WithEvents Path_2181 As Path
    Friend WithEvents Path_2182 As Path
    Friend WithEvents Path_2183 As Path
    Friend WithEvents Path_2184 As Path
    Friend WithEvents Path_2185 As Path
    Friend WithEvents Path_2186 As Path
    Friend WithEvents Path_2187 As Path
    Friend WithEvents Path_2188 As Path
    Friend WithEvents Path_2189 As Path
    Friend WithEvents Path_2190 As Path
    Friend WithEvents Path_2191 As Path
    Friend WithEvents Path_2192 As Path
    Friend WithEvents Path_2193 As Path
    Friend WithEvents Path_2194 As Path
    Friend WithEvents Path_2195 As Path
    Friend WithEvents Group_2196 As Canvas
    Friend WithEvents Path_2197 As Path
    Friend WithEvents Group_2198 As Canvas
    Friend WithEvents Path_2199 As Path
    Friend WithEvents Path_2200 As Path
    Friend WithEvents Path_2201 As Path
    Friend WithEvents Path_2202 As Path
    Friend WithEvents Path_2203 As Path
    Friend WithEvents Path_2204 As Path
    Friend WithEvents Path_2205 As Path
    Friend WithEvents Path_2206 As Path
    Friend WithEvents Path_2207 As Path
    Friend WithEvents Path_2208 As Path
    ''' <summary>
    ''' Path_2209 closes the range from Group_2131 to Path_2209 that the file name gives.
    ''' </summary>
    Friend WithEvents Path_2209 As Path

End Class
