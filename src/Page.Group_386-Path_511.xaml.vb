Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause naming one follows whatever object
    ''' the field holds. Assigning a new object detaches those handlers from the old one and
    ''' attaches them to the new one. Each field stays Nothing until assigned, so reading one
    ''' earlier throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Group_386 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Each Path field holds one shape, but a Path draws nothing while its Data geometry is empty,
    ''' so a field that is assigned can still show no pixels.
    ''' </summary>
    Friend WithEvents Path_437 As System.Windows.Shapes.Path
    Friend WithEvents Path_438 As System.Windows.Shapes.Path
    Friend WithEvents Path_439 As System.Windows.Shapes.Path
    Friend WithEvents Path_440 As System.Windows.Shapes.Path
    Friend WithEvents Path_441 As System.Windows.Shapes.Path
    Friend WithEvents Path_442 As System.Windows.Shapes.Path
    Friend WithEvents Path_443 As System.Windows.Shapes.Path
    Friend WithEvents Path_444 As System.Windows.Shapes.Path
    Friend WithEvents Path_445 As System.Windows.Shapes.Path
    Friend WithEvents Path_446 As System.Windows.Shapes.Path
    Friend WithEvents Path_447 As System.Windows.Shapes.Path
    Friend WithEvents Path_448 As System.Windows.Shapes.Path
    Friend WithEvents Path_449 As System.Windows.Shapes.Path
    Friend WithEvents Path_450 As System.Windows.Shapes.Path
    Friend WithEvents Path_451 As System.Windows.Shapes.Path
    Friend WithEvents Path_452 As System.Windows.Shapes.Path
    Friend WithEvents Path_453 As System.Windows.Shapes.Path
    ''' <summary>
    ''' In Visual Basic a WithEvents field becomes a property, so passing one ByRef copies the value
    ''' in and writes it back after the call returns, and that write-back moves any Handles handlers
    ''' to the new object.
    ''' </summary>
    Friend WithEvents Path_454 As System.Windows.Shapes.Path
    Friend WithEvents Path_455 As System.Windows.Shapes.Path
    Friend WithEvents Path_456 As System.Windows.Shapes.Path
    Friend WithEvents Path_457 As System.Windows.Shapes.Path
    Friend WithEvents Path_458 As System.Windows.Shapes.Path
    Friend WithEvents Path_459 As System.Windows.Shapes.Path
    Friend WithEvents Path_460 As System.Windows.Shapes.Path
    Friend WithEvents Path_461 As System.Windows.Shapes.Path
    Friend WithEvents Path_462 As System.Windows.Shapes.Path
    Friend WithEvents Path_463 As System.Windows.Shapes.Path
    Friend WithEvents Path_464 As System.Windows.Shapes.Path
    Friend WithEvents Path_465 As System.Windows.Shapes.Path
    Friend WithEvents Path_466 As System.Windows.Shapes.Path
    Friend WithEvents Path_467 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A single Path object can have only one parent panel, so adding the instance held here to a
    ''' second Canvas's Children throws an exception unless it is first removed from the first.
    ''' </summary>
    Friend WithEvents Path_468 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The Canvas groups are declared among the paths, but declaration order here has no effect on
    ''' how shapes stack or nest when drawn.
    ''' </summary>
    Friend WithEvents Group_419 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Group_419 is typed as Canvas, so each child placed in it is positioned by Canvas.Left and
    ''' Canvas.Top relative to this group, not to the page; for example, a group at Left 100 holding
    ''' a path at Left 10 draws that path at 110 from the group's own parent.
    ''' </summary>
    Friend WithEvents Path_469 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas does not clip its children by default, so paths inside Group_421 that lie beyond
    ''' its Width and Height still draw.
    ''' </summary>
    Friend WithEvents Group_421 As System.Windows.Controls.Canvas
    Friend WithEvents Path_470 As System.Windows.Shapes.Path
    Friend WithEvents Path_471 As System.Windows.Shapes.Path
    Friend WithEvents Path_472 As System.Windows.Shapes.Path
    Friend WithEvents Path_473 As System.Windows.Shapes.Path
    Friend WithEvents Path_474 As System.Windows.Shapes.Path
    Friend WithEvents Path_475 As System.Windows.Shapes.Path
    Friend WithEvents Path_476 As System.Windows.Shapes.Path
    Friend WithEvents Path_477 As System.Windows.Shapes.Path
    Friend WithEvents Path_478 As System.Windows.Shapes.Path
    Friend WithEvents Path_479 As System.Windows.Shapes.Path
    Friend WithEvents Path_480 As System.Windows.Shapes.Path
    Friend WithEvents Path_481 As System.Windows.Shapes.Path
    Friend WithEvents Path_482 As System.Windows.Shapes.Path
    Friend WithEvents Path_483 As System.Windows.Shapes.Path
    Friend WithEvents Path_484 As System.Windows.Shapes.Path
    Friend WithEvents Path_485 As System.Windows.Shapes.Path
    Friend WithEvents Path_486 As System.Windows.Shapes.Path
    Friend WithEvents Path_487 As System.Windows.Shapes.Path
    Friend WithEvents Path_488 As System.Windows.Shapes.Path
    Friend WithEvents Path_489 As System.Windows.Shapes.Path
    Friend WithEvents Path_490 As System.Windows.Shapes.Path
    Friend WithEvents Path_491 As System.Windows.Shapes.Path
    Friend WithEvents Path_492 As System.Windows.Shapes.Path
    Friend WithEvents Path_493 As System.Windows.Shapes.Path
    Friend WithEvents Path_494 As System.Windows.Shapes.Path
    Friend WithEvents Path_495 As System.Windows.Shapes.Path
    Friend WithEvents Path_496 As System.Windows.Shapes.Path
    Friend WithEvents Path_497 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace these objects, not only members of
    ''' Page.
    ''' </summary>
    Friend WithEvents Path_498 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Renaming any of these fields also breaks every Handles clause and every reference that names
    ''' it.
    ''' </summary>
    Friend WithEvents Group_451 As System.Windows.Controls.Canvas
    ''' <summary>
    ''' Because Page is declared Partial, these fields merge with every other Partial Class Page in
    ''' the assembly into one type, so declaring the same field name twice fails to compile.
    ''' </summary>
    Friend WithEvents Path_499 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Moving a path from Group_451 into Group_453 changes which Canvas.Left and Canvas.Top origin
    ''' applies to it, so its drawn position shifts by the difference between the two groups'
    ''' offsets.
    ''' </summary>
    Friend WithEvents Group_453 As System.Windows.Controls.Canvas
    Friend WithEvents Path_500 As System.Windows.Shapes.Path
    Friend WithEvents Path_501 As System.Windows.Shapes.Path
    Friend WithEvents Path_502 As System.Windows.Shapes.Path
    Friend WithEvents Path_503 As System.Windows.Shapes.Path
    Friend WithEvents Path_504 As System.Windows.Shapes.Path
    Friend WithEvents Path_505 As System.Windows.Shapes.Path
    Friend WithEvents Path_506 As System.Windows.Shapes.Path
    Friend WithEvents Path_507 As System.Windows.Shapes.Path
    Friend WithEvents Path_508 As System.Windows.Shapes.Path
    Friend WithEvents Path_509 As System.Windows.Shapes.Path
    Friend WithEvents Path_510 As System.Windows.Shapes.Path
    ''' <summary>
    ''' The numeric suffixes are only identifiers; nothing here orders or looks up the fields by
    ''' number, so a new field may take any name not already in use.
    ''' </summary>
    Friend WithEvents Path_511 As System.Windows.Shapes.Path
End Class
