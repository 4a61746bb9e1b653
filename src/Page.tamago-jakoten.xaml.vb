' Declares, for one part of the partial UserControl class Page, the named visual elements that the
' class works with: vector Path shapes, Canvas containers and a single Image. Each one is a Friend
' WithEvents field, so other code in the same assembly can reach it, and any method of the class
' that has a Handles clause naming it receives its events. No field is assigned here, so each one
' holds Nothing until it is set, and reading a member through an unset field throws a
' NullReferenceException.
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' These fields are WithEvents, so assigning a new object to one detaches the Handles-clause
    ''' handlers from the previous object and attaches them to the new one. Reassigning a field
    ''' therefore moves its event wiring rather than duplicating it, and setting it to Nothing
    ''' leaves those handlers attached to no object.
    ''' </summary>
    Friend WithEvents Path_2198 As System.Windows.Shapes.Path
    Friend WithEvents Group_127 As System.Windows.Controls.Canvas
    Friend WithEvents Group_128 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2224 As System.Windows.Shapes.Path
    Friend WithEvents Path_2226 As System.Windows.Shapes.Path
    Friend WithEvents Path_2245 As System.Windows.Shapes.Path
    Friend WithEvents Path_2246 As System.Windows.Shapes.Path
    Friend WithEvents Path_2248 As System.Windows.Shapes.Path
    Friend WithEvents Path_2279 As System.Windows.Shapes.Path
    Friend WithEvents Path_2281 As System.Windows.Shapes.Path
    Friend WithEvents Path_2314 As System.Windows.Shapes.Path
    ''' <summary>
    ''' tamago is a Canvas like the Group fields. Hiding, moving or transforming it affects every
    ''' element placed inside it as a child, because a Canvas lays out its children relative to
    ''' itself.
    ''' </summary>
    Friend WithEvents tamago As System.Windows.Controls.Canvas
    Friend WithEvents Group16 As System.Windows.Controls.Canvas
    Friend WithEvents Path16 As System.Windows.Shapes.Path
    Friend WithEvents Path_2316 As System.Windows.Shapes.Path
    Friend WithEvents Path_2346 As System.Windows.Shapes.Path
    Friend WithEvents Path_2348 As System.Windows.Shapes.Path
    ''' <summary>
    ''' jakoten is also a Canvas. The same rule holds: changes to it carry over to whatever elements
    ''' are its children, but not to elements outside it.
    ''' </summary>
    Friend WithEvents jakoten As System.Windows.Controls.Canvas
    Friend WithEvents Group17 As System.Windows.Controls.Canvas
    Friend WithEvents Group_74 As System.Windows.Controls.Canvas
    Friend WithEvents Group_76 As System.Windows.Controls.Canvas
    Friend WithEvents Path17 As System.Windows.Shapes.Path
    Friend WithEvents Group_77 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2374 As System.Windows.Shapes.Path
    Friend WithEvents Path_2376 As System.Windows.Shapes.Path
    Friend WithEvents Path_2395 As System.Windows.Shapes.Path
    Friend WithEvents Path_2398 As System.Windows.Shapes.Path
    Friend WithEvents Path_2399 As System.Windows.Shapes.Path
    Friend WithEvents Path_2419 As System.Windows.Shapes.Path
    Friend WithEvents Path_2420 As System.Windows.Shapes.Path
    Friend WithEvents Path_2439 As System.Windows.Shapes.Path
    Friend WithEvents Path_2442 As System.Windows.Shapes.Path
    Friend WithEvents Path_2443 As System.Windows.Shapes.Path
    Friend WithEvents Path_2463 As System.Windows.Shapes.Path
    Friend WithEvents Path_2464 As System.Windows.Shapes.Path
    Friend WithEvents Path_2483 As System.Windows.Shapes.Path
    Friend WithEvents Path_2484 As System.Windows.Shapes.Path
    Friend WithEvents Path_2485 As System.Windows.Shapes.Path
    Friend WithEvents Path_2486 As System.Windows.Shapes.Path
    Friend WithEvents Path_2487 As System.Windows.Shapes.Path
    Friend WithEvents Path_2488 As System.Windows.Shapes.Path
    Friend WithEvents Path_2489 As System.Windows.Shapes.Path
    Friend WithEvents Path_2490 As System.Windows.Shapes.Path
    Friend WithEvents Path_2491 As System.Windows.Shapes.Path
    Friend WithEvents Path_2492 As System.Windows.Shapes.Path
    Friend WithEvents Path_2493 As System.Windows.Shapes.Path
    Friend WithEvents Path_2494 As System.Windows.Shapes.Path
    Friend WithEvents Path_2495 As System.Windows.Shapes.Path
    Friend WithEvents Path_2496 As System.Windows.Shapes.Path
    Friend WithEvents Path_2497 As System.Windows.Shapes.Path
    Friend WithEvents Path_2498 As System.Windows.Shapes.Path
    Friend WithEvents Path_2499 As System.Windows.Shapes.Path
    Friend WithEvents Path_2500 As System.Windows.Shapes.Path
    Friend WithEvents Path_2501 As System.Windows.Shapes.Path
    Friend WithEvents Path_2502 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Image1 is the only Image field among the Path and Canvas fields. Unlike a Path, it draws
    ''' nothing from geometry and shows content only once its Source is set.
    ''' </summary>
    Friend WithEvents Image1 As System.Windows.Controls.Image
    ''' <summary>
    ''' Group_80 and Group_82 are Canvas containers. Their children are positioned through the
    ''' Canvas.Left and Canvas.Top attached properties, measured from the container's own origin, so
    ''' moving a group moves every child by the same offset.
    ''' </summary>
    Friend WithEvents Group_80 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2503 As System.Windows.Shapes.Path
    Friend WithEvents Group_82 As System.Windows.Controls.Canvas
    Friend WithEvents Path_2504 As System.Windows.Shapes.Path
    Friend WithEvents Path_2505 As System.Windows.Shapes.Path
    Friend WithEvents Path_2506 As System.Windows.Shapes.Path
    Friend WithEvents Path_2507 As System.Windows.Shapes.Path
    Friend WithEvents Path_2508 As System.Windows.Shapes.Path
    Friend WithEvents Path_2509 As System.Windows.Shapes.Path
    Friend WithEvents Path_2510 As System.Windows.Shapes.Path
    Friend WithEvents Path_2511 As System.Windows.Shapes.Path
    Friend WithEvents Path_2512 As System.Windows.Shapes.Path
    Friend WithEvents Path_2513 As System.Windows.Shapes.Path
    Friend WithEvents Path_2514 As System.Windows.Shapes.Path
    Friend WithEvents Path_2515 As System.Windows.Shapes.Path
    Friend WithEvents Path_2516 As System.Windows.Shapes.Path
    Friend WithEvents Path_2517 As System.Windows.Shapes.Path
    Friend WithEvents Path_2518 As System.Windows.Shapes.Path
    Friend WithEvents Path_2519 As System.Windows.Shapes.Path
    Friend WithEvents Path_2520 As System.Windows.Shapes.Path
    Friend WithEvents Path_2521 As System.Windows.Shapes.Path
    Friend WithEvents Path_2522 As System.Windows.Shapes.Path
    Friend WithEvents Path_2523 As System.Windows.Shapes.Path
End Class
