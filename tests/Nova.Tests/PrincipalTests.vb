''' <summary>The main window (FrmPrincipal): start, connection and the unit's files.</summary>
<Collection("Programa")>
Public Class PrincipalTests

    ''' <summary>
    ''' The exact text LblCom shows once a unit answers; the waits below compare against it, so a
    ''' change to that label breaks every connected test.
    ''' </summary>
    Private Const Detectado As String = "Equipo detectado en " & Equipo.Enlace

    ''' <summary>Starts the program against a running unit and waits until it is connected.</summary>
    Friend Shared Function Conectado() As Programa
        Dim p As New Programa()
        ' Both checks are needed: the label may be set before the main form is shown, and Esperar
        ' polls every 200 ms for up to its default 60 seconds.
        p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible AndAlso Programa.Forms.FrmPrincipal.LblCom.Text = Detectado, "la conexión")
        Return p
    End Function

    Friend Shared Sub Tecla(p As Programa, k As Keys)
        ' Lanzar is used instead of Hacer because these keys open modal message boxes or file
        ' dialogs, and Hacer would block until they close; the key reaches the handlers through
        ' BtnConfiguracion's OnKeyDown.
        p.Lanzar(Sub() Programa.Tecla(Programa.Forms.FrmPrincipal.BtnConfiguracion, k))
    End Sub

    ''' <summary>A .nov file as the program writes it: identification, configuration and map, then the 16-bit sum, low byte first.</summary>
    Friend Shared Function Nov(nombre As String, config As Func(Of Integer, Byte), mapa As Func(Of Integer, Byte), Optional sumaErrada As Boolean = False) As String
        Dim datos As New List(Of Byte)
        ' An upper bound of 128 gives 129 bytes; the name starts at offset 17, so names longer
        ' than 112 characters would run past the array.
        Dim id(128) As Byte
        For i = 0 To nombre.Length - 1
            id(17 + i) = AscW(nombre(i))
        Next
        datos.AddRange(id)
        ' There are 129 configuration bytes and 257 map bytes, so 129 + 129 + 257 = 515 bytes come
        ' before the sum, and 517 bytes in all, the length Guardar_ expects.
        datos.AddRange(Enumerable.Range(0, 129).Select(config))
        datos.AddRange(Enumerable.Range(0, 257).Select(mapa))
        ' The sum runs over all 515 bytes and wraps at 16 bits; a sum of 70000, for example,
        ' becomes 4464, which is written as the low byte 112 and the high byte 17.
        Dim suma = datos.Sum(Function(b) CInt(b)) Mod 65536
        datos.Add(CByte(suma Mod 256))
        ' \ binds tighter than Xor, so sumaErrada flips only the lowest bit of the high byte,
        ' which yields a file that is otherwise valid.
        datos.Add(CByte(suma \ 256 Xor If(sumaErrada, 1, 0)))
        Dim ruta = Path.Combine(Path.GetTempPath(), nombre)
        File.WriteAllBytes(ruta, datos.ToArray())
        Return ruta
    End Function

    Private Shared Function Config(i As Integer) As Byte
        ' Only indices 1 to 64 get nonzero values (4 to 67); index 0 and indices 65 to 128 stay 0,
        ' and AssertUnidadTiene checks only 1 to 64.
        Return If(i >= 1 AndAlso i <= 64, CByte(i + 3), CByte(0))
    End Function

    Private Shared Function Mapa(i As Integer) As Byte
        ' Mod binds tighter than +, so the value is 100 + (i Mod 150); i = 256 gives 206, the
        ' range stays 100 to 249 and fits a byte, and index 0 stays 0.
        Return If(i >= 1, CByte(100 + i Mod 150), CByte(0))
    End Function

    ''' <summary>Cargar (L): the file's configuration and map go to the unit.</summary>
    Friend Shared Sub Cargar(p As Programa, ruta As String)
        Tecla(p, Keys.L)
        Assert.Equal("Cargará en el equipo las configuraciones de un archivo.", p.Mensaje())
        p.Responder(True)
        p.Archivo(ruta)
    End Sub

    ''' <summary>Conectar (C): scans and reads the unit again.</summary>
    Friend Shared Sub Reconectar(p As Programa)
        ' The label is cleared first so that the previous connection's text cannot satisfy the
        ' wait below before the unit has been read again.
        p.Hacer(Sub() Programa.Forms.FrmPrincipal.LblCom.Text = "")
        Tecla(p, Keys.C)
        p.Esperar(Function() Programa.Forms.FrmPrincipal.LblCom.Text = Detectado, "la reconexión")
    End Sub

    Private Shared Sub AssertUnidadTiene(p As Programa, config As Func(Of Integer, Byte), mapa As Func(Of Integer, Byte))
        p.Hacer(Sub()
                    Dim f = Programa.Forms.FrmPrincipal
                    For i = 1 To 64
                        ' Index 0 is skipped because it holds the header letter the unit sends
                        ' (see Arranque_LeeElEquipo), not a value from the file.
                        Assert.Equal(config(i), f.Configuracion(i))
                    Next
                    For i = 1 To 256
                        Assert.Equal(mapa(i), f.Mapa(i))
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub SinEquipo_AvisaYSigueConLosValoresPorDefecto()
        Using p As New Programa()
            Assert.Equal("No hay un equipo conectado o el equipo no está alimentado", p.Mensaje())
            p.Responder(True)
            ' Configuracion(1) = 1 is taken as the sign that the default values are loaded after
            ' the warning is accepted.
            p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible AndAlso Programa.Forms.FrmPrincipal.Configuracion(1) = 1, "los valores por defecto")
            p.Hacer(Sub()
                        Dim f = Programa.Forms.FrmPrincipal
                        Assert.Equal("Equipo no detectado", f.LblCom.Text)
                        Assert.True(f.BtnConfiguracion.Visible)
                        Assert.False(f.BtnDiagnostico.Visible)
                        ' The default identification carries its 11-character name at the same
                        ' offset 17 that Nov writes to.
                        Assert.Equal("Default 017", Text.Encoding.ASCII.GetString(f.Identificacion, 17, 11))
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SinEquipo_Cargar_TomaElArchivoSinAvisarError()
        Using p As New Programa()
            p.Mensaje()
            p.Responder(True)
            p.Esperar(Function() Programa.Forms.FrmPrincipal.Visible AndAlso Programa.Forms.FrmPrincipal.Configuracion(1) = 1, "los valores por defecto")
            Cargar(p, Nov("sinequipo.nov", AddressOf Config, AddressOf Mapa))
            p.Esperar(Function() Programa.Forms.FrmPrincipal.Configuracion(1) = Config(1), "la carga")
            ' Both Visible and Modal are checked, since the message box can be hidden while its
            ' modal loop still runs.
            p.Hacer(Sub() Assert.False(Programa.Forms.FrmMsg.Visible OrElse Programa.Forms.FrmMsg.Modal))
        End Using
    End Sub

    <Fact>
    Public Sub SinEquipo_CancelarCierraElPrograma()
        Using p As New Programa()
            p.Mensaje()
            ' Escape on Cancelar in the no-unit warning ends the program; Termino waits up to 30
            ' seconds for its thread.
            p.Hacer(Sub() Programa.Tecla(Programa.Forms.FrmMsg.BtnCancelar, Keys.Escape))
            Assert.True(p.Termino())
        End Using
    End Sub

    <Fact>
    Public Sub Arranque_LeeElEquipo()
        ' The Equipo is created before the program, so the startup scan finds it; Using disposes
        ' the program first, then the unit.
        Using e As New Equipo(), p = Conectado()
            p.Hacer(Sub()
                        Dim f = Programa.Forms.FrmPrincipal
                        Assert.Equal("CALDAZA Nova", f.Text)
                        ' The firmware version is the identification's last byte, shown as three
                        ' digits.
                        Assert.Equal("Versión de Firmware: " & f.Identificacion(128).ToString("000"), f.LblFirmware.Text)
                        Assert.Equal(AscW("N"), f.Identificacion(2))
                        Assert.Equal(AscW("C"), f.Configuracion(0))
                        Assert.Equal(AscW("M"), f.Mapa(0))
                        Assert.Equal(AscW("Q"), f.Reloj(0))
                        Assert.True(f.BtnDiagnostico.Visible)
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Conectar_EncuentraElEquipoQueSeEnciendeDespues()
        Using p As New Programa()
            p.Mensaje()
            p.Responder(True)
            Using e As New Equipo()
                Reconectar(p)
                p.Hacer(Sub() Assert.True(Programa.Forms.FrmPrincipal.BtnGrabar.Visible))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Guardar_EscribeElArchivoYLoMandaAlEquipo()
        ' A fresh folder ensures that the wait on File.Exists cannot match a file left over from
        ' an earlier run.
        Dim carpeta = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        Dim ruta = Path.Combine(carpeta, "guardado.nov")
        Using e As New Equipo(), p = Conectado()
            Tecla(p, Keys.R)
            Assert.Equal("Guardará en un archivo de su PC las configuraciones del equipo.", p.Mensaje())
            p.Responder(True)
            p.Archivo(ruta)
            p.Esperar(Function() File.Exists(ruta) AndAlso New FileInfo(ruta).Length = 517, "el archivo")
            Dim datos = File.ReadAllBytes(ruta)
            Dim suma = datos.Take(515).Sum(Function(b) CInt(b)) Mod 65536
            Assert.Equal(suma Mod 256, CInt(datos(515)))
            Assert.Equal(suma \ 256, CInt(datos(516)))
            ' Twelve bytes from offset 17 is exactly the length of "guardado.nov".
            Assert.Equal("guardado.nov", Text.Encoding.ASCII.GetString(datos, 17, 12))
            ' Only after the unit is read again does the label show the name, so the name must
            ' have been sent to the unit as well as written to the file.
            Reconectar(p)
            p.Hacer(Sub() Assert.Equal("Archivo de configuración: guardado.nov", Programa.Forms.FrmPrincipal.LblConfiguracion.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Cargar_MandaElArchivoAlEquipo_YRechazaUnChecksumErrado()
        Using e As New Equipo(), p = Conectado()
            Cargar(p, Nov("errado.nov", AddressOf Config, AddressOf Mapa, sumaErrada:=True))
            Assert.Equal("No es posible abrir el archivo. Error de checksum. Archivo no válido.", p.Mensaje())
            p.Responder(True)
            ' The asserts expect the fresh unit's configuration and map to stay zero after the
            ' rejected file, both in the form and again after a re-read.
            AssertUnidadTiene(p, Function(i) 0, Function(i) 0)
            Reconectar(p)
            AssertUnidadTiene(p, Function(i) 0, Function(i) 0)

            Cargar(p, Nov("cargado.nov", AddressOf Config, AddressOf Mapa))
            p.Esperar(Function() Programa.Forms.FrmPrincipal.LblConfiguracion.Text.EndsWith("cargado.nov"), "la carga")
            Reconectar(p)
            AssertUnidadTiene(p, AddressOf Config, AddressOf Mapa)
        End Using
    End Sub

    <Fact>
    Public Sub Grabar_ElEquipoConservaLoGrabadoAlReiniciarse()
        Using e As New Equipo(), p = Conectado()
            Cargar(p, Nov("grabado.nov", AddressOf Config, AddressOf Mapa))
            p.Esperar(Function() Programa.Forms.FrmPrincipal.LblConfiguracion.Text.EndsWith("grabado.nov"), "la carga")
            Tecla(p, Keys.W)
            Assert.StartsWith("Desea grabar de forma permanente", p.Mensaje())
            p.Responder(True)
            ' The wait ends when ConfiguracionAux(1) matches the file, with a limit of 30 seconds
            ' instead of the default 60.
            p.Esperar(Function() Programa.Forms.FrmPrincipal.ConfiguracionAux(1) = Config(1), "la grabación", 30)
            p.Hacer(Sub() Assert.False(Programa.Forms.FrmMsg.Visible))
            e.Apagar()
            ' The unit is switched off and on again, so values read afterwards come from what it
            ' kept across the restart.
            e.Encender(800)
            Reconectar(p)
            AssertUnidadTiene(p, AddressOf Config, AddressOf Mapa)
        End Using
    End Sub

    <Fact>
    Public Sub Salir_ConCambiosSinGrabar_PreguntaYTermina()
        Using e As New Equipo(), p = Conectado()
            Cargar(p, Nov("salir.nov", AddressOf Config, AddressOf Mapa))
            p.Esperar(Function() Programa.Forms.FrmPrincipal.LblConfiguracion.Text.EndsWith("salir.nov"), "la carga")
            ' Escape after a load that was never recorded asks the recording question;
            ' Responder(False) declines it and the program must still end.
            Tecla(p, Keys.Escape)
            Assert.StartsWith("Desea grabar de forma permanente", p.Mensaje())
            p.Responder(False)
            Assert.True(p.Termino())
        End Using
    End Sub

End Class
