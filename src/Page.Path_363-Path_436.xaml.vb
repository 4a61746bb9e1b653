' Declares fields on the Page user control that hold Path shapes and Canvas panels, all Friend and
' WithEvents. Nothing here assigns them, so each stays Nothing until other code in the class sets
' it. Because they are WithEvents, any Handles clause in Page that names one of these fields is
' bound to whatever object the field holds at the time. Assigning a new object moves those
' handlers from the old object to the new one. Friend lets any code in the same assembly read or
' replace them.
Imports System
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' This starts a run of Path fields whose numbers go from 363 to 436 with no gaps, with Canvas
    ''' fields mixed in. Setting one of them to Nothing detaches its Handles-bound handlers, so the
    ''' old shape stops raising them here.
    ''' </summary>
    Friend WithEvents Path_363 As System.Windows.Shapes.Path
    Friend WithEvents Path_364 As System.Windows.Shapes.Path
    Friend WithEvents Path_365 As System.Windows.Shapes.Path
    Friend WithEvents Path_366 As System.Windows.Shapes.Path
    Friend WithEvents Path_367 As System.Windows.Shapes.Path
    Friend WithEvents Path_368 As System.Windows.Shapes.Path
    Friend WithEvents Path_369 As System.Windows.Shapes.Path
    Friend WithEvents Path_370 As System.Windows.Shapes.Path
    Friend WithEvents Path_371 As System.Windows.Shapes.Path
    Friend WithEvents Path_372 As System.Windows.Shapes.Path
    Friend WithEvents Path_373 As System.Windows.Shapes.Path
    Friend WithEvents Path_374 As System.Windows.Shapes.Path
    Friend WithEvents Path_375 As System.Windows.Shapes.Path
    Friend WithEvents Path_376 As System.Windows.Shapes.Path
    Friend WithEvents Path_377 As System.Windows.Shapes.Path
    Friend WithEvents Path_378 As System.Windows.Shapes.Path
    Friend WithEvents Path_379 As System.Windows.Shapes.Path
    Friend WithEvents Path_380 As System.Windows.Shapes.Path
    Friend WithEvents Path_381 As System.Windows.Shapes.Path
    Friend WithEvents Path_382 As System.Windows.Shapes.Path
    Friend WithEvents Path_383 As System.Windows.Shapes.Path
    Friend WithEvents Path_384 As System.Windows.Shapes.Path
    Friend WithEvents Path_385 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group_329 is a Canvas and not a Path. Code that loops over these fields expecting shapes
    ''' must tell the two types apart. Unlike a Path, a Canvas is a Panel that places its children
    ''' using the attached Canvas.Left and Canvas.Top values.
    ''' </summary>
    Friend WithEvents Group_329 As System.Windows.Controls.Canvas
    Friend WithEvents Path_386 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This is another Canvas field, placed between Path_386 and Path_387. Its Group number does
    ''' not follow from the Path numbers around it.
    ''' </summary>
    Friend WithEvents Group_331 As System.Windows.Controls.Canvas
    Friend WithEvents Path_387 As System.Windows.Shapes.Path
    Friend WithEvents Path_388 As System.Windows.Shapes.Path
    Friend WithEvents Path_389 As System.Windows.Shapes.Path
    Friend WithEvents Path_390 As System.Windows.Shapes.Path
    Friend WithEvents Path_391 As System.Windows.Shapes.Path
    Friend WithEvents Path_392 As System.Windows.Shapes.Path
    Friend WithEvents Path_393 As System.Windows.Shapes.Path
    Friend WithEvents Path_394 As System.Windows.Shapes.Path
    Friend WithEvents Path_395 As System.Windows.Shapes.Path
    Friend WithEvents Path_396 As System.Windows.Shapes.Path
    Friend WithEvents Path_397 As System.Windows.Shapes.Path
    Friend WithEvents Path_398 As System.Windows.Shapes.Path
    Friend WithEvents Path_399 As System.Windows.Shapes.Path
    Friend WithEvents Path_400 As System.Windows.Shapes.Path
    Friend WithEvents Path_401 As System.Windows.Shapes.Path
    Friend WithEvents Path_402 As System.Windows.Shapes.Path
    Friend WithEvents Path_403 As System.Windows.Shapes.Path
    Friend WithEvents Path_404 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Two Canvas fields are declared back to back here. Their Group numbers differ by one, while
    ''' the Path numbering pauses between Path_404 and Path_405.
    ''' </summary>
    Friend WithEvents Group_350 As System.Windows.Controls.Canvas
    Friend WithEvents Group_351 As System.Windows.Controls.Canvas
    Friend WithEvents Path_405 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This is a Canvas field. The Group numbers skip 352, so a gap in these numbers does not mean
    ''' a field is missing from this declaration.
    ''' </summary>
    Friend WithEvents Group_353 As System.Windows.Controls.Canvas
    Friend WithEvents Path_406 As System.Windows.Shapes.Path
    Friend WithEvents Path_407 As System.Windows.Shapes.Path
    Friend WithEvents Path_408 As System.Windows.Shapes.Path
    Friend WithEvents Path_409 As System.Windows.Shapes.Path
    Friend WithEvents Path_410 As System.Windows.Shapes.Path
    Friend WithEvents Path_411 As System.Windows.Shapes.Path
    Friend WithEvents Path_412 As System.Windows.Shapes.Path
    Friend WithEvents Path_413 As System.Windows.Shapes.Path
    Friend WithEvents Path_414 As System.Windows.Shapes.Path
    Friend WithEvents Path_415 As System.Windows.Shapes.Path
    Friend WithEvents Path_416 As System.Windows.Shapes.Path
    Friend WithEvents Path_417 As System.Windows.Shapes.Path
    Friend WithEvents Path_418 As System.Windows.Shapes.Path
    Friend WithEvents Path_419 As System.Windows.Shapes.Path
    Friend WithEvents Path_420 As System.Windows.Shapes.Path
    Friend WithEvents Path_421 As System.Windows.Shapes.Path
    Friend WithEvents Path_422 As System.Windows.Shapes.Path
    Friend WithEvents Path_423 As System.Windows.Shapes.Path
    Friend WithEvents Path_424 As System.Windows.Shapes.Path
    Friend WithEvents Path_425 As System.Windows.Shapes.Path
    Friend WithEvents Path_426 As System.Windows.Shapes.Path
    Friend WithEvents Path_427 As System.Windows.Shapes.Path
    Friend WithEvents Path_428 As System.Windows.Shapes.Path
    Friend WithEvents Path_429 As System.Windows.Shapes.Path
    Friend WithEvents Path_430 As System.Windows.Shapes.Path
    Friend WithEvents Path_431 As System.Windows.Shapes.Path
    Friend WithEvents Path_432 As System.Windows.Shapes.Path
    Friend WithEvents Path_433 As System.Windows.Shapes.Path
    Friend WithEvents Path_434 As System.Windows.Shapes.Path
    Friend WithEvents Path_435 As System.Windows.Shapes.Path
    ''' <summary>
    ''' This is the last Canvas field in the run. Its number jumps from 353 to 384 while the Path
    ''' fields stay consecutive.
    ''' </summary>
    Friend WithEvents Group_384 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Path_436 closes the run. Like every field above it, it is Nothing until assigned, so reading
    ''' it earlier gives Nothing rather than a shape.
    ''' </summary>
    Friend WithEvents Path_436 As System.Windows.Shapes.Path
End Class
