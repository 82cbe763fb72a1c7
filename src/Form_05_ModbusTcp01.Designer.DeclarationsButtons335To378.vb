Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field below is declared WithEvents, so any method in this partial class that names it
    ''' in a Handles clause is attached whenever a Button is assigned to the field, and detached
    ''' when the field is replaced or set to Nothing.
    ''' </summary>
    Friend WithEvents Button335 As Button
    Friend WithEvents Button336 As Button
    Friend WithEvents Button337 As Button
    Friend WithEvents Button338 As Button
    Friend WithEvents Button339 As Button
    Friend WithEvents Button340 As Button
    Friend WithEvents Button341 As Button
    Friend WithEvents Button342 As Button
    Friend WithEvents Button343 As Button
    Friend WithEvents Button344 As Button
    Friend WithEvents Button345 As Button
    Friend WithEvents Button346 As Button
    Friend WithEvents Button347 As Button
    Friend WithEvents Button348 As Button
    Friend WithEvents Button349 As Button
    Friend WithEvents Button350 As Button
    Friend WithEvents Button351 As Button
    Friend WithEvents Button352 As Button
    Friend WithEvents Button353 As Button
    Friend WithEvents Button354 As Button
    Friend WithEvents Button355 As Button
    Friend WithEvents Button356 As Button
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or reassign these fields, and
    ''' reassigning one moves its Handles-bound handlers onto the new Button.
    ''' </summary>
    Friend WithEvents Button357 As Button
    Friend WithEvents Button358 As Button
    Friend WithEvents Button359 As Button
    Friend WithEvents Button360 As Button
    Friend WithEvents Button361 As Button
    Friend WithEvents Button362 As Button
    Friend WithEvents Button363 As Button
    Friend WithEvents Button364 As Button
    Friend WithEvents Button365 As Button
    Friend WithEvents Button366 As Button
    Friend WithEvents Button367 As Button
    Friend WithEvents Button368 As Button
    Friend WithEvents Button369 As Button
    Friend WithEvents Button370 As Button
    Friend WithEvents Button371 As Button
    Friend WithEvents Button372 As Button
    Friend WithEvents Button373 As Button
    Friend WithEvents Button374 As Button
    Friend WithEvents Button375 As Button
    Friend WithEvents Button376 As Button
    Friend WithEvents Button377 As Button
    ''' <summary>
    ''' Until a Button is assigned, each field holds Nothing, so using its members before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Button378 As Button
End Class
