' Declares, on the Page user control, a long run of element fields: most hold
' System.Windows.Shapes.Path vector shapes and a few hold Canvas panels. Nothing here creates or
' assigns them, so each field reads Nothing until it is set. Every field is Friend WithEvents, so
' code in the same assembly can reach these elements, and methods can bind to their events with
' Handles clauses.
Imports System
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits UserControl

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new Path to it moves any Handles-bound handlers
    ''' from the old object to the new one, and assigning Nothing just detaches them.
    ''' </summary>
    Friend WithEvents Path_2210 As System.Windows.Shapes.Path
    Friend WithEvents Path_2211 As System.Windows.Shapes.Path
    Friend WithEvents Path_2212 As System.Windows.Shapes.Path
    Friend WithEvents Path_2213 As System.Windows.Shapes.Path
    Friend WithEvents Path_2214 As System.Windows.Shapes.Path
    Friend WithEvents Path_2215 As System.Windows.Shapes.Path
    Friend WithEvents Path_2216 As System.Windows.Shapes.Path
    Friend WithEvents Path_2217 As System.Windows.Shapes.Path
    Friend WithEvents Path_2218 As System.Windows.Shapes.Path
    Friend WithEvents Path_2219 As System.Windows.Shapes.Path
    Friend WithEvents Path_2220 As System.Windows.Shapes.Path
    Friend WithEvents Path_2221 As System.Windows.Shapes.Path
    Friend WithEvents Path_2222 As System.Windows.Shapes.Path
    Friend WithEvents Path_2223 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_2224 is typed Canvas, not Path, so it is a panel that can hold children placed with
    ''' Canvas.Left and Canvas.Top; code that walks these fields as shapes cannot cast a Group field
    ''' to Path or Shape.
    ''' </summary>
    Friend WithEvents Group_2224 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2225 As System.Windows.Shapes.Path
    Friend WithEvents Group_2226 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2227 As System.Windows.Shapes.Path
    Friend WithEvents Path_2228 As System.Windows.Shapes.Path
    Friend WithEvents Path_2229 As System.Windows.Shapes.Path
    Friend WithEvents Path_2230 As System.Windows.Shapes.Path
    Friend WithEvents Path_2231 As System.Windows.Shapes.Path
    Friend WithEvents Path_2232 As System.Windows.Shapes.Path
    Friend WithEvents Path_2233 As System.Windows.Shapes.Path
    Friend WithEvents Path_2234 As System.Windows.Shapes.Path
    Friend WithEvents Path_2235 As System.Windows.Shapes.Path
    Friend WithEvents Path_2236 As System.Windows.Shapes.Path
    Friend WithEvents Path_2237 As System.Windows.Shapes.Path
    Friend WithEvents Path_2238 As System.Windows.Shapes.Path
    Friend WithEvents Path_2239 As System.Windows.Shapes.Path
    Friend WithEvents Path_2240 As System.Windows.Shapes.Path
    Friend WithEvents Path_2241 As System.Windows.Shapes.Path
    Friend WithEvents Path_2242 As System.Windows.Shapes.Path
    Friend WithEvents Path_2243 As System.Windows.Shapes.Path
    Friend WithEvents Path_2244 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_2245 and Group_2246 sit back to back, but the declarations alone do not fix which
    ''' element is nested in which, so check how they are filled before moving either one.
    ''' </summary>
    Friend WithEvents Group_2245 As System.Windows.Controls.Canvas
    Friend WithEvents Group_2246 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2247 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_2248 is also a Canvas, so any Path placed inside it takes its Canvas.Left and
    ''' Canvas.Top relative to this panel, not to the page.
    ''' </summary>
    Friend WithEvents Group_2248 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2249 As System.Windows.Shapes.Path
    Friend WithEvents Path_2250 As System.Windows.Shapes.Path
    Friend WithEvents Path_2251 As System.Windows.Shapes.Path
    Friend WithEvents Path_2252 As System.Windows.Shapes.Path
    Friend WithEvents Path_2253 As System.Windows.Shapes.Path
    Friend WithEvents Path_2254 As System.Windows.Shapes.Path
    Friend WithEvents Path_2255 As System.Windows.Shapes.Path
    Friend WithEvents Path_2256 As System.Windows.Shapes.Path
    Friend WithEvents Path_2257 As System.Windows.Shapes.Path
    Friend WithEvents Path_2258 As System.Windows.Shapes.Path
    Friend WithEvents Path_2259 As System.Windows.Shapes.Path
    Friend WithEvents Path_2260 As System.Windows.Shapes.Path
    Friend WithEvents Path_2261 As System.Windows.Shapes.Path
    Friend WithEvents Path_2262 As System.Windows.Shapes.Path
    Friend WithEvents Path_2263 As System.Windows.Shapes.Path
    Friend WithEvents Path_2264 As System.Windows.Shapes.Path
    Friend WithEvents Path_2265 As System.Windows.Shapes.Path
    Friend WithEvents Path_2266 As System.Windows.Shapes.Path
    Friend WithEvents Path_2267 As System.Windows.Shapes.Path
    Friend WithEvents Path_2268 As System.Windows.Shapes.Path
    Friend WithEvents Path_2269 As System.Windows.Shapes.Path
    Friend WithEvents Path_2270 As System.Windows.Shapes.Path
    Friend WithEvents Path_2271 As System.Windows.Shapes.Path
    Friend WithEvents Path_2272 As System.Windows.Shapes.Path
    Friend WithEvents Path_2273 As System.Windows.Shapes.Path
    Friend WithEvents Path_2274 As System.Windows.Shapes.Path
    Friend WithEvents Path_2275 As System.Windows.Shapes.Path
    Friend WithEvents Path_2276 As System.Windows.Shapes.Path
    Friend WithEvents Path_2277 As System.Windows.Shapes.Path
    Friend WithEvents Path_2278 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_2279 and Group_2281 are the last Canvas fields in this run; like the rest they start
    ''' as Nothing, so a handler must not touch them before they are assigned.
    ''' </summary>
    Friend WithEvents Group_2279 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2280 As System.Windows.Shapes.Path
    Friend WithEvents Group_2281 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2282 As System.Windows.Shapes.Path
    Friend WithEvents Path_2283 As System.Windows.Shapes.Path
    Friend WithEvents Path_2284 As System.Windows.Shapes.Path
    Friend WithEvents Path_2285 As System.Windows.Shapes.Path
    Friend WithEvents Path_2286 As System.Windows.Shapes.Path
    Friend WithEvents Path_2287 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_2288 ends the numbered run; Path and Group fields draw on one shared number sequence,
    ''' so the Path numbers skip wherever a Canvas took a number, as 2224 and 2226 do.
    ''' </summary>
    Friend WithEvents Path_2288 As System.Windows.Shapes.Path
End Class
