Partial Class Form_05_ModbusTcp01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend makes each button reachable from any code in the same assembly, not only from this
    ''' form, and WithEvents lets a method bind to its events through a Handles clause instead of
    ''' AddHandler.
    ''' </summary>
    Friend WithEvents Button204 As System.Windows.Forms.Button
    Friend WithEvents Button205 As System.Windows.Forms.Button
    Friend WithEvents Button206 As System.Windows.Forms.Button
    Friend WithEvents Button207 As System.Windows.Forms.Button
    Friend WithEvents Button208 As System.Windows.Forms.Button
    Friend WithEvents Button209 As System.Windows.Forms.Button
    Friend WithEvents Button210 As System.Windows.Forms.Button
    Friend WithEvents Button211 As System.Windows.Forms.Button
    Friend WithEvents Button212 As System.Windows.Forms.Button
    Friend WithEvents Button213 As System.Windows.Forms.Button
    Friend WithEvents Button214 As System.Windows.Forms.Button
    Friend WithEvents Button215 As System.Windows.Forms.Button
    Friend WithEvents Button216 As System.Windows.Forms.Button
    Friend WithEvents Button217 As System.Windows.Forms.Button
    Friend WithEvents Button218 As System.Windows.Forms.Button
    ''' <summary>
    ''' Assigning a new Button to a WithEvents field moves every Handles-bound handler off the old
    ''' instance and onto the new one, so a button replaced at run time keeps its handlers.
    ''' </summary>
    Friend WithEvents Button219 As System.Windows.Forms.Button
    Friend WithEvents Button220 As System.Windows.Forms.Button
    Friend WithEvents Button221 As System.Windows.Forms.Button
    Friend WithEvents Button222 As System.Windows.Forms.Button
    Friend WithEvents Button223 As System.Windows.Forms.Button
    Friend WithEvents Button224 As System.Windows.Forms.Button
    Friend WithEvents Button225 As System.Windows.Forms.Button
    Friend WithEvents Button226 As System.Windows.Forms.Button
    Friend WithEvents Button227 As System.Windows.Forms.Button
    Friend WithEvents Button228 As System.Windows.Forms.Button
    Friend WithEvents Button229 As System.Windows.Forms.Button
    Friend WithEvents Button230 As System.Windows.Forms.Button
    Friend WithEvents Button231 As System.Windows.Forms.Button
    Friend WithEvents Button232 As System.Windows.Forms.Button
    Friend WithEvents Button233 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each field holds Nothing until an instance is assigned, so reading a member through it
    ''' before then throws a NullReferenceException, and setting it back to Nothing detaches its
    ''' Handles-bound handlers.
    ''' </summary>
    Friend WithEvents Button234 As System.Windows.Forms.Button
    Friend WithEvents Button235 As System.Windows.Forms.Button
    Friend WithEvents Button236 As System.Windows.Forms.Button
    Friend WithEvents Button237 As System.Windows.Forms.Button
    Friend WithEvents Button238 As System.Windows.Forms.Button
    Friend WithEvents Button239 As System.Windows.Forms.Button
    Friend WithEvents Button240 As System.Windows.Forms.Button
    Friend WithEvents Button241 As System.Windows.Forms.Button
    Friend WithEvents Button242 As System.Windows.Forms.Button
    Friend WithEvents Button243 As System.Windows.Forms.Button
    Friend WithEvents Button244 As System.Windows.Forms.Button
    Friend WithEvents Button245 As System.Windows.Forms.Button
    Friend WithEvents Button246 As System.Windows.Forms.Button
    ''' <summary>
    ''' The fields run without gaps from Button204 to Button247, forty-four in all, and because the
    ''' class is partial they belong to the same Form_05_ModbusTcp01 type as the form's other
    ''' declarations.
    ''' </summary>
    Friend WithEvents Button247 As System.Windows.Forms.Button
End Class
