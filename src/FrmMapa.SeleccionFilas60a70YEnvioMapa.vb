' Handles row selection, acceptance of edited map cells, and the serial exchanges that push the
' map or the configuration to the device held by FrmPrincipal. The row routines append a fixed
' column of text boxes to the shared Seleccion list, shade them, and show the value group.
' AceptarValores clamps every selected cell, empties Seleccion and ValPos, hides the value group,
' and calls ActualizoMapa, which sends "L". The combo handlers write a code into
' FrmPrincipal.Configuracion and then call ActualizoConfiguracion, which sends "B". Both send
' routines stop Timer1 around the exchange and start it again afterwards.
Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"
#End Region

#Region "Rutinas"

#Region "Seleccion automática fila"

    ''' <summary>
    ''' Appends the nineteen boxes TextBox19 to TextBox199, stepping by 10, and shades each one
    ''' SlateGray. Seleccion is not cleared first, so a box that is already selected gets added a
    ''' second time.
    ''' </summary>
    Private Sub SeleccionarFila60()
        Seleccion.Add(TextBox19)
        TextBox19.BackColor = Color.SlateGray
        Seleccion.Add(TextBox29)
        TextBox29.BackColor = Color.SlateGray
        Seleccion.Add(TextBox39)
        TextBox39.BackColor = Color.SlateGray
        Seleccion.Add(TextBox49)
        TextBox49.BackColor = Color.SlateGray
        Seleccion.Add(TextBox59)
        TextBox59.BackColor = Color.SlateGray
        Seleccion.Add(TextBox69)
        TextBox69.BackColor = Color.SlateGray
        Seleccion.Add(TextBox79)
        TextBox79.BackColor = Color.SlateGray
        Seleccion.Add(TextBox89)
        TextBox89.BackColor = Color.SlateGray
        Seleccion.Add(TextBox99)
        TextBox99.BackColor = Color.SlateGray
        Seleccion.Add(TextBox109)
        TextBox109.BackColor = Color.SlateGray
        Seleccion.Add(TextBox119)
        TextBox119.BackColor = Color.SlateGray
        Seleccion.Add(TextBox129)
        TextBox129.BackColor = Color.SlateGray
        Seleccion.Add(TextBox139)
        TextBox139.BackColor = Color.SlateGray
        Seleccion.Add(TextBox149)
        TextBox149.BackColor = Color.SlateGray
        Seleccion.Add(TextBox159)
        TextBox159.BackColor = Color.SlateGray
        Seleccion.Add(TextBox169)
        TextBox169.BackColor = Color.SlateGray
        Seleccion.Add(TextBox179)
        TextBox179.BackColor = Color.SlateGray
        Seleccion.Add(TextBox189)
        TextBox189.BackColor = Color.SlateGray
        Seleccion.Add(TextBox199)
        TextBox199.BackColor = Color.SlateGray
        Me.MostrarGrupoValores()
    End Sub

    ''' <summary>
    ''' Works like SeleccionarFila60, but for the neighbouring column TextBox20 to TextBox200, again
    ''' stepping by 10.
    ''' </summary>
    Private Sub SeleccionarFila70()
        Seleccion.Add(TextBox20)
        TextBox20.BackColor = Color.SlateGray
        Seleccion.Add(TextBox30)
        TextBox30.BackColor = Color.SlateGray
        Seleccion.Add(TextBox40)
        TextBox40.BackColor = Color.SlateGray
        Seleccion.Add(TextBox50)
        TextBox50.BackColor = Color.SlateGray
        Seleccion.Add(TextBox60)
        TextBox60.BackColor = Color.SlateGray
        Seleccion.Add(TextBox70)
        TextBox70.BackColor = Color.SlateGray
        Seleccion.Add(TextBox80)
        TextBox80.BackColor = Color.SlateGray
        Seleccion.Add(TextBox90)
        TextBox90.BackColor = Color.SlateGray
        Seleccion.Add(TextBox100)
        TextBox100.BackColor = Color.SlateGray
        Seleccion.Add(TextBox110)
        TextBox110.BackColor = Color.SlateGray
        Seleccion.Add(TextBox120)
        TextBox120.BackColor = Color.SlateGray
        Seleccion.Add(TextBox130)
        TextBox130.BackColor = Color.SlateGray
        Seleccion.Add(TextBox140)
        TextBox140.BackColor = Color.SlateGray
        Seleccion.Add(TextBox150)
        TextBox150.BackColor = Color.SlateGray
        Seleccion.Add(TextBox160)
        TextBox160.BackColor = Color.SlateGray
        Seleccion.Add(TextBox170)
        TextBox170.BackColor = Color.SlateGray
        Seleccion.Add(TextBox180)
        TextBox180.BackColor = Color.SlateGray
        Seleccion.Add(TextBox190)
        TextBox190.BackColor = Color.SlateGray
        Seleccion.Add(TextBox200)
        TextBox200.BackColor = Color.SlateGray
        Me.MostrarGrupoValores()
    End Sub
#End Region

    ''' <summary>
    ''' Clamps each selected cell's text into the range 100 to 255 and writes the clamped value
    ''' back. For example, "300" becomes 255, "50" becomes 100, and "abc" becomes "0" and then 100.
    ''' </summary>
    Private Sub AceptarValores()
        Dim Val As Short = 0
        Dim Tope, ValMin As Byte
        ' Color here is a local variable that shadows the type name; Color.Black and
        ' Color.FromArgb below are reached as shared members through it.
        Dim Color As System.Drawing.Color
        Dim ValCelda As Short = 0
        Tope = 255
        ValMin = 100
        Dim ElemMapa As Object
        For Each ElemMapa In Seleccion
            ' Black undoes the SlateGray highlight that the row selection applied.
            ElemMapa.BackColor = Color.Black
            ' Late-bound on Object, so the cell only needs Text and BackColor members. Empty or
            ' non-numeric text counts as 0, as after Delete, and so is clamped to 100.
            If Not IsNumeric(ElemMapa.text) Then ElemMapa.text = "0"
            Val = CInt(ElemMapa.text)
            If Val > Tope Then
                Val = Tope
                ElemMapa.text = Val
            End If
            If Val < ValMin Then
                Val = ValMin
                ElemMapa.text = Val
            End If
        Next

        ' The selection is emptied only after every cell has been clamped, so the next selection
        ' starts fresh.
        Seleccion.Clear()
        ValPos = 0
        Me.OcultarGrupoValores()
        ' The map is sent only after the clamped values have been written back into the boxes.
        Me.ActualizoMapa()

        ' Recolours the text of every Cuadricula cell, not only the selected ones, so every cell's
        ' text must be numeric.
        If CkBOpcionesPerfil.Checked = True Then
            For Each Celda As Object In Cuadricula
                ValCelda = CInt(Celda.text)
                If ValCelda >= 100 Then
                    ' At 100 and above the colour fades from white toward red as green and blue
                    ' drop. At 100 it is (255,255,255); at 255, 155*1.645 = 254.975 rounds to 255,
                    ' giving (255,0,0).
                    Color = Color.FromArgb(255, 255 - CInt((ValCelda - 100) * 1.645), 255 - CInt((ValCelda - 100) * 1.645))
                Else
                    ' Below 100 the colour shades from green toward white. A value of 0 gives
                    ' (0,255,0), and 50 gives about (128,255,128).
                    Color = Color.FromArgb(CInt(ValCelda * 2.55), 255, CInt(ValCelda * 2.55))
                End If
                Celda.ForeColor = Color
            Next
        End If

        BtnTecla.Select()
    End Sub

    ''' <summary>
    ''' Drops the selection and restores the black background, but leaves cell text as it is. Unlike
    ''' AceptarValores, it neither hides the value group nor sends anything.
    ''' </summary>
    Private Sub LimpiarMapa()
        Dim ElemMapa As Object
        For Each ElemMapa In Seleccion
            ElemMapa.BackColor = Color.Black
        Next
        Seleccion.Clear()
        ValPos = 0
    End Sub

    ''' <summary>
    ''' Does nothing unless FormMapaCargadoMapa is set. The Timer1 restart after the With block
    ''' covers the error replies, any unrecognised byte, and the exception path.
    ''' </summary>
    Private Sub ActualizoMapa()
        If FormMapaCargadoMapa Then
            LevantoMapa()
            Timer1.Stop()
            With FrmPrincipal
                If .Conectado Then
                    .Mensaje = "L"
                    .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                    ' Waits 100 ms before reading, giving the device time to answer the command.
                    Threading.Thread.Sleep(100)
                    If .IsOk Then
                        .Buffer = .ComA.ReciboMensaje(.Mensaje)
                        Try
                            ' Only the first reply byte is checked. 0 reports error 42. A byte
                            ' equal to the sent character code of "L" reports error 43. 6 (ASCII
                            ' ACK) counts as success, restarts Timer1 and returns early. Any other
                            ' byte falls through silently.
                            Select Case .Buffer(0)
                                Case 0
                                    .Mensaje = "Error en la comunicación 42"
                                    FrmMsg.ShowDialog()
                                ' At this point .Mensaje still holds "L", because it is reassigned
                                ' only when the Case 0 branch runs.
                                Case Asc(.Mensaje)
                                    .Mensaje = "Error en la comunicación 43"
                                    FrmMsg.ShowDialog()
                                Case 6
                                    Timer1.Start()
                                    Exit Sub
                            End Select
                        Catch ex As Exception
                            ' An exception while indexing the buffer, for example an empty reply,
                            ' only sets IsOk to False and shows no message.
                            .IsOk = False
                        End Try
                    Else
                        .IsOk = False
                    End If
                End If
            End With
            Timer1.Start()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ActualizoMapa, with "B" as the command and errors 44 and 45. It does not call
    ''' LevantoMapa, and it returns focus to BtnTecla on both exit paths.
    ''' </summary>
    Private Sub ActualizoConfiguracion()
        If FormMapaCargadoConfiguracion Then
            Timer1.Stop()
            With FrmPrincipal
                If .Conectado Then
                    .Mensaje = "B"
                    .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                    Threading.Thread.Sleep(100)
                    If .IsOk Then
                        .Buffer = .ComA.ReciboMensaje(.Mensaje)
                        Try
                            Select Case .Buffer(0)
                                Case 0
                                    .Mensaje = "Error en la comunicación 44"
                                    FrmMsg.ShowDialog()
                                Case Asc(.Mensaje)
                                    .Mensaje = "Error en la comunicación 45"
                                    FrmMsg.ShowDialog()
                                Case 6
                                    Timer1.Start()
                                    BtnTecla.Select()
                                    Exit Sub
                            End Select
                        Catch ex As Exception
                            .IsOk = False
                        End Try
                    Else
                        .IsOk = False
                    End If
                End If
            End With
            Timer1.Start()
            BtnTecla.Select()
        End If
    End Sub

    ''' <summary>
    ''' Maps the combo index to a device code: 0 becomes 1 and hides the rpm and time fields, 1
    ''' becomes 2 and shows only rpm, and 2 becomes 4 and shows both. The code is stored in
    ''' Configuracion(30) and sent immediately.
    ''' </summary>
    Private Sub CBRalenti_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBRalenti.SelectedIndexChanged
        Dim Cod As Byte = 0
        ' Nothing is stored or sent until FormMapaCargadoConfiguracion is true.
        If FormMapaCargadoConfiguracion = True Then
            With FrmPrincipal
                Cod = CBRalenti.SelectedIndex
                CBRalenti.BackColor = Color.Black
                Select Case Cod
                    Case 0
                        LblRalentiRpm.Visible = False
                        MTBRalentiRpm.Visible = False
                        LblRalentiTiempo.Visible = False
                        MTBRalentiTiempo.Visible = False
                        Cod = 1
                    Case 1
                        LblRalentiRpm.Visible = True
                        MTBRalentiRpm.Visible = True
                        LblRalentiTiempo.Visible = False
                        MTBRalentiTiempo.Visible = False
                        Cod = 2
                    Case 2
                        LblRalentiRpm.Visible = True
                        MTBRalentiRpm.Visible = True
                        LblRalentiTiempo.Visible = True
                        MTBRalentiTiempo.Visible = True
                        Cod = 4
                    Case Else
                        ' For an index above 2 the combo turns red and the raw index is stored
                        ' unchanged as the code.
                        CBRalenti.BackColor = Color.Red
                End Select
                .Configuracion(30) = Cod
            End With

            ActualizoConfiguracion()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same index-to-code mapping (0→1, 1→2, 2→4) but stores the result in
    ''' Configuracion(35). Index 0 hides the start, end and pulse fields, and index 1 shows all of
    ''' them.
    ''' </summary>
    Private Sub CBAlta_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBAlta.SelectedIndexChanged
        Dim Cod As Byte = 0
        If FormMapaCargadoConfiguracion = True Then
            With FrmPrincipal
                Cod = CBAlta.SelectedIndex
                CBAlta.BackColor = Color.Black
                Select Case Cod
                    Case 0
                        LblAltaRpmInicio.Visible = False
                        MTBAltaRpmInicio.Visible = False
                        LblAltaRpmFin.Visible = False
                        MTBAltaRpmFin.Visible = False
                        LblAltaPulso.Visible = False
                        MTBAltaPulso.Visible = False
                        Cod = 1
                    Case 1
                        LblAltaRpmInicio.Visible = True
                        MTBAltaRpmInicio.Visible = True
                        LblAltaRpmFin.Visible = True
                        MTBAltaRpmFin.Visible = True
                        LblAltaPulso.Visible = True
                        MTBAltaPulso.Visible = True
                        Cod = 2
                    Case 2
                        LblAltaRpmInicio.Visible = True
                        MTBAltaRpmInicio.Visible = True
                        LblAltaRpmFin.Visible = True
                        MTBAltaRpmFin.Visible = True
                        ' The pulse field depends on Identificacion(128). A value of 14 hides the
                        ' field, while 13 or less shows it.
                        If .Identificacion(128) > 13 Then
                            LblAltaPulso.Visible = False
                            MTBAltaPulso.Visible = False
                        Else
                            LblAltaPulso.Visible = True
                            MTBAltaPulso.Visible = True
                        End If
                        Cod = 4
                    Case Else
                        ' As with CBRalenti, an index above 2 marks the combo red and is stored
                        ' unchanged.
                        CBAlta.BackColor = Color.Red
                End Select
                .Configuracion(35) = Cod
            End With

            ActualizoConfiguracion()
        End If
    End Sub

#End Region
End Class
