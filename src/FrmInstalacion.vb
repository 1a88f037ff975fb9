' Declares the controls and state fields of a Windows Forms form: two sets of buttons, each button
' paired with a label, two table layout panels, four more buttons, a timer and a few counters; no
' behavior is defined here.
Imports System.ComponentModel
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmInstalacion
    Inherits System.Windows.Forms.Form

    Private components As IContainer
    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses, and assigning a new control to the
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents BtnCTR20 As Button
    Friend WithEvents LblCorreccionTempRed As Label
    Friend WithEvents LblCorreccionTempGas As Label
    Friend WithEvents BtnCTR25 As Button
    Friend WithEvents BtnCTR30 As Button
    Friend WithEvents BtnCTR35 As Button
    Friend WithEvents BtnCTR40 As Button
    Friend WithEvents BtnCTR50 As Button
    Friend WithEvents BtnCTR60 As Button
    Friend WithEvents BtnCTR70 As Button
    Friend WithEvents BtnCTG0 As Button
    Friend WithEvents BtnCTG10 As Button
    Friend WithEvents BtnCTG20 As Button
    Friend WithEvents BtnCTG30 As Button
    Friend WithEvents BtnCTG40 As Button
    Friend WithEvents BtnCTG50 As Button
    Friend WithEvents BtnCTG60 As Button
    Friend WithEvents BtnCTG70 As Button
    Friend WithEvents LblCTR20 As Label
    Friend WithEvents LblCTR25 As Label
    Friend WithEvents LblCTR30 As Label
    Friend WithEvents LblCTR35 As Label
    Friend WithEvents LblCTR40 As Label
    Friend WithEvents LblCTR50 As Label
    Friend WithEvents LblCTR60 As Label
    Friend WithEvents LblCTR70 As Label
    Friend WithEvents LblCTG0 As Label
    Friend WithEvents LblCTG10 As Label
    Friend WithEvents LblCTG20 As Label
    Friend WithEvents LblCTG30 As Label
    Friend WithEvents LblCTG40 As Label
    Friend WithEvents LblCTG50 As Label
    Friend WithEvents LblCTG60 As Label
    Friend WithEvents LblCTG70 As Label
    Friend WithEvents TLPCTRSimbolos As TableLayoutPanel
    Friend WithEvents TLPCTGSimbolos As TableLayoutPanel
    Friend WithEvents BtnCTRMas As Button
    Friend WithEvents BtnCTGMenos As Button
    Friend WithEvents BtnCTGMas As Button
    Friend WithEvents BtnCTRMenos As Button
    Friend WithEvents Timer2 As Timer

    ''' <summary>
    ''' Starts as False until code sets it.
    ''' </summary>
    Private FormInstalacionCargado As Boolean
    Public MyLoc As Point
    ''' <summary>
    ''' Byte holds 0 to 255; with VB's default overflow checks, adding 1 at 255 throws
    ''' OverflowException rather than wrapping.
    ''' </summary>
    Private Blinking As Byte
    Private Intentos As Byte
    Private BigAux As Double

End Class
