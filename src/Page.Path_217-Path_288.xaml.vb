Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Shapes

Partial Public Class Page
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Each field stays Nothing until something assigns it, so reading a shape's members before
    ''' then throws a NullReferenceException. Friend makes the fields visible across the assembly
    ''' but not outside it.
    ''' </summary>
    Friend WithEvents Path_217 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Declaring a field WithEvents lets Sub procedures in any part of this partial class attach to
    ''' its events with a Handles clause; assigning a different Path to the field moves those
    ''' handlers to the new object, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents Path_218 As System.Windows.Shapes.Path
    Friend WithEvents Path_219 As System.Windows.Shapes.Path
    Friend WithEvents Path_220 As System.Windows.Shapes.Path
    Friend WithEvents Path_221 As System.Windows.Shapes.Path
    Friend WithEvents Path_222 As System.Windows.Shapes.Path
    Friend WithEvents Path_223 As System.Windows.Shapes.Path
    Friend WithEvents Path_224 As System.Windows.Shapes.Path
    Friend WithEvents Path_225 As System.Windows.Shapes.Path
    Friend WithEvents Path_226 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Groups are Canvas panels, so the shapes inside them take their Canvas.Left and Canvas.Top
    ''' relative to the group. Changing a group's position or render transform moves all of its
    ''' children with it.
    ''' </summary>
    Friend WithEvents Group_156 As System.Windows.Controls.Canvas
    Friend WithEvents Path_227 As System.Windows.Shapes.Path
    Friend WithEvents Path_228 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Canvas draws children that fall outside its own Width and Height because ClipToBounds is
    ''' False by default, so a group left at zero size still shows everything inside it.
    ''' </summary>
    Friend WithEvents Group_159 As System.Windows.Controls.Canvas
    Friend WithEvents Group_160 As System.Windows.Controls.Canvas
    Friend WithEvents Path_229 As System.Windows.Shapes.Path
    Friend WithEvents Path_230 As System.Windows.Shapes.Path
    Friend WithEvents Path_231 As System.Windows.Shapes.Path
    Friend WithEvents Path_232 As System.Windows.Shapes.Path
    Friend WithEvents Path_233 As System.Windows.Shapes.Path
    ''' <summary>
    ''' A Path can sit in only one parent panel at a time; adding one that already has a parent to
    ''' another group's Children throws an InvalidOperationException until it is removed from the
    ''' first.
    ''' </summary>
    Friend WithEvents Path_234 As System.Windows.Shapes.Path
    Friend WithEvents Path_235 As System.Windows.Shapes.Path
    Friend WithEvents Path_236 As System.Windows.Shapes.Path
    Friend WithEvents Path_237 As System.Windows.Shapes.Path
    Friend WithEvents Path_238 As System.Windows.Shapes.Path
    Friend WithEvents Path_239 As System.Windows.Shapes.Path
    Friend WithEvents Path_240 As System.Windows.Shapes.Path
    Friend WithEvents Path_241 As System.Windows.Shapes.Path
    Friend WithEvents Path_242 As System.Windows.Shapes.Path
    Friend WithEvents Path_243 As System.Windows.Shapes.Path
    Friend WithEvents Path_244 As System.Windows.Shapes.Path
    Friend WithEvents Path_245 As System.Windows.Shapes.Path
    Friend WithEvents Path_246 As System.Windows.Shapes.Path
    Friend WithEvents Path_247 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Field order has no effect on layout or drawing order; which shapes belong to Group_180 or
    ''' Group_181, and which draws on top, is set by the visual tree, not by where the fields appear
    ''' here.
    ''' </summary>
    Friend WithEvents Group_180 As System.Windows.Controls.Canvas
    Friend WithEvents Group_181 As System.Windows.Controls.Canvas
    Friend WithEvents Path_248 As System.Windows.Shapes.Path
    Friend WithEvents Path_249 As System.Windows.Shapes.Path
    Friend WithEvents Path_250 As System.Windows.Shapes.Path
    Friend WithEvents Path_251 As System.Windows.Shapes.Path
    Friend WithEvents Path_252 As System.Windows.Shapes.Path
    Friend WithEvents Path_253 As System.Windows.Shapes.Path
    Friend WithEvents Path_254 As System.Windows.Shapes.Path
    Friend WithEvents Path_255 As System.Windows.Shapes.Path
    Friend WithEvents Path_256 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Hit testing on a Path follows its geometry: a Path with a null Fill reacts to the mouse only
    ''' along its stroke, so events handled through these fields fire over less area than the
    ''' shape's bounding box.
    ''' </summary>
    Friend WithEvents Path_257 As System.Windows.Shapes.Path
    Friend WithEvents Path_258 As System.Windows.Shapes.Path
    Friend WithEvents Path_259 As System.Windows.Shapes.Path
    Friend WithEvents Path_260 As System.Windows.Shapes.Path
    Friend WithEvents Path_261 As System.Windows.Shapes.Path
    Friend WithEvents Path_262 As System.Windows.Shapes.Path
    Friend WithEvents Path_263 As System.Windows.Shapes.Path
    Friend WithEvents Path_264 As System.Windows.Shapes.Path
    Friend WithEvents Path_265 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Group suffixes skip numbers (156, 159, 160, 180, 181, 200, 201, 203) while Path suffixes run
    ''' without gaps from 217 to 288, so code that builds field names from a counter would find no
    ''' Group for most values.
    ''' </summary>
    Friend WithEvents Group_200 As System.Windows.Controls.Canvas
    Friend WithEvents Group_201 As System.Windows.Controls.Canvas
    Friend WithEvents Path_266 As System.Windows.Shapes.Path
    Friend WithEvents Group_203 As System.Windows.Controls.Canvas
    Friend WithEvents Path_267 As System.Windows.Shapes.Path
    Friend WithEvents Path_268 As System.Windows.Shapes.Path
    Friend WithEvents Path_269 As System.Windows.Shapes.Path
    Friend WithEvents Path_270 As System.Windows.Shapes.Path
    Friend WithEvents Path_271 As System.Windows.Shapes.Path
    Friend WithEvents Path_272 As System.Windows.Shapes.Path
    Friend WithEvents Path_273 As System.Windows.Shapes.Path
    Friend WithEvents Path_274 As System.Windows.Shapes.Path
    Friend WithEvents Path_275 As System.Windows.Shapes.Path
    Friend WithEvents Path_276 As System.Windows.Shapes.Path
    Friend WithEvents Path_277 As System.Windows.Shapes.Path
    Friend WithEvents Path_278 As System.Windows.Shapes.Path
    Friend WithEvents Path_279 As System.Windows.Shapes.Path
    Friend WithEvents Path_280 As System.Windows.Shapes.Path
    Friend WithEvents Path_281 As System.Windows.Shapes.Path
    Friend WithEvents Path_282 As System.Windows.Shapes.Path
    Friend WithEvents Path_283 As System.Windows.Shapes.Path
    Friend WithEvents Path_284 As System.Windows.Shapes.Path
    Friend WithEvents Path_285 As System.Windows.Shapes.Path
    Friend WithEvents Path_286 As System.Windows.Shapes.Path
    Friend WithEvents Path_287 As System.Windows.Shapes.Path
    ''' <summary>
    ''' Path_288 is the last field; extending the set means adding another Friend WithEvents field
    ''' of the same type so it gets the same assembly-wide visibility and Handles support.
    ''' </summary>
    Friend WithEvents Path_288 As System.Windows.Shapes.Path
End Class
