' Edits a block of numeric boxes (MTB72 to MTB88, and MTB40) that each hold one byte of the shared
' FrmPrincipal.Configuracion array, and sets hover texts on the form's labels. Clicking a box
' makes it the current box in Papa and passes its text to TestBits. Pressing Enter in a box with a
' KeyDown handler runs TestInput, which caps the number to 0–255 and writes it at an index built
' from the box name and the current page. TestInput then refreshes the bits the same way. Pagina,
' toggled by BtnPagina between 0 and 1, shifts every written index by 88, so the same boxes serve
' two ranges of the array. Positions 78 to 80 are also copied into named fields on FrmPrincipal.
Partial Public Class FrmSupervisor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Current page of boxes, only ever 0 or 1 here. BtnPagina_MouseDown toggles it, and TestInput
    ''' multiplies it by 88 to offset the configuration index. As a Byte field it starts at 0, so
    ''' edits go to the page-0 range until the button is first pressed.
    ''' </summary>
    Private Pagina As Byte

    ''' <summary>
    ''' Labels whose hover texts are set in ToolTips. Lbl29, Lbl25, Lbl61 and Lbl49 get one line per
    ''' bit, 0 to 7, while Lbl101 to Lbl130 each get a single name.
    ''' </summary>
    Friend WithEvents Lbl29 As System.Windows.Forms.Label
    Friend WithEvents Lbl25 As System.Windows.Forms.Label
    Friend WithEvents Lbl61 As System.Windows.Forms.Label
    Friend WithEvents Lbl49 As System.Windows.Forms.Label
    Friend WithEvents Lbl101 As System.Windows.Forms.Label
    Friend WithEvents Lbl109 As System.Windows.Forms.Label
    Friend WithEvents Lbl117 As System.Windows.Forms.Label
    Friend WithEvents Lbl125 As System.Windows.Forms.Label
    Friend WithEvents Lbl102 As System.Windows.Forms.Label
    Friend WithEvents Lbl110 As System.Windows.Forms.Label
    Friend WithEvents Lbl118 As System.Windows.Forms.Label
    Friend WithEvents Lbl126 As System.Windows.Forms.Label
    Friend WithEvents Lbl128 As System.Windows.Forms.Label
    Friend WithEvents Lbl120 As System.Windows.Forms.Label
    Friend WithEvents Lbl112 As System.Windows.Forms.Label
    Friend WithEvents Lbl104 As System.Windows.Forms.Label
    Friend WithEvents Lbl127 As System.Windows.Forms.Label
    Friend WithEvents Lbl119 As System.Windows.Forms.Label
    Friend WithEvents Lbl111 As System.Windows.Forms.Label
    Friend WithEvents Lbl103 As System.Windows.Forms.Label
    Friend WithEvents Lbl124 As System.Windows.Forms.Label
    Friend WithEvents Lbl116 As System.Windows.Forms.Label
    Friend WithEvents Lbl108 As System.Windows.Forms.Label
    Friend WithEvents Lbl123 As System.Windows.Forms.Label
    Friend WithEvents Lbl115 As System.Windows.Forms.Label
    Friend WithEvents Lbl107 As System.Windows.Forms.Label
    Friend WithEvents Lbl130 As System.Windows.Forms.Label
    Friend WithEvents Lbl122 As System.Windows.Forms.Label
    Friend WithEvents Lbl114 As System.Windows.Forms.Label
    Friend WithEvents Lbl106 As System.Windows.Forms.Label
    Friend WithEvents Lbl129 As System.Windows.Forms.Label
    Friend WithEvents Lbl121 As System.Windows.Forms.Label
    Friend WithEvents Lbl113 As System.Windows.Forms.Label
    Friend WithEvents Lbl105 As System.Windows.Forms.Label

    ''' <summary>
    ''' Clicking a box makes it the current box in Papa before TestBits runs, so the bit checkboxes
    ''' then act on this box. The text passed is whatever the box shows now, which may not yet have
    ''' been stored with Enter. Every MouseDown handler below follows the same two steps.
    ''' </summary>
    Private Sub MTB72_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB72.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    ''' <summary>
    ''' Only the key code is passed on. TestInput ignores every key but Enter, so typing is left to
    ''' the box and nothing is stored until Enter is pressed. Every KeyDown handler below does the
    ''' same.
    ''' </summary>
    Private Sub MTB73_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB73.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB73_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB73.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB74_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB74.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB74_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB74.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB75_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB75.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB75_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB75.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB76_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB76.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB76_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB76.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB77_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB77.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB77_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB77.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB78_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB78.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB78_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB78.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB79_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB79.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB79_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB79.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB80_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB80.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB80_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB80.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB81_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB81.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB81_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB81.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB82_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB82.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB82_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB82.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB83_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB83.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB83_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB83.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB84_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB84.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB84_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB84.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB85_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB85.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB85_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB85.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB86_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB86.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB86_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB86.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB87_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB87.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB87_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB87.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    Private Sub MTB88_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MTB88.KeyDown
        TestInput(sender, e.KeyCode)
    End Sub

    Private Sub MTB88_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB88.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    ''' <summary>
    ''' Box MTB40 is handled like the others on click. For this box TestInput's index would be 40 on
    ''' page 0 and 128 on page 1.
    ''' </summary>
    Private Sub MTB40_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MTB40.MouseDown
        Papa = sender
        TestBits(sender.Text, Papa)
    End Sub

    ''' <summary>
    ''' Stores one typed byte. Padre is the box passed as Object, so its Text and Name are reached
    ''' by late binding, and Tecla is the key pressed. The steps run in this order: parse, cap,
    ''' write to Configuracion at a name-derived index, mirror three special positions, refresh the
    ''' bits, then move focus.
    ''' </summary>
    Private Sub TestInput(ByVal Padre As Object, ByVal Tecla As Keys)
        Dim Dato As Byte
        Dim Pos As Byte
        ' Any other key returns without touching the box or the array.
        If Tecla = Keys.Return Then
            Dim x As Short
            ' The text is converted to a whole number, and CInt rounds a decimal entry: "7.5"
            ' becomes 8.
            ' Text that is not a number, or is below zero, is left as typed and nothing is stored.
            Dim d As Double
            If Not Double.TryParse(Padre.text, d) OrElse Double.IsNaN(d) OrElse d < 0 Then Exit Sub
            ' Math.Min keeps very large entries inside the range of Short before the conversion.
            ' For example, "99999" becomes 32767 here and then 255 below.
            x = CInt(Math.Min(d, Short.MaxValue))
            ' Values above 255 are capped and the box text is rewritten, so the box shows what is
            ' stored. Typing 300 leaves 255 both in the box and in Configuracion.
            If x > 255 Then
                x = 255
                Padre.text = x
            End If
            Dim y As Byte
            ' x is now within 0–255, since negative entries returned early and larger values were
            ' capped, so this narrowing to Byte stays in range.
            y = x
            ' The configuration index comes from the control name: characters 4 and 5 of "MTB80"
            ' give "80", so box MTB80 writes Configuracion(80). On page 1 box N shows
            ' Configuracion(N + 88), so 88 is added there. Renaming a box, or giving it a one- or
            ' three-digit number, changes which byte is written.
            Pos = CInt(Mid(Padre.name, 4, 2)) + Pagina * 88
            Dato = y
            ' The byte overwritten depends on Pagina at the moment Enter is pressed. For example,
            ' MTB80 writes index 80 on page 0 and index 168 on page 1.
            FrmPrincipal.Configuracion(Pos) = Dato

            ' Positions 78, 79 and 80 are also copied into named fields of FrmPrincipal. Page 1
            ' adds 88 to a two-digit box number, so these positions can be reached only on page 0,
            ' by MTB78, MTB79 and MTB80.
            If Pos = 78 Then '= &H4E
                FrmPrincipal.AtenuacionFina = Dato
            ElseIf Pos = 79 Then
                FrmPrincipal.RelacionTinyOxByte = Dato
            ElseIf Pos = 80 Then '= &H50
                FrmPrincipal.AtenuacionNormal = Dato
            End If

            ' The bit view is refreshed from the stored byte rather than the typed text, so it
            ' shows the capped value. The typed box becomes the current one first, so the bit
            ' checkboxes write into it and not into the box clicked last.
            Papa = Padre
            TestBits(Dato, Padre)
            ' Focus moves to BtnTecla after the store, so further keys no longer reach this box's
            ' KeyDown handler until the box is focused again.
            BtnTecla.Select()
        End If
    End Sub

    ''' <summary>
    ''' Gives each label its own ToolTip object. The ToolTips are locals, so nothing here keeps a
    ''' reference to them, and their texts cannot be changed later through this class.
    ''' </summary>
    Private Sub ToolTips()
        Dim ToolTip1 As New System.Windows.Forms.ToolTip()
        Dim ToolTip2 As New System.Windows.Forms.ToolTip()
        Dim ToolTip3 As New System.Windows.Forms.ToolTip()
        Dim ToolTip4 As New System.Windows.Forms.ToolTip()
        Dim ToolTip5 As New System.Windows.Forms.ToolTip()
        Dim ToolTip6 As New System.Windows.Forms.ToolTip()
        Dim ToolTip7 As New System.Windows.Forms.ToolTip()
        Dim ToolTip8 As New System.Windows.Forms.ToolTip()
        Dim ToolTip9 As New System.Windows.Forms.ToolTip()
        Dim ToolTip10 As New System.Windows.Forms.ToolTip()
        Dim ToolTip11 As New System.Windows.Forms.ToolTip()
        Dim ToolTip12 As New System.Windows.Forms.ToolTip()
        Dim ToolTip13 As New System.Windows.Forms.ToolTip()
        Dim ToolTip14 As New System.Windows.Forms.ToolTip()
        Dim ToolTip15 As New System.Windows.Forms.ToolTip()
        Dim ToolTip16 As New System.Windows.Forms.ToolTip()
        Dim ToolTip17 As New System.Windows.Forms.ToolTip()
        Dim ToolTip18 As New System.Windows.Forms.ToolTip()
        Dim ToolTip19 As New System.Windows.Forms.ToolTip()
        Dim ToolTip20 As New System.Windows.Forms.ToolTip()
        Dim ToolTip21 As New System.Windows.Forms.ToolTip()
        Dim ToolTip22 As New System.Windows.Forms.ToolTip()
        Dim ToolTip23 As New System.Windows.Forms.ToolTip()
        Dim ToolTip24 As New System.Windows.Forms.ToolTip()
        Dim ToolTip25 As New System.Windows.Forms.ToolTip()
        Dim ToolTip26 As New System.Windows.Forms.ToolTip()
        Dim ToolTip27 As New System.Windows.Forms.ToolTip()
        Dim ToolTip28 As New System.Windows.Forms.ToolTip()
        Dim ToolTip29 As New System.Windows.Forms.ToolTip()
        Dim ToolTip30 As New System.Windows.Forms.ToolTip()
        Dim ToolTip31 As New System.Windows.Forms.ToolTip()
        Dim ToolTip32 As New System.Windows.Forms.ToolTip()
        Dim ToolTip33 As New System.Windows.Forms.ToolTip()
        Dim ToolTip34 As New System.Windows.Forms.ToolTip()
        Dim ToolTip35 As New System.Windows.Forms.ToolTip()
        Dim ToolTip36 As New System.Windows.Forms.ToolTip()
        Dim ToolTip37 As New System.Windows.Forms.ToolTip()
        Dim ToolTip38 As New System.Windows.Forms.ToolTip()
        Dim ToolTip39 As New System.Windows.Forms.ToolTip()

        ' Bit-field labels list eight lines, one per bit from 0 to 7, joined with vbNewLine. A
        ' line that ends right after the dash marks a bit with no text. Lbl29 is the only label
        ' with text for bits 0 to 6.
        ToolTip1.SetToolTip(Me.Lbl09, "0 - Bobina / Inyector" + vbNewLine + "1 - " + vbNewLine + "2 - " + vbNewLine + "3 - " + vbNewLine + "4 - " + vbNewLine + "5 - " + vbNewLine + "6 - " + vbNewLine + "7 - ")
        ' ShowAlways makes the tip appear even when the form is not the active window.
        ToolTip1.ShowAlways = True
        ToolTip2.SetToolTip(Me.Lbl15, "0 - Grabación automática en EEPROM" + vbNewLine + "1 - " + vbNewLine + "2 - " + vbNewLine + "3 - " + vbNewLine + "4 - " + vbNewLine + "5 - " + vbNewLine + "6 - " + vbNewLine + "7 - ")
        ToolTip2.ShowAlways = True
        ToolTip3.SetToolTip(Me.Lbl22, "0 - Ver presión sobre el inyector" + vbNewLine + "1 - Ajustar con variación de presión" + vbNewLine + "2 - " + vbNewLine + "3 - " + vbNewLine + "4 - " + vbNewLine + "5 - " + vbNewLine + "6 - " + vbNewLine + "7 - ")
        ToolTip3.ShowAlways = True
        ToolTip4.SetToolTip(Me.Lbl25, "0 - Lambda2 conectada" + vbNewLine + "1 - Ver Lambdas Grandes" + vbNewLine + "2 - " + vbNewLine + "3 - " + vbNewLine + "4 - " + vbNewLine + "5 - " + vbNewLine + "6 - " + vbNewLine + "7 - ")
        ToolTip4.ShowAlways = True
        ToolTip5.SetToolTip(Me.Lbl29, "0 - Arranque en caliente" + vbNewLine + "1 - EV#2 cableada" + vbNewLine + "2 - EV abiertas con antelación" + vbNewLine + "3 - Cambio Secuencial" + vbNewLine + "4 - Adelantar secuencia" + vbNewLine + "5 - Activar corrector" + vbNewLine + "6 - Habilitar diagnóstico" + vbNewLine + "7 - ")
        ToolTip5.ShowAlways = True
        ' Bit 4 of this label ends in an open "[rpm]" unit, which points to a threshold value held
        ' in another byte rather than in these bits.
        ToolTip6.SetToolTip(Me.Lbl49, "0 - Ignorar Extra-pulsos" + vbNewLine + "1 - Forzar Extra-pulsos" + vbNewLine + "2 - Ver Perfil" + vbNewLine + "3 - Ver correcciones" + vbNewLine + "4 - Ignorar Extra-pulsos por debajo de: [rpm]" + vbNewLine + "5 - " + vbNewLine + "6 - " + vbNewLine + "7 - ")
        ToolTip6.ShowAlways = True
        ToolTip7.SetToolTip(Me.Lbl61, "0 - Sensor de temperatura de gas conectado" + vbNewLine + "1 - Indicación directa de Presión y MAP" + vbNewLine + "2 - Corrección por Temperatura" + vbNewLine + "3 - " + vbNewLine + "4 - " + vbNewLine + "5 - " + vbNewLine + "6 - " + vbNewLine + "7 - ")
        ToolTip7.ShowAlways = True
        ' From here each label gets one short name. Hi and Lo texts come in pairs on consecutive
        ' labels, for example Lbl101 and Lbl102 for RPM, and Lbl113 and Lbl114 for the first fuel
        ' pulse.
        ToolTip8.SetToolTip(Me.Lbl101, "RPM Hi")
        ToolTip8.ShowAlways = True
        ToolTip9.SetToolTip(Me.Lbl102, "RPM Lo")
        ToolTip9.ShowAlways = True
        ToolTip10.SetToolTip(Me.Lbl103, "Temp. Gas")
        ToolTip10.ShowAlways = True
        ToolTip11.SetToolTip(Me.Lbl104, "Temp. Reductor")
        ToolTip11.ShowAlways = True
        ToolTip12.SetToolTip(Me.Lbl105, "Presión")
        ToolTip12.ShowAlways = True
        ToolTip13.SetToolTip(Me.Lbl106, "MAP")
        ToolTip13.ShowAlways = True
        ToolTip14.SetToolTip(Me.Lbl107, "Lambda1")
        ToolTip14.ShowAlways = True
        ToolTip15.SetToolTip(Me.Lbl108, "Lambda2")
        ToolTip15.ShowAlways = True
        ToolTip16.SetToolTip(Me.Lbl109, "Nivel de tanque")
        ToolTip16.ShowAlways = True
        ToolTip17.SetToolTip(Me.Lbl110, "Modo de funcionamiento")
        ToolTip17.ShowAlways = True
        ToolTip18.SetToolTip(Me.Lbl111, "Corrector lento")
        ToolTip18.ShowAlways = True
        ToolTip19.SetToolTip(Me.Lbl112, "Corrector rápido")
        ToolTip19.ShowAlways = True
        ToolTip20.SetToolTip(Me.Lbl113, "Pulso de Nafta 1 Hi")
        ToolTip20.ShowAlways = True
        ToolTip21.SetToolTip(Me.Lbl114, "Pulso de Nafta 1 Lo")
        ToolTip21.ShowAlways = True
        ToolTip22.SetToolTip(Me.Lbl115, "Pulso de Gas A Hi")
        ToolTip22.ShowAlways = True
        ToolTip23.SetToolTip(Me.Lbl116, "Pulso de Gas A Lo")
        ToolTip23.ShowAlways = True
        ToolTip24.SetToolTip(Me.Lbl117, "Pulso de Nafta 2 Hi")
        ToolTip24.ShowAlways = True
        ToolTip25.SetToolTip(Me.Lbl118, "Pulso de Nafta 2 Lo")
        ToolTip25.ShowAlways = True
        ToolTip26.SetToolTip(Me.Lbl119, "Pulso de Nafta 3 Hi")
        ToolTip26.ShowAlways = True
        ToolTip27.SetToolTip(Me.Lbl120, "Pulso de Nafta 3 Lo")
        ToolTip27.ShowAlways = True
        ToolTip28.SetToolTip(Me.Lbl121, "Pulso de Nafta 4 Hi")
        ToolTip28.ShowAlways = True
        ToolTip29.SetToolTip(Me.Lbl122, "Pulso de Nafta 4 Lo")
        ToolTip29.ShowAlways = True
        ToolTip30.SetToolTip(Me.Lbl123, "Pulso de Gas B Hi")
        ToolTip30.ShowAlways = True
        ToolTip31.SetToolTip(Me.Lbl124, "Pulso de Gas B Lo")
        ToolTip31.ShowAlways = True
        ToolTip32.SetToolTip(Me.Lbl125, "Pulso de Gas C Hi")
        ToolTip32.ShowAlways = True
        ToolTip33.SetToolTip(Me.Lbl126, "Pulso de Gas C Lo")
        ToolTip33.ShowAlways = True
        ToolTip34.SetToolTip(Me.Lbl127, "Pulso de Gas D Hi")
        ToolTip34.ShowAlways = True
        ToolTip35.SetToolTip(Me.Lbl128, "Pulso de Gas D Lo")
        ToolTip35.ShowAlways = True
        ' The last two labels get a single name rather than the per-bit list used for Lbl29 and
        ' the others above.
        ToolTip36.SetToolTip(Me.Lbl129, "Señales de estado")
        ToolTip36.ShowAlways = True
        ToolTip37.SetToolTip(Me.Lbl130, "Inyectores excluidos")
        ToolTip37.ShowAlways = True

    End Sub

    ''' <summary>
    ''' Switches pages when the mouse button goes down. Only MouseDown is handled, so activating the
    ''' button from the keyboard does not switch pages.
    ''' </summary>
    Private Sub BtnPagina_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnPagina.MouseDown
        ' Adding 1 and wrapping anything above 1 back to 0 gives the cycle 0, 1, 0. Adding a third
        ' page would need this limit and the ElseIf chain below changed together.
        Pagina += 1
        If Pagina > 1 Then Pagina = 0

        ' Pagina is already updated when the loader runs, so any Enter pressed after the switch
        ' writes to the new range.
        If Pagina = 0 Then
            CargoPagina0()
        ElseIf Pagina = 1 Then
            CargoPagina1()
        End If

        ' Focus goes back to BtnTecla, as after an Enter in TestInput, so no box is left focused
        ' across the page change.
        BtnTecla.Select()
    End Sub

End Class
