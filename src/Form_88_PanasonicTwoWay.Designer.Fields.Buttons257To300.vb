Partial Class Form_88_PanasonicTwoWay
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is Friend, so any code in the same assembly can read or replace it. Because it is
    ''' WithEvents, a method with a Handles clause naming the field is attached to whichever Button
    ''' the field currently holds.
    ''' </summary>
    Friend WithEvents Button257 As Button
    Friend WithEvents Button258 As Button
    Friend WithEvents Button259 As Button
    Friend WithEvents Button260 As Button
    Friend WithEvents Button261 As Button
    Friend WithEvents Button262 As Button
    Friend WithEvents Button263 As Button
    Friend WithEvents Button264 As Button
    Friend WithEvents Button265 As Button
    Friend WithEvents Button266 As Button
    Friend WithEvents Button267 As Button
    Friend WithEvents Button268 As Button
    Friend WithEvents Button269 As Button
    Friend WithEvents Button270 As Button
    Friend WithEvents Button271 As Button
    Friend WithEvents Button272 As Button
    Friend WithEvents Button273 As Button
    Friend WithEvents Button274 As Button
    Friend WithEvents Button275 As Button
    Friend WithEvents Button276 As Button
    Friend WithEvents Button277 As Button
    ''' <summary>
    ''' Assigning a different Button to one of these fields detaches Handles-bound methods from the
    ''' old instance and attaches them to the new one. Setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Button278 As Button
    Friend WithEvents Button279 As Button
    Friend WithEvents Button280 As Button
    Friend WithEvents Button281 As Button
    Friend WithEvents Button282 As Button
    Friend WithEvents Button283 As Button
    Friend WithEvents Button284 As Button
    Friend WithEvents Button285 As Button
    Friend WithEvents Button286 As Button
    Friend WithEvents Button287 As Button
    Friend WithEvents Button288 As Button
    Friend WithEvents Button289 As Button
    Friend WithEvents Button290 As Button
    Friend WithEvents Button291 As Button
    Friend WithEvents Button292 As Button
    Friend WithEvents Button293 As Button
    Friend WithEvents Button294 As Button
    Friend WithEvents Button295 As Button
    Friend WithEvents Button296 As Button
    Friend WithEvents Button297 As Button
    Friend WithEvents Button298 As Button
    Friend WithEvents Button299 As Button
    ''' <summary>
    ''' Until a Button is assigned, each field holds Nothing, so using its members before then
    ''' raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents Button300 As Button

End Class
