''' <summary>The supervisor screen (FrmSupervisor, F11): configuration bytes, live readings and modes.</summary>
<Collection("Programa")>
Public Class SupervisorTests

    ''' <summary>What the unit holds in configuration byte i in these tests: 101 to 226, none alike.</summary>
    Private Shared Function Valor(i As Integer) As Byte
        ' Configuration bytes 1 to 126 get i + 100, so byte 1 holds 101, byte 94 holds 194 and
        ' byte 126 holds 226, all within Byte range; bytes 127 and 128 hold 0.
        Return CByte(If(i <= 126, i + 100, 0))
    End Function

    ''' <summary>A unit whose permanent memory holds Valor in its configuration (memory offsets 128-255).</summary>
    Private Shared Function UnidadConfigurada() As Equipo
        ' The F11 test later expects the RPM reading to stay within 20 of this 800.
        Return Equipo.Con(800, Sub(m)
                                   For i = 1 To 128
                                       ' Configuration byte i sits at memory offset 127 + i: byte
                                       ' 1 at offset 128 and byte 128 at offset 255.
                                       m(127 + i) = Valor(i)
                                   Next
                               End Sub)
    End Function

    Private Shared ReadOnly Property S As FrmSupervisor
        Get
            Return Programa.Forms.FrmSupervisor
        End Get
    End Property

    Private Shared Function Caja(n As Integer) As MaskedTextBox
        ' The search includes nested controls, and the name is zero-padded, so box 5 is "MTB05".
        ' If no control matches, indexing the empty result throws.
        Return CType(S.Controls.Find("MTB" & n.ToString("00"), True)(0), MaskedTextBox)
    End Function

    Private Shared Function Etiqueta(n As Integer) As Label
        Return CType(S.Controls.Find("Lbl" & n.ToString("00"), True)(0), Label)
    End Function

    ''' <summary>F11 on the main window.</summary>
    Private Shared Sub Abrir(p As Programa)
        p.Lanzar(Sub() Programa.Tecla(Programa.Forms.FrmPrincipal.BtnConfiguracion, Keys.F11))
        ' Both conditions are required, because F11 hides the main window while the supervisor
        ' screen is shown.
        p.Esperar(Function() S.Visible AndAlso Not Programa.Forms.FrmPrincipal.Visible, "la pantalla del supervisor")
    End Sub

    ''' <summary>Esc on the screen.</summary>
    Private Shared Sub Cerrar(p As Programa)
        p.Lanzar(Sub() Programa.Tecla(S.BtnTecla, Keys.Escape))
        ' Cerrar only waits for the main window. The Esc test checks separately that the
        ' supervisor form is gone.
        p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible, "la ventana principal")
    End Sub

    Private Shared Sub Pagina(p As Programa)
        ' The tests show this button toggling between page 0 (boxes show bytes 1-88) and page 1
        ' (boxes show bytes 89-126).
        p.Hacer(Sub() Programa.Apretar(S.BtnPagina))
    End Sub

    ''' <summary>A click on box n, a value typed in it and Enter.</summary>
    Private Shared Sub Escribir(p As Programa, n As Integer, texto As String)
        p.Lanzar(Sub()
                     Programa.Apretar(Caja(n))
                     ' The text is set directly rather than typed. Only the Enter on this box
                     ' commits it, as the test with a click on another box shows.
                     Caja(n).Text = texto
                     Programa.Tecla(Caja(n), Keys.Enter)
                 End Sub)
    End Sub

    ''' <summary>A click on box n, then on one of the bit boxes CKB0-CKB7.</summary>
    Private Shared Sub CambiarBit(p As Programa, n As Integer, bit As Integer)
        p.Lanzar(Sub()
                     Programa.Apretar(Caja(n))
                     ' Unlike the boxes, the bit-box name is not padded: bit 7 is "CKB7".
                     Dim c = CType(S.Controls.Find("CKB" & bit, True)(0), CheckBox)
                     c.Checked = Not c.Checked
                 End Sub)
    End Sub

    ''' <summary>Closes and opens the screen again, so that it reads the configuration back from the unit.</summary>
    Private Shared Sub Releer(p As Programa)
        ' The order matters because Abrir sends F11 to the main window, which is visible again
        ' only after Cerrar has finished waiting.
        Cerrar(p)
        Abrir(p)
    End Sub

    Private Shared Sub AssertCaja(p As Programa, n As Integer, esperado As Integer)
        ' The box text is compared with the decimal form of the expected value.
        p.Hacer(Sub() Assert.Equal(esperado.ToString(), Caja(n).Text))
    End Sub

    <Fact>
    Public Sub F11_MuestraLaConfiguracionDelEquipoYLasLecturas()
        Using e = UnidadConfigurada(), p = PrincipalTests.Conectado()
            Abrir(p)
            p.Hacer(Sub()
                        ' On page 0, box n shows byte n, so box 5 shows "105".
                        For n = 1 To 88
                            ' Boxes 78-80 show the main window's own attenuation fields instead.
                            If n < 78 OrElse n > 80 Then Assert.Equal(Valor(n).ToString(), Caja(n).Text)
                        Next
                    End Sub)
            ' The readings arrive over time, so the test waits rather than asserting. A mode value
            ' of 1 goes with "Nafta", as in the modes test.
            p.Esperar(Function() S.LblStatus.Text = "Nafta" AndAlso S.Lbl110.Text = "1" AndAlso
                                 Math.Abs(CInt(S.LblRPM.Text) - 800) < 20, "las lecturas del equipo")
        End Using
    End Sub

    <Fact>
    Public Sub BtnPagina_MuestraLos89a126_YVuelveALaPagina0()
        Using e = UnidadConfigurada(), p = PrincipalTests.Conectado()
            Abrir(p)
            Pagina(p)
            p.Hacer(Sub()
                        ' On page 1, label and box n stand for byte n + 88, so label 38 is byte
                        ' 126.
                        Assert.Equal("89 Corr TempR30", S.Lbl01.Text)
                        Assert.Equal("126 Libre", S.Lbl38.Text)
                        For n = 1 To 38
                            ' For example, box 5 shows byte 93, which is "193".
                            Assert.Equal(Valor(n + 88).ToString(), Caja(n).Text)
                        Next
                        ' Box 39 would be byte 127, past the last one shown, so it stays empty.
                        Assert.Equal("", Caja(39).Text)
                    End Sub)
            Pagina(p)
            p.Hacer(Sub()
                        Assert.NotEqual("89 Corr TempR30", S.Lbl01.Text)
                        Assert.Equal(Valor(1).ToString(), Caja(1).Text)
                        Assert.Equal(Valor(39).ToString(), Caja(39).Text)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Editar_ConEnterYConLosBits_LlegaAlEquipo_EnAmbasPaginas()
        Using e = UnidadConfigurada(), p = PrincipalTests.Conectado()
            Abrir(p)
            Escribir(p, 5, "200")
            ' Lbl00 shows the value just written in hex, here 200 = C8. The configuration index is
            ' the byte number.
            p.Esperar(Function() S.Lbl00.Text = "C8" AndAlso Programa.Forms.FrmPrincipal.Configuracion(5) = 200, "el byte 5")
            CambiarBit(p, 6, 7)
            ' Byte 6 holds 106 (&H6A); setting bit 7 gives 234, shown as "EA" on the label and
            ' "234" in the box.
            p.Esperar(Function() S.Lbl00.Text = Hex(Valor(6) Or &H80) AndAlso Caja(6).Text = CStr(Valor(6) Or &H80), "el bit 7 del byte 6")
            Pagina(p)
            Escribir(p, 5, "77")
            ' Box 5 on page 1 is byte 93, and 77 is &H4D.
            p.Esperar(Function() S.Lbl00.Text = "4D" AndAlso Programa.Forms.FrmPrincipal.Configuracion(93) = 77, "el byte 93")
            CambiarBit(p, 6, 0)
            ' Byte 94 holds 194, which is even, so flipping bit 0 gives 195.
            p.Esperar(Function() Programa.Forms.FrmPrincipal.Configuracion(94) = (Valor(94) Xor 1), "el bit 0 del byte 94")

            ' Reopening reads from the unit, so these checks prove the edits were stored and were
            ' not only shown on screen.
            Releer(p)
            AssertCaja(p, 5, 200)
            AssertCaja(p, 6, Valor(6) Or &H80)
            Pagina(p)
            AssertCaja(p, 5, 77)
            AssertCaja(p, 6, Valor(94) Xor 1)
        End Using
    End Sub

    <Fact>
    Public Sub Editar_TrasClicEnOtraCaja_SoloCambiaLaCajaEscrita()
        Using e = UnidadConfigurada(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' Box 10 is clicked, then the keyboard moves on to box 11 (Tab) and a value is typed there.
            p.Lanzar(Sub()
                         Programa.Apretar(Caja(10))
                         Caja(11).Text = "99"
                         Programa.Tecla(Caja(11), Keys.Enter)
                     End Sub)
            ' 99 is &H63. Byte 11 changes because Enter went to box 11, even though box 10 was
            ' clicked.
            p.Esperar(Function() S.Lbl00.Text = "63" AndAlso Programa.Forms.FrmPrincipal.Configuracion(11) = 99, "el byte 11")
            Releer(p)
            ' Box 10 keeps 110 from the unit.
            AssertCaja(p, 10, Valor(10))
            AssertCaja(p, 11, 99)
        End Using
    End Sub

    <Fact>
    Public Sub Editar_UnValorMayorQue255_GuardaYMuestra255()
        Using e = UnidadConfigurada(), p = PrincipalTests.Conectado()
            Abrir(p)
            Escribir(p, 7, "300")
            ' 300 is held to 255, which is FF.
            p.Esperar(Function() S.Lbl00.Text = "FF", "el byte 7")
            AssertCaja(p, 7, 255)
            Releer(p)
            AssertCaja(p, 7, 255)
        End Using
    End Sub

    <Fact>
    Public Sub CajaSinNumero_ClicYEnter_NoCambianNada()
        Using e = UnidadConfigurada(), p = PrincipalTests.Conectado()
            Abrir(p)
            Pagina(p)
            ' Box 39 stands empty on page 1.
            p.Hacer(Sub() Programa.Apretar(Caja(39)))
            p.Hacer(Sub()
                        Caja(5).Text = ""
                        Programa.Tecla(Caja(5), Keys.Enter)
                        ' Byte 93 must still hold 193 after Enter on an empty box.
                        Assert.Equal(Valor(93), Programa.Forms.FrmPrincipal.Configuracion(93))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Modos_TNSGYBtnTecla_ElEquipoCambiaDeModo()
        ' A unit without the prepared configuration is enough here, since only the mode readings
        ' are checked.
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' Each step runs the action, then waits until both the mode value and the status text
            ' match.
            Dim modo = Sub(accion As Action, valor As Integer, estado As String)
                           p.Lanzar(accion)
                           p.Esperar(Function() S.Lbl110.Text = CStr(valor) AndAlso S.LblStatus.Text = estado, "el modo " & estado)
                       End Sub
            p.Esperar(Function() S.Lbl110.Text = "1", "el modo nafta del arranque")
            modo(Sub() Programa.Tecla(S.BtnTecla, Keys.T), 2, "Retraso")
            modo(Sub() Programa.Tecla(S.BtnTecla, Keys.S), 3, "Solicitud")
            modo(Sub() Programa.Tecla(S.BtnTecla, Keys.G), 6, "Gas")
            ' A plain click on the button, with no letter key, is expected to set "Retorno" (8).
            modo(Sub() Programa.Apretar(S.BtnTecla), 8, "Retorno")
            modo(Sub() Programa.Tecla(S.BtnTecla, Keys.N), 1, "Nafta")
        End Using
    End Sub

    <Fact>
    Public Sub Esc_CierraDejaDeLeerYMuestraLaVentanaPrincipal()
        Using e As New Equipo(), p = PrincipalTests.Conectado()
            Abrir(p)
            ' The array is cloned so that the snapshot does not change when the readings update.
            Dim lectura = Function() p.Ejecutar(Function() CType(Programa.Forms.FrmPrincipal.Parametros.Clone(), Byte()))
            Dim antes = lectura()
            ' A change in the readings proves they are being read while the screen is open.
            p.Esperar(Function() Not Programa.Forms.FrmPrincipal.Parametros.SequenceEqual(antes), "las lecturas")
            Cerrar(p)
            p.Hacer(Sub() Assert.False(Application.OpenForms.OfType(Of FrmSupervisor)().Any()))
            antes = lectura()
            ' After closing, the readings must stay the same for 1.5 seconds, which shows that
            ' reading has stopped.
            Thread.Sleep(1500)
            Assert.Equal(antes, lectura())
        End Using
    End Sub

End Class
