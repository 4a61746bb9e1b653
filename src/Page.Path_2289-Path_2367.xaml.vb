' Declares, as members of the partial Page user control, a run of Path shape fields and four
' Canvas fields, all Friend and WithEvents. Friend lets code anywhere in the same assembly reach
' them, and WithEvents lets any method of Page bind to their events through a Handles clause. Each
' field starts as Nothing, and its events reach such handlers only once an instance is assigned to
' it. Each later reassignment moves those handlers from the old instance to the new one.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Path is a Shape that draws geometry. Reading a member such as Data or Fill while a field is
    ''' still Nothing throws a NullReferenceException, so code that touches these fields has to run
    ''' after they are set.
    ''' </summary>
    Friend WithEvents Path_2289 As System.Windows.Shapes.Path
    Friend WithEvents Path_2290 As System.Windows.Shapes.Path
    Friend WithEvents Path_2291 As System.Windows.Shapes.Path
    Friend WithEvents Path_2292 As System.Windows.Shapes.Path
    Friend WithEvents Path_2293 As System.Windows.Shapes.Path
    Friend WithEvents Path_2294 As System.Windows.Shapes.Path
    Friend WithEvents Path_2295 As System.Windows.Shapes.Path
    Friend WithEvents Path_2296 As System.Windows.Shapes.Path
    Friend WithEvents Path_2297 As System.Windows.Shapes.Path
    Friend WithEvents Path_2298 As System.Windows.Shapes.Path
    Friend WithEvents Path_2299 As System.Windows.Shapes.Path
    Friend WithEvents Path_2300 As System.Windows.Shapes.Path
    Friend WithEvents Path_2301 As System.Windows.Shapes.Path
    Friend WithEvents Path_2302 As System.Windows.Shapes.Path
    Friend WithEvents Path_2303 As System.Windows.Shapes.Path
    Friend WithEvents Path_2304 As System.Windows.Shapes.Path
    Friend WithEvents Path_2305 As System.Windows.Shapes.Path
    Friend WithEvents Path_2306 As System.Windows.Shapes.Path
    Friend WithEvents Path_2307 As System.Windows.Shapes.Path
    Friend WithEvents Path_2308 As System.Windows.Shapes.Path
    Friend WithEvents Path_2309 As System.Windows.Shapes.Path
    Friend WithEvents Path_2310 As System.Windows.Shapes.Path
    Friend WithEvents Path_2311 As System.Windows.Shapes.Path
    Friend WithEvents Path_2312 As System.Windows.Shapes.Path
    Friend WithEvents Path_2313 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Unlike the Path fields, Canvas is a Panel that holds child elements placed by its Left and
    ''' Top attached properties. Keeping it in a field gives code direct access to that container
    ''' rather than to one shape.
    ''' </summary>
    Friend WithEvents Group_2314 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2315 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This field has the same Canvas type as Group_2314. The order of declarations here has no
    ''' effect on layout or drawing order, which come from where each element sits in its parent's
    ''' children.
    ''' </summary>
    Friend WithEvents Group_2316 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2317 As System.Windows.Shapes.Path
    Friend WithEvents Path_2318 As System.Windows.Shapes.Path
    Friend WithEvents Path_2319 As System.Windows.Shapes.Path
    Friend WithEvents Path_2320 As System.Windows.Shapes.Path
    Friend WithEvents Path_2321 As System.Windows.Shapes.Path
    Friend WithEvents Path_2322 As System.Windows.Shapes.Path
    Friend WithEvents Path_2323 As System.Windows.Shapes.Path
    Friend WithEvents Path_2324 As System.Windows.Shapes.Path
    Friend WithEvents Path_2325 As System.Windows.Shapes.Path
    Friend WithEvents Path_2326 As System.Windows.Shapes.Path
    Friend WithEvents Path_2327 As System.Windows.Shapes.Path
    Friend WithEvents Path_2328 As System.Windows.Shapes.Path
    Friend WithEvents Path_2329 As System.Windows.Shapes.Path
    Friend WithEvents Path_2330 As System.Windows.Shapes.Path
    Friend WithEvents Path_2331 As System.Windows.Shapes.Path
    Friend WithEvents Path_2332 As System.Windows.Shapes.Path
    Friend WithEvents Path_2333 As System.Windows.Shapes.Path
    Friend WithEvents Path_2334 As System.Windows.Shapes.Path
    Friend WithEvents Path_2335 As System.Windows.Shapes.Path
    Friend WithEvents Path_2336 As System.Windows.Shapes.Path
    Friend WithEvents Path_2337 As System.Windows.Shapes.Path
    Friend WithEvents Path_2338 As System.Windows.Shapes.Path
    Friend WithEvents Path_2339 As System.Windows.Shapes.Path
    Friend WithEvents Path_2340 As System.Windows.Shapes.Path
    Friend WithEvents Path_2341 As System.Windows.Shapes.Path
    Friend WithEvents Path_2342 As System.Windows.Shapes.Path
    Friend WithEvents Path_2343 As System.Windows.Shapes.Path
    Friend WithEvents Path_2344 As System.Windows.Shapes.Path
    Friend WithEvents Path_2345 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_2346 and Group_2348 form the second pair of Canvas fields. As with the first pair,
    ''' assigning a new instance to either one at runtime also moves any Handles-bound event
    ''' handlers to the new Canvas.
    ''' </summary>
    Friend WithEvents Group_2346 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2347 As System.Windows.Shapes.Path
    Friend WithEvents Group_2348 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2349 As System.Windows.Shapes.Path
    Friend WithEvents Path_2350 As System.Windows.Shapes.Path
    Friend WithEvents Path_2351 As System.Windows.Shapes.Path
    Friend WithEvents Path_2352 As System.Windows.Shapes.Path
    Friend WithEvents Path_2353 As System.Windows.Shapes.Path
    Friend WithEvents Path_2354 As System.Windows.Shapes.Path
    Friend WithEvents Path_2355 As System.Windows.Shapes.Path
    Friend WithEvents Path_2356 As System.Windows.Shapes.Path
    Friend WithEvents Path_2357 As System.Windows.Shapes.Path
    Friend WithEvents Path_2358 As System.Windows.Shapes.Path
    Friend WithEvents Path_2359 As System.Windows.Shapes.Path
    Friend WithEvents Path_2360 As System.Windows.Shapes.Path
    Friend WithEvents Path_2361 As System.Windows.Shapes.Path
    Friend WithEvents Path_2362 As System.Windows.Shapes.Path
    Friend WithEvents Path_2363 As System.Windows.Shapes.Path
    Friend WithEvents Path_2364 As System.Windows.Shapes.Path
    Friend WithEvents Path_2365 As System.Windows.Shapes.Path
    Friend WithEvents Path_2366 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Because every field in this class part is WithEvents, assigning any of them detaches
    ''' handlers from the old value and attaches them to the new one. Setting a field to Nothing
    ''' therefore stops its Handles-bound handlers from firing.
    ''' </summary>
    Friend WithEvents Path_2367 As System.Windows.Shapes.Path
End Class
