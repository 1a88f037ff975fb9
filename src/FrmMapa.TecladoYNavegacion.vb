' Turns keystrokes and button presses on the map form into actions: switching to other forms,
' toggling display options, sending commands through FrmInstalacion, and editing the selected map
' cells. Keys reach TeclaRapida through BtnSalir.KeyDown. TeclaRapida first runs the global
' shortcuts, then, only while LblValoresTecla is visible, the value-editing keys. The
' form-switching helpers stop this form's Timer1 and close the form, so nothing here runs after a
' switch.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the key code untyped, so the Select Case comparisons with Keys values are late-bound.
    ''' </summary>
    Private Sub TeclaRapida(ByVal TeclaPresionada)
        Dim CTarea, CSub1Tarea As Byte
        Dim CSub2Tarea As Byte = 0
        ' CTarea is rebuilt on every key, although only T uses it. The low five bits of
        ' Parametros(10) are kept (0..31), then remapped. For example, 0 becomes 1, 4 becomes 5,
        ' and 5 and 6 both become 8. A raw 8 becomes 1, and 7 and 9..31 stay as they are.
        CTarea = FrmPrincipal.Parametros(10)
        CTarea = CTarea And 31
        If CTarea < 6 Then CTarea = CTarea + 1
        ' The 8-to-1 check must come before the 6-to-8 check. Otherwise a 6 just turned into 8
        ' would be sent on to 1.
        If CTarea = 8 Then CTarea = 1
        If CTarea = 6 Then CTarea = 8

        Select Case TeclaPresionada
            ' Escape exits only when the value label is hidden. When it is visible, the second
            ' block clears the map instead.
            Case Keys.Escape : If LblValoresTecla.Visible = False Then Salir()
            Case Keys.A : AutoCal()
            Case Keys.I : FormInstalacion()
            Case Keys.L : VerLambdas()
            Case Keys.P : CheckPerfil()
            Case Keys.R : VerPresion()
            ' Sends the remapped task with the sub-task from Parametros(30) and a second sub-task
            ' of 0.
            Case Keys.T : CSub1Tarea = FrmPrincipal.Parametros(30) : FrmInstalacion.SubTarea(CTarea, CSub1Tarea, CSub2Tarea)
            Case Keys.V : VerCorrecciones()
            Case Keys.Z : Reset()
            Case Keys.Space
                ' Space acts only when one of these two buttons has focus. Otherwise it does
                ' nothing.
                If BtnSalir.Focused = True Then Salir()
                If BtnInstalacion.Focused = True Then FormInstalacion()
            Case Keys.S : FrmInstalacion.Solicitud()
            Case Keys.N : FrmInstalacion.Nafta()
            Case Keys.G : FrmInstalacion.Gas()
        End Select

        ' Value-editing keys apply only while LblValoresTecla is shown. Each key acts on every
        ' control in Seleccion through late-bound .text.
        If LblValoresTecla.Visible = True Then
            Select Case TeclaPresionada
                Case Keys.Escape : LimpiarMapa()
                Case Keys.Enter : AceptarValores()
                ' Zeroes all selected cells and resets ValPos to 0, so the next digit replaces the
                ' text instead of appending.
                Case Keys.Delete
                    For Each Elm As Object In Seleccion
                        Elm.text = "0"
                    Next
                    ValPos = 0
                Case Keys.Add : Aumento1()
                Case Keys.Oemplus : Aumento1()
                Case Keys.Subtract : Disminuyo1()
                Case Keys.OemMinus : Disminuyo1()
                Case Keys.PageUp : Aumento2PorCiento()
                Case Keys.Up : Aumento1PorCiento()
                Case Keys.PageDown : Disminuyo2PorCiento()
                Case Keys.Down : Disminuyo1PorCiento()
                ' ValPos 0 replaces the text with the digit, and 1 or 2 appends it. Any other
                ' ValPos leaves the text unchanged, because nothing matches. ValPos is not
                ' advanced here, so with ValPos 1, typing 2 then 5 on "1" gives "125". Each digit
                ' case ends with MatrixLimit.
                Case Keys.D0, Keys.NumPad0
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "0"
                            Case 1 : Elm.text = Elm.text & "0"
                            Case 2 : Elm.text = Elm.text & "0"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D1, Keys.NumPad1
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "1"
                            Case 1 : Elm.text = Elm.text & "1"
                            Case 2 : Elm.text = Elm.text & "1"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D2, Keys.NumPad2
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "2"
                            Case 1 : Elm.text = Elm.text & "2"
                            Case 2 : Elm.text = Elm.text & "2"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D3, Keys.NumPad3
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "3"
                            Case 1 : Elm.text = Elm.text & "3"
                            Case 2 : Elm.text = Elm.text & "3"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D4, Keys.NumPad4
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "4"
                            Case 1 : Elm.text = Elm.text & "4"
                            Case 2 : Elm.text = Elm.text & "4"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D5, Keys.NumPad5
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "5"
                            Case 1 : Elm.text = Elm.text & "5"
                            Case 2 : Elm.text = Elm.text & "5"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D6, Keys.NumPad6
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "6"
                            Case 1 : Elm.text = Elm.text & "6"
                            Case 2 : Elm.text = Elm.text & "6"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D7, Keys.NumPad7
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "7"
                            Case 1 : Elm.text = Elm.text & "7"
                            Case 2 : Elm.text = Elm.text & "7"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D8, Keys.NumPad8
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "8"
                            Case 1 : Elm.text = Elm.text & "8"
                            Case 2 : Elm.text = Elm.text & "8"
                        End Select
                    Next
                    MatrixLimit()
                Case Keys.D9, Keys.NumPad9
                    For Each Elm As Object In Seleccion
                        Select Case ValPos
                            Case 0 : Elm.text = "9"
                            Case 1 : Elm.text = Elm.text & "9"
                            Case 2 : Elm.text = Elm.text & "9"
                        End Select
                    Next
                    MatrixLimit()
            End Select
        End If

        ' Focus returns to BtnTecla after every key, whichever branch ran.
        BtnTecla.Select()
    End Sub

    ''' <summary>
    ''' Flips the check box. Setting Checked raises its CheckedChanged event, where the display
    ''' change would be handled.
    ''' </summary>
    Private Sub VerCorrecciones()
        If CkBOpcionesVerCorrecciones.Checked = True Then
            CkBOpcionesVerCorrecciones.Checked = False
        Else
            CkBOpcionesVerCorrecciones.Checked = True
        End If
    End Sub
    Private Sub VerLambdas()
        If CkBOpcionesVerLambdas.Checked = True Then
            CkBOpcionesVerLambdas.Checked = False
        Else
            CkBOpcionesVerLambdas.Checked = True
        End If
    End Sub
    Private Sub VerPresion()
        If CkBOpcionesVerPresion.Checked = True Then
            CkBOpcionesVerPresion.Checked = False
        Else
            CkBOpcionesVerPresion.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' FrmInstalacion is shown before this form closes. Its timer starts only after this form's
    ''' timer has stopped and FrmPrincipal is hidden.
    ''' </summary>
    Private Sub FormInstalacion()
        FrmInstalacion.Show()
        Timer1.Stop()
        Close()
        FrmPrincipal.Hide()
        FrmInstalacion.Timer1.Start()
    End Sub

    ''' <summary>
    ''' Unlike FormInstalacion, this does not start any timer on FrmAuto. FrmAuto is shown after
    ''' this form has closed.
    ''' </summary>
    Private Sub FormAuto()
        Timer1.Stop()
        FrmPrincipal.Hide()
        Close()
        FrmAuto.Show()
    End Sub

    Private Sub BtnSalir_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnSalir.KeyDown
        ' BtnSalir's KeyDown is the only handler here that feeds keys into TeclaRapida.
        Dim TeclaPresionada As System.Windows.Forms.Keys = e.KeyCode
        TeclaRapida(TeclaPresionada)
    End Sub

    ''' <summary>
    ''' Acts on mouse-down rather than on Click, so the exit happens as soon as the button is
    ''' pressed.
    ''' </summary>
    Private Sub BtnSalir_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnSalir.MouseDown
        Salir()
    End Sub

    Private Sub BtnInstalacion_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnInstalacion.MouseDown
        FormInstalacion()
    End Sub
End Class
