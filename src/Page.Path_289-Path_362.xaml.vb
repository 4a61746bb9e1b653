Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Declared WithEvents so a method in any part of this partial class can handle a shape's
    ''' events with a Handles clause naming the field. Assigning a new object to the field moves
    ''' those handlers to it, and assigning Nothing detaches them. Renaming a field breaks every
    ''' Handles clause that uses it.
    ''' </summary>
    Friend WithEvents Path_289 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Each field holds Nothing until it is assigned, so reading a member such as Data or Fill
    ''' through it before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Path_290 As System.Windows.Shapes.Path

    Friend WithEvents Path_291 As System.Windows.Shapes.Path

    Friend WithEvents Path_292 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Because the field is Friend, any code in the same assembly can reach and change this shape,
    ''' not only code in this class.
    ''' </summary>
    Friend WithEvents Path_293 As System.Windows.Shapes.Path

    Friend WithEvents Path_294 As System.Windows.Shapes.Path

    Friend WithEvents Path_295 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A WithEvents field compiles to a property, so each assignment runs a setter that unhooks the
    ''' Handles methods from the old object and hooks them to the new one.
    ''' </summary>
    Friend WithEvents Path_296 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A Canvas places each child by its attached Canvas.Left and Canvas.Top values, measured from
    ''' the Canvas itself. A shape moved into another group keeps those values but shifts with that
    ''' group's origin.
    ''' </summary>
    Friend WithEvents Group_234 As System.Windows.Controls.Canvas

    Friend WithEvents Path_297 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A Canvas reports a desired size of zero for its own layout and does not clip its children by
    ''' default, so shapes placed outside its area still draw.
    ''' </summary>
    Friend WithEvents Group_236 As System.Windows.Controls.Canvas

    Friend WithEvents Path_298 As System.Windows.Shapes.Path

    Friend WithEvents Path_299 As System.Windows.Shapes.Path

    Friend WithEvents Path_300 As System.Windows.Shapes.Path

    Friend WithEvents Path_301 As System.Windows.Shapes.Path

    Friend WithEvents Path_302 As System.Windows.Shapes.Path

    Friend WithEvents Path_303 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A Path draws the Geometry held in its Data property, and if Data is Nothing the shape draws
    ''' nothing and cannot be hit.
    ''' </summary>
    Friend WithEvents Path_304 As System.Windows.Shapes.Path

    Friend WithEvents Path_305 As System.Windows.Shapes.Path

    Friend WithEvents Path_306 As System.Windows.Shapes.Path

    Friend WithEvents Path_307 As System.Windows.Shapes.Path

    Friend WithEvents Path_308 As System.Windows.Shapes.Path

    Friend WithEvents Path_309 As System.Windows.Shapes.Path

    Friend WithEvents Path_310 As System.Windows.Shapes.Path

    Friend WithEvents Path_311 As System.Windows.Shapes.Path

    Friend WithEvents Path_312 As System.Windows.Shapes.Path

    Friend WithEvents Path_313 As System.Windows.Shapes.Path

    ''' <summary>
    ''' The default Stretch of a Path is None, so the geometry's coordinates are drawn unscaled,
    ''' relative to the point where the Path itself is placed.
    ''' </summary>
    Friend WithEvents Path_314 As System.Windows.Shapes.Path

    Friend WithEvents Path_315 As System.Windows.Shapes.Path

    Friend WithEvents Path_316 As System.Windows.Shapes.Path

    Friend WithEvents Path_317 As System.Windows.Shapes.Path

    Friend WithEvents Path_318 As System.Windows.Shapes.Path

    Friend WithEvents Path_319 As System.Windows.Shapes.Path

    Friend WithEvents Path_320 As System.Windows.Shapes.Path

    Friend WithEvents Path_321 As System.Windows.Shapes.Path

    Friend WithEvents Path_322 As System.Windows.Shapes.Path

    Friend WithEvents Path_323 As System.Windows.Shapes.Path

    Friend WithEvents Path_324 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Among the children of one Canvas, later children draw over earlier ones unless Panel.ZIndex
    ''' sets a different order.
    ''' </summary>
    Friend WithEvents Path_325 As System.Windows.Shapes.Path

    Friend WithEvents Path_326 As System.Windows.Shapes.Path

    Friend WithEvents Path_327 As System.Windows.Shapes.Path

    Friend WithEvents Path_328 As System.Windows.Shapes.Path

    Friend WithEvents Path_329 As System.Windows.Shapes.Path

    Friend WithEvents Group_269 As System.Windows.Controls.Canvas

    Friend WithEvents Path_330 As System.Windows.Shapes.Path

    ''' <summary>
    ''' An element can have only one parent, so adding a shape to this Canvas's Children while it is
    ''' still in another panel throws an InvalidOperationException.
    ''' </summary>
    Friend WithEvents Group_271 As System.Windows.Controls.Canvas

    Friend WithEvents Path_331 As System.Windows.Shapes.Path

    Friend WithEvents Path_332 As System.Windows.Shapes.Path

    Friend WithEvents Path_333 As System.Windows.Shapes.Path

    Friend WithEvents Path_334 As System.Windows.Shapes.Path

    Friend WithEvents Path_335 As System.Windows.Shapes.Path

    Friend WithEvents Path_336 As System.Windows.Shapes.Path

    Friend WithEvents Path_337 As System.Windows.Shapes.Path

    Friend WithEvents Path_338 As System.Windows.Shapes.Path

    Friend WithEvents Path_339 As System.Windows.Shapes.Path

    Friend WithEvents Path_340 As System.Windows.Shapes.Path

    Friend WithEvents Path_341 As System.Windows.Shapes.Path

    Friend WithEvents Path_342 As System.Windows.Shapes.Path

    Friend WithEvents Path_343 As System.Windows.Shapes.Path

    ''' <summary>
    ''' With a Fill of Nothing, hit testing finds the shape only on its stroke, so mouse events for
    ''' its inside go to whatever lies beneath.
    ''' </summary>
    Friend WithEvents Path_344 As System.Windows.Shapes.Path

    Friend WithEvents Path_345 As System.Windows.Shapes.Path

    Friend WithEvents Path_346 As System.Windows.Shapes.Path

    Friend WithEvents Path_347 As System.Windows.Shapes.Path

    Friend WithEvents Path_348 As System.Windows.Shapes.Path

    Friend WithEvents Path_349 As System.Windows.Shapes.Path

    Friend WithEvents Path_350 As System.Windows.Shapes.Path

    Friend WithEvents Path_351 As System.Windows.Shapes.Path

    Friend WithEvents Path_352 As System.Windows.Shapes.Path

    Friend WithEvents Path_353 As System.Windows.Shapes.Path

    Friend WithEvents Path_354 As System.Windows.Shapes.Path

    Friend WithEvents Path_355 As System.Windows.Shapes.Path

    Friend WithEvents Path_356 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A value set on this shape's properties by a running Storyboard takes precedence over a local
    ''' value, which stays hidden while the animation holds its end value.
    ''' </summary>
    Friend WithEvents Path_357 As System.Windows.Shapes.Path

    Friend WithEvents Path_358 As System.Windows.Shapes.Path

    Friend WithEvents Path_359 As System.Windows.Shapes.Path

    Friend WithEvents Group_301 As System.Windows.Controls.Canvas

    Friend WithEvents Path_360 As System.Windows.Shapes.Path

    ''' <summary>
    ''' A RenderTransform on this Canvas moves or scales every child as drawn, but layout and the
    ''' children's Canvas.Left and Canvas.Top values stay unchanged.
    ''' </summary>
    Friend WithEvents Group_303 As System.Windows.Controls.Canvas

    Friend WithEvents Path_361 As System.Windows.Shapes.Path

    ''' <summary>
    ''' Setting Visibility to Collapsed on this shape or on any group that contains it hides it and
    ''' stops it from receiving input.
    ''' </summary>
    Friend WithEvents Path_362 As System.Windows.Shapes.Path
End Class
