' Lets a supervisor edit single configuration bytes bit by bit and send a command to a connected
' device. Clicking one of the MTB boxes stores that box in Papa and passes its text to TestBits,
' while keystrokes in those boxes go to TestInput. Checkboxes CKB0 to CKB6 then read Papa's
' current value, set or clear one bit, and write the result to three places: back to Papa, to
' FrmPrincipal.Configuracion at an index built from the box name and Pagina, and to Lbl00 in
' hexadecimal. ActualizoConfiguracion is gated by FormSupervisorCargadoConfiguracion; it pauses
' Timer1, sends "B" through FrmPrincipal.ComA and checks the first reply byte before resuming the
' timer. The checkbox handlers act on whatever Papa last held, so a box has to be chosen first.
Partial Public Class FrmSupervisor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Defaults to False, and while it is False ActualizoConfiguracion returns without touching
    ''' Timer1, the port or the focus.
    ''' </summary>
    Dim FormSupervisorCargadoConfiguracion As Boolean
    Private Blinking As Byte

    ''' <summary>
    ''' Stopped and restarted around the serial exchange in ActualizoConfiguracion.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' CKB6 down to CKB0 each own one bit of the selected byte, from bit 6 (&amp;H40) down to bit 0
    ''' (&amp;H1); their handlers below differ only in the mask.
    ''' </summary>
    Friend WithEvents CKB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CKB5 As System.Windows.Forms.CheckBox
    Friend WithEvents CKB4 As System.Windows.Forms.CheckBox
    Friend WithEvents CKB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CKB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CKB1 As System.Windows.Forms.CheckBox
    Friend WithEvents CKB0 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Shows the edited byte in hexadecimal, while Papa keeps it as decimal text.
    ''' </summary>
    Friend WithEvents Lbl00 As System.Windows.Forms.Label

#Region "SEGUNDA FILA DE MASKTB BIT_0"

    ''' <summary>
    ''' Sets or clears bit 6 of the selected box's byte and saves it: it reads Papa, applies the
    ''' mask, then writes the same value to the configuration array, back to Papa and to Lbl00, so
    ''' all three agree.
    ''' </summary>
    Private Sub CKB6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB6.CheckedChanged
        Dim Hex As Byte
        ' Papa.text converts implicitly from String to Byte, so the box must hold a decimal number
        ' from 0 to 255, or the conversion throws.
        Hex = Papa.text    'Capturo el valor que viene actualmente en el display
        If CKB6.CheckState = CheckState.Checked Then    'Consulto el estado del checkbox
            ' Example: if Papa shows 10, Or &H40 gives 74, and Lbl00 will show 4A.
            Hex = Hex Or &H40    'coloco en 1 el bit 6 del byte actual
        Else
            ' &HBF is the complement of &H40, so only bit 6 drops: 74 And &HBF gives 10 back, and
            ' a byte without bit 6 is unchanged.
            Hex = Hex And &HBF    'apago el bit 6 del byte actual
        End If
        ' Characters 4 and 5 of the box name give the configuration index, so "MTB05" writes
        ' Configuracion(5) on page 0 and Configuracion(93) on page 1, where box N shows N + 88.
        ' Every box that can become Papa needs its two-digit index at exactly that position, or
        ' CInt throws on non-digits.
        Dim DirectorioConfiguracion As Byte = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        ' The edited byte goes into FrmPrincipal's shared Configuracion array; nothing in this
        ' handler sends it to the device.
        FrmPrincipal.Configuracion(DirectorioConfiguracion) = Hex
        ' Writing the Byte back turns it into decimal text, such as 74, which the next checkbox
        ' handler reads again with the same conversion.
        Papa.text = Hex
        ' Conversion.Hex has to be qualified because the local variable named Hex hides the
        ' function; it gives uppercase digits with no leading zero, so 10 becomes A.
        Lbl00.Text = Conversion.Hex(Hex)
    End Sub

    ''' <summary>
    ''' Same steps as CKB6_CheckedChanged, for bit 5: &amp;H20 is 32 and &amp;HDF clears it, so 255
    ''' becomes 223.
    ''' </summary>
    Private Sub CKB5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB5.CheckedChanged
        Dim Hex As Byte
        Hex = Papa.text    'Capturo el valor que viene actualmente en el display
        If CKB5.CheckState = CheckState.Checked Then    'Consulto el estado del checkbox
            Hex = Hex Or &H20    'coloco en 1 el bit 5 del byte actual
        Else
            Hex = Hex And &HDF    'apago el bit 5 del byte actual
        End If
        Dim DirectorioConfiguracion As Byte = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        FrmPrincipal.Configuracion(DirectorioConfiguracion) = Hex
        Papa.text = Hex
        Lbl00.Text = Conversion.Hex(Hex)
    End Sub

    ''' <summary>
    ''' Bit 4: &amp;H10 is 16, so checking from 0 gives 16, which Lbl00 shows as 10.
    ''' </summary>
    Private Sub CKB4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB4.CheckedChanged
        Dim Hex As Byte
        Hex = Papa.text    'Capturo el valor que viene actualmente en el display
        If CKB4.CheckState = CheckState.Checked Then    'Consulto el estado del checkbox
            Hex = Hex Or &H10    'coloco en 1 el bit 4 del byte actual
        Else
            Hex = Hex And &HEF    'apago el bit 4 del byte actual
        End If
        Dim DirectorioConfiguracion As Byte = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        FrmPrincipal.Configuracion(DirectorioConfiguracion) = Hex
        Papa.text = Hex
        Lbl00.Text = Conversion.Hex(Hex)
    End Sub

    ''' <summary>
    ''' Bit 3: &amp;H8 is 8 and &amp;HF7 clears it, so 15 becomes 7 when unchecked.
    ''' </summary>
    Private Sub CKB3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB3.CheckedChanged
        Dim Hex As Byte
        Hex = Papa.text    'Capturo el valor que viene actualmente en el display
        If CKB3.CheckState = CheckState.Checked Then    'Consulto el estado del checkbox
            Hex = Hex Or &H8    'coloco en 1 el bit 3 del byte actual
        Else
            Hex = Hex And &HF7    'apago el bit 3 del byte actual
        End If
        Dim DirectorioConfiguracion As Byte = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        FrmPrincipal.Configuracion(DirectorioConfiguracion) = Hex
        Papa.text = Hex
        Lbl00.Text = Conversion.Hex(Hex)
    End Sub

    ''' <summary>
    ''' Bit 2: &amp;H4 is 4, so 3 becomes 7 when checked.
    ''' </summary>
    Private Sub CKB2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB2.CheckedChanged
        Dim Hex As Byte
        Hex = Papa.text    'Capturo el valor que viene actualmente en el display
        If CKB2.CheckState = CheckState.Checked Then    'Consulto el estado del checkbox
            Hex = Hex Or &H4    'coloco en 1 el bit 2 del byte actual
        Else
            Hex = Hex And &HFB    'apago el bit 2 del byte actual
        End If
        Dim DirectorioConfiguracion As Byte = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        FrmPrincipal.Configuracion(DirectorioConfiguracion) = Hex
        Papa.text = Hex
        Lbl00.Text = Conversion.Hex(Hex)
    End Sub

    ''' <summary>
    ''' Bit 1: &amp;H2 is 2 and &amp;HFD clears it, so 2 becomes 0 when unchecked.
    ''' </summary>
    Private Sub CKB1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB1.CheckedChanged
        Dim Hex As Byte
        Hex = Papa.text    'Capturo el valor que viene actualmente en el display
        If CKB1.CheckState = CheckState.Checked Then    'Consulto el estado del checkbox
            Hex = Hex Or &H2    'coloco en 1 el bit 1 del byte actual
        Else
            Hex = Hex And &HFD    'apago el bit 1 del byte actual
        End If
        Dim DirectorioConfiguracion As Byte = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        FrmPrincipal.Configuracion(DirectorioConfiguracion) = Hex
        Papa.text = Hex
        Lbl00.Text = Conversion.Hex(Hex)
    End Sub

    ''' <summary>
    ''' Bit 0: &amp;H1 is 1, so 200 becomes 201 when checked, and Lbl00 shows C9.
    ''' </summary>
    Private Sub CKB0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CKB0.CheckedChanged
        Dim Hex As Byte
        Hex = Papa.text    'Capturo el valor que viene actualmente en el display
        If CKB0.CheckState = CheckState.Checked Then    'Consulto el estado del checkbox
            Hex = Hex Or &H1    'coloco en 1 el bit 0 del byte actual
        Else
            Hex = Hex And &HFE    'apago el bit 0 del byte actual
        End If
        Dim DirectorioConfiguracion As Byte = CInt(Mid(Papa.name, 4, 2)) + Pagina * 88
        FrmPrincipal.Configuracion(DirectorioConfiguracion) = Hex
        Papa.text = Hex
        Lbl00.Text = Conversion.Hex(Hex)
    End Sub

#End Region

#Region "SEGUNDA FILA DE MASKTB POR ACEPTAR DATOS"

    ''' <summary>
    ''' Key presses in each MTB box go to TestInput together with the key code; the handler pairs
    ''' from here down follow this pattern.
    ''' </summary>
    Private Sub MTB05_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB05.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    ''' <summary>
    ''' Clicking a box makes it the target of the CKB handlers by storing it in Papa, then hands its
    ''' text and the box to TestBits; sender.Text is late bound on an Object, so it relies on Option
    ''' Strict Off.
    ''' </summary>
    Private Sub MTB05_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB05.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB06_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB06.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    ''' <summary>
    ''' For this box the CKB handlers write Configuracion(6) on page 0, or 6 + 88 = 94 when Pagina
    ''' is 1.
    ''' </summary>
    Private Sub MTB06_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB06.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB07_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB07.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB07_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB07.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB08_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB08.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB08_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB08.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    ''' <summary>
    ''' Sends the "B" command to the device through FrmPrincipal.ComA and checks the one-byte reply;
    ''' when FrmPrincipal is not connected, it only stops and restarts Timer1 and selects BtnTecla.
    ''' </summary>
    Private Sub ActualizoConfiguracion()
        If FormSupervisorCargadoConfiguracion Then
            ' FrmMsg.ShowDialog runs its own message loop, so without this stop Timer1 ticks could
            ' fire while an error dialog is open.
            Timer1.Stop()
            With FrmPrincipal
                If .Conectado Then
                    .Mensaje = "B"
                    ' IsOk records whether the transmit succeeded, and it decides below whether a
                    ' reply is read at all.
                    .IsOk = .ComA.TransmitoMensaje(.Mensaje)
                    ' Blocks the UI thread for 100 ms so the device has time to answer before the
                    ' reply is read.
                    Threading.Thread.Sleep(100)
                    If .IsOk Then    'Significa que el byte fue transmitido correctamente
                        ' Buffer holds the reply, and only its first byte is examined.
                        .Buffer = .ComA.ReciboMensaje(.Mensaje)
                        ' An empty Buffer or one that is Nothing makes Buffer(0) throw; the Catch
                        ' turns that into IsOk = False without showing any message.
                        Try
                            Select Case .Buffer(0)
                                ' A reply of 0 is reported as error 44, with .Mensaje overwritten
                                ' by the error text before FrmMsg opens.
                                Case 0    'Error en el codigo de la funcion
                                    .Mensaje = "Error en la comunicación 44"
                                    FrmMsg.ShowDialog()
                                ' Asc takes the first character of .Mensaje as it stands at this
                                ' point; with "B" that is 66, so a reply that only repeats the
                                ' command counts as error 45.
                                Case Asc(.Mensaje)    'error en la confirmacion de la transmision
                                    .Mensaje = "Error en la comunicación 45"
                                    FrmMsg.ShowDialog()
                                ' 6 is the ASCII ACK code; on it the timer restarts and focus
                                ' moves before leaving, skipping the shared restart below. Any
                                ' other reply byte matches no case and falls through with no
                                ' message.
                                Case 6
                                    Timer1.Start()
                                    BtnTecla.Select()
                                    Exit Sub
                            End Select
                        Catch ex As Exception
                            .IsOk = False
                        End Try
                    Else
                        ' A failed transmit skips the read entirely.
                        .IsOk = False
                    End If
                End If
            End With
            ' Reached after an error dialog, an unmatched reply, a failed send or a missing
            ' connection; it restarts Timer1 and returns focus to BtnTecla, as the ACK path does.
            Timer1.Start()
            BtnTecla.Select()
        End If
    End Sub

    Private Sub MTB09_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB09.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    ''' <summary>
    ''' MTB05 to MTB30 repeat the same pair: KeyDown feeds TestInput, and MouseDown sets Papa before
    ''' TestBits so the checkbox handlers edit that box.
    ''' </summary>
    Private Sub MTB09_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB09.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB10.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB10.MouseDown
        ' For MTB10 the CKB handlers write Configuracion(10), or 98 when Pagina is 1.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB11.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB11.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB12.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB12.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB13_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB13.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB13.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB14.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB14.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB15_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB15.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB15.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB16.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    ''' <summary>
    ''' MTB16 maps to Configuracion(16), or 16 + 88 = 104 on page 1.
    ''' </summary>
    Private Sub MTB16_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB16.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB17_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB17.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB17_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB17.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB18_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB18.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB18_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB18.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB19_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB19.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB19.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB20_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB20.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB20.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only where it is wired with AddHandler or called directly;
    ''' each time it runs, it repeats the whole exchange with the device.
    ''' </summary>
    Private Sub MTB00_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ActualizoConfiguracion()
    End Sub

    Private Sub MTB21_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB21.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB21_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB21.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB22_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB22.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    ''' <summary>
    ''' MTB22 maps to Configuracion(22), or 110 on page 1.
    ''' </summary>
    Private Sub MTB22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB22.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB23.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB23_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB23.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB24.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB24.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB25_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB25.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB25_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB25.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB26.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB26_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB26.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB27_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB27.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB27_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB27.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB28_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB28.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB28_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB28.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB29_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB29.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB29_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB29.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB30_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB30.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB30.MouseDown
        ' MTB30 maps to index 30, or 118 on page 1.
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    ''' <summary>
    ''' Keys in MTB31, the last box of this row, go through TestInput as in the other boxes.
    ''' </summary>
    Private Sub MTB31_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB31.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

#End Region

End Class
