Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

#Region "Designer Supporting Code"
    ''' <summary>
    ''' Each field stays Nothing until it is assigned, so any code that reads one earlier gets a
    ''' NullReferenceException. WithEvents lets any part of this partial class hook the element's
    ''' events with a Handles clause. Renaming or retyping a field therefore also means updating
    ''' every Handles clause and reference that uses it.
    ''' </summary>
    Friend WithEvents Path_2368 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The fully qualified System.Windows.Shapes.Path keeps these declarations unambiguous even if
    ''' another Path type, such as System.IO.Path, is imported elsewhere. So they need no edit if
    ''' the Imports at the top of the file change.
    ''' </summary>
    Friend WithEvents Path_2369 As System.Windows.Shapes.Path
    Friend WithEvents Path_2370 As System.Windows.Shapes.Path
    Friend WithEvents Path_2371 As System.Windows.Shapes.Path
    Friend WithEvents Path_2372 As System.Windows.Shapes.Path
    Friend WithEvents Path_2373 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group fields are typed as Canvas, not Path, so code can reach their Children and place them
    ''' with Canvas coordinates. Path fields expose geometry and brushes instead.
    ''' </summary>
    Friend WithEvents Group_2374 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these fields, not just this
    ''' class. A replacement made from outside still goes through the WithEvents rules that apply
    ''' here.
    ''' </summary>
    Friend WithEvents Path_2375 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches every Handles-bound handler from the
    ''' old object and attaches it to the new one. So swapping in another element moves its event
    ''' wiring with it.
    ''' </summary>
    Friend WithEvents Group_2376 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2377 As System.Windows.Shapes.Path
    Friend WithEvents Path_2378 As System.Windows.Shapes.Path
    Friend WithEvents Path_2379 As System.Windows.Shapes.Path
    Friend WithEvents Path_2380 As System.Windows.Shapes.Path
    Friend WithEvents Path_2381 As System.Windows.Shapes.Path
    Friend WithEvents Path_2382 As System.Windows.Shapes.Path
    Friend WithEvents Path_2383 As System.Windows.Shapes.Path
    Friend WithEvents Path_2384 As System.Windows.Shapes.Path
    Friend WithEvents Path_2385 As System.Windows.Shapes.Path
    Friend WithEvents Path_2386 As System.Windows.Shapes.Path
    Friend WithEvents Path_2387 As System.Windows.Shapes.Path
    Friend WithEvents Path_2388 As System.Windows.Shapes.Path
    Friend WithEvents Path_2389 As System.Windows.Shapes.Path
    Friend WithEvents Path_2390 As System.Windows.Shapes.Path
    Friend WithEvents Path_2391 As System.Windows.Shapes.Path
    Friend WithEvents Path_2392 As System.Windows.Shapes.Path
    Friend WithEvents Path_2393 As System.Windows.Shapes.Path
    Friend WithEvents Path_2394 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The numeric suffixes run from 2368 to 2446 without gaps, and Path and Group fields share
    ''' that one sequence. Each number appears on exactly one field, which matches the range in the
    ''' file name.
    ''' </summary>
    Friend WithEvents Group_2395 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2396 As System.Windows.Shapes.Path
    Friend WithEvents Path_2397 As System.Windows.Shapes.Path
    Friend WithEvents Group_2398 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Adjacent Group fields, like any fields here, have no initializers, so their order of
    ''' declaration has no effect at run time. Reordering them is harmless as long as names and
    ''' types stay the same.
    ''' </summary>
    Friend WithEvents Group_2399 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2400 As System.Windows.Shapes.Path
    Friend WithEvents Path_2401 As System.Windows.Shapes.Path
    Friend WithEvents Path_2402 As System.Windows.Shapes.Path
    Friend WithEvents Path_2403 As System.Windows.Shapes.Path
    Friend WithEvents Path_2404 As System.Windows.Shapes.Path
    Friend WithEvents Path_2405 As System.Windows.Shapes.Path
    Friend WithEvents Path_2406 As System.Windows.Shapes.Path
    Friend WithEvents Path_2407 As System.Windows.Shapes.Path
    Friend WithEvents Path_2408 As System.Windows.Shapes.Path
    Friend WithEvents Path_2409 As System.Windows.Shapes.Path
    Friend WithEvents Path_2410 As System.Windows.Shapes.Path
    Friend WithEvents Path_2411 As System.Windows.Shapes.Path
    Friend WithEvents Path_2412 As System.Windows.Shapes.Path
    Friend WithEvents Path_2413 As System.Windows.Shapes.Path
    Friend WithEvents Path_2414 As System.Windows.Shapes.Path
    Friend WithEvents Path_2415 As System.Windows.Shapes.Path
    Friend WithEvents Path_2416 As System.Windows.Shapes.Path
    Friend WithEvents Path_2417 As System.Windows.Shapes.Path
    Friend WithEvents Path_2418 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Visual Basic exposes WithEvents fields as properties, so each read or write of these names
    ''' is a property access. This is what lets an assignment trigger the rewiring of handlers.
    ''' </summary>
    Friend WithEvents Group_2419 As System.Windows.Controls.Canvas
    Friend WithEvents Group_2420 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2421 As System.Windows.Shapes.Path
    Friend WithEvents Path_2422 As System.Windows.Shapes.Path
    Friend WithEvents Path_2423 As System.Windows.Shapes.Path
    Friend WithEvents Path_2424 As System.Windows.Shapes.Path
    Friend WithEvents Path_2425 As System.Windows.Shapes.Path
    Friend WithEvents Path_2426 As System.Windows.Shapes.Path
    Friend WithEvents Path_2427 As System.Windows.Shapes.Path
    Friend WithEvents Path_2428 As System.Windows.Shapes.Path
    Friend WithEvents Path_2429 As System.Windows.Shapes.Path
    Friend WithEvents Path_2430 As System.Windows.Shapes.Path
    Friend WithEvents Path_2431 As System.Windows.Shapes.Path
    Friend WithEvents Path_2432 As System.Windows.Shapes.Path
    Friend WithEvents Path_2433 As System.Windows.Shapes.Path
    Friend WithEvents Path_2434 As System.Windows.Shapes.Path
    Friend WithEvents Path_2435 As System.Windows.Shapes.Path
    Friend WithEvents Path_2436 As System.Windows.Shapes.Path
    Friend WithEvents Path_2437 As System.Windows.Shapes.Path
    Friend WithEvents Path_2438 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The region declares 79 fields in total: 10 typed as Canvas and 69 typed as Path. A Group
    ''' field cannot hold a Path, and a Path field cannot hold a Canvas.
    ''' </summary>
    Friend WithEvents Group_2439 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2440 As System.Windows.Shapes.Path
    Friend WithEvents Path_2441 As System.Windows.Shapes.Path
    Friend WithEvents Group_2442 As System.Windows.Controls.Canvas
    Friend WithEvents Group_2443 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2444 As System.Windows.Shapes.Path
    Friend WithEvents Path_2445 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Setting any of these fields to Nothing drops its Handles subscriptions but does not remove
    ''' the element it held from wherever that element is displayed.
    ''' </summary>
    Friend WithEvents Path_2446 As System.Windows.Shapes.Path
#End Region

End Class
