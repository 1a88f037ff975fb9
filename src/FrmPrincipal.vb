Option Strict Off
Option Explicit On

Imports System
Imports System.IO

Partial Public Class FrmPrincipal

    ''' <summary>
    ''' Shared success flag that each compare, transmit and receive step overwrites; Salir, Abrir,
    ''' Grabar and ActualizoCambios branch on whatever value the last step left in it.
    ''' </summary>
    Public IsOk As Boolean = False
    ''' <summary>
    ''' Set True by Conectar only when ComA.Barrido returns a non-empty port name. It decides
    ''' whether Salir checks for pending changes, whether ActualizoCambios talks to the device, and
    ''' whether Abrir counts an offline load as success.
    ''' </summary>
    Public Conectado As Boolean = False
    ''' <summary>
    ''' Set together with Conectado in Conectar; MostrarDesconectado clears Conectado but leaves
    ''' this flag as it was.
    ''' </summary>
    Public PuertoAbierto As Boolean = False
    ''' <summary>
    ''' Screen point computed in the Load handler so the mouse cursor starts over BtnConfiguracion.
    ''' </summary>
    Public MyLoc As Point
    ''' <summary>
    ''' Vertical anchor used by RedibujarControles; the three button rows are placed relative to its
    ''' Y value.
    ''' </summary>
    Public MyCenter As Point
    'Default values
    Enum ArchivoPorDefecto As Byte
        ''' <summary>
        ''' Members from ACombustible down to ACorreccionTempGas70 hold the same numbers that
        ''' CargoIdConfigRelojDefault writes into Configuracion, in the same order. For example
        ''' ACombustible = 1 matches Configuracion(1) and APulsoMinimoRpm = 125 matches
        ''' Configuracion(6). The letter members are stored as their character codes, so ANova
        ''' equals 78.
        ''' </summary>
        ANova = AscW("N")
        AHardware = AscW("H")
        AFirmware0 = AscW("0")
        AFirmware1 = AscW("9")
        AFirmware2 = AscW("9")
        ALote0 = AscW("L")
        aLote1 = AscW("L")
        AAño0 = AscW("A")
        AAño1 = AscW("A")
        AMes = AscW("M")
        ADia0 = AscW("D")
        ADia1 = AscW("D")
        ASerie0 = AscW("S")
        ASerie1 = AscW("S")
        ASerie2 = AscW("S")
        AExtra = AscW("X")
        ACombustible = 1
        AInyeccion = 1
        AInyectores = 1
        APulsosDeRpm = 1
        ATipoDeSeñalDeRpm = 1
        APulsoMinimoRpm = 125
        AMinimaRpm = 30
        AMaximaRpm = 1
        AOpcionesDeMotor = 0
        ATipoDeCambio = 1
        ARpmdeCambio = 10
        APresionMinimaDeCambio = 90
        ATemperaturaMinimaDeCambio = 77
        ARetraso = 20
        AOpcionesDeFuncionamiento = 0
        ATipoMAP = 1
        ATipoManometro = 1
        ANivelRes = 190
        ANivel1_4 = 140
        ANivel2_4 = 90
        ANivel3_4 = 40
        AOpcionesDePresion = 3
        ATipoLambda = 1
        ACorrecionLambda2 = 10
        AOpcionesDeLambda = 3
        ATipoOBD = 0
        ACorrecionOBD = 1
        AOpcionesDeOBD = 0

        AOpcionesGenerales = 75
        ARalenti = 1
        ARpmRalentiHi = 4
        ARpmRalentiLo = 76
        ATiempoEnRalentiHi = 0
        ATiempoEnRalentiLo = 20
        AAlta = 1
        ARpmInicioAltaHi = 9
        ARpmInicioAltaLo = 196
        ARpmFinAltaHi = 88
        ARpmFinAltaLo = 196
        APulsoAltaHi = 6
        APulsoAltaLo = 214
        AAporteAltaHi = 0
        AAporteAltaLo = 250
        AOpcionesDeAlta = 1

        AExtraPulsoForzadoHi = 0
        AExtraPulsoForzadoLo = 250
        ARpmIgnorarExtraPulsoHi = 3
        ARpmIgnorarExtraPulsoLo = 232
        AOpcionesDeSensibilidad = 4
        ADelayHi = 0
        ADelayLo = 188
        APeakHi = 2
        APeakLo = 63
        APostPeakHi = 0
        APostPeakLo = 75
        ASensibilidad = 63
        APulsoFisicoMinimoHi = 1
        APulsoFisicoMinimoLo = 145
        ''' <summary>
        ''' 5812 / 31.25 = 185.984. With Option Strict Off this Double is converted to the Byte
        ''' underlying type by rounding, giving 186, which is the value CargoIdConfigRelojDefault
        ''' stores in Configuracion(59).
        ''' </summary>
        APulsoMinimoDeNaftaLo = (5812 / 31.25)
        ACantidadDeInyectores = 4
        AOpcionesDeSensores = 7
        APeriodoHold = 13
        ATrabajoHold = 5

        ''' <summary>
        ''' Here the numbering against Configuracion jumps: AFactorPress pairs with
        ''' Configuracion(83), not 64. Indices 64 to 82 get no value from CargoIdConfigRelojDefault.
        ''' </summary>
        AFactorPress = 168
        AFactorMAP = 100
        AStrongPeakHi = 3
        AStrongPeakLo = 44
        ''' <summary>
        ''' Each correction is written as 100 plus an offset, so this member is 116. The same sums
        ''' appear in Configuracion(87) to Configuracion(102).
        ''' </summary>
        ACorreccionTempRed20 = 100 + 16
        ACorreccionTempRed25 = 100 + 18
        ACorreccionTempRed30 = 100 + 20
        ACorreccionTempRed35 = 100 + 22
        ACorreccionTempRed40 = 100 + 24
        ACorreccionTempRed50 = 100 + 25
        ACorreccionTempRed60 = 100 + 26
        ACorreccionTempRed70 = 100 + 27

        ACorreccionTempGas0 = 100 + 21
        ACorreccionTempGas10 = 100 + 23
        ACorreccionTempGas20 = 100 + 25
        ACorreccionTempGas30 = 100 + 27
        ACorreccionTempGas40 = 100 + 28
        ACorreccionTempGas50 = 100 + 29
        ACorreccionTempGas60 = 100 + 31
        ACorreccionTempGas70 = 100 + 33

        ATicGas0 = 0
        ATicGas1 = 0
        ATicGas2 = 0
        ATicGas3 = 0
        ATicGas4 = 0
        ATicGas5 = 0
        ATicGas6 = 0
        ATicGas7 = 0
        ATicGas8 = 0
        ATicGas9 = 0
        ATicGas10 = 0
        ATicGas11 = 0
        ATicGas12 = 0
        ATicGas13 = 0
        ATicGas14 = 0
        ATicGas15 = 0

        ATicNafta0 = 0
        ATicNafta1 = 0
        ATicNafta2 = 0
        ATicNafta3 = 0
        ATicNafta4 = 0
        ATicNafta5 = 0
        ATicNafta6 = 0
        ATicNafta7 = 0
        ATicNafta8 = 0
        ATicNafta9 = 0
        ATicNafta10 = 0
        ATicNafta11 = 0
        ATicNafta12 = 0
        ATicNafta13 = 0
        ATicNafta14 = 0
        ATicNafta15 = 0

    End Enum
    ''' <summary>
    ''' VB bounds are inclusive, so each (128) array has 129 elements (0..128). Identificacion(0)
    ''' holds the command letter, bytes 17 up to the first zero hold the file name, and byte 128 is
    ''' shown as the firmware version.
    ''' </summary>
    Public Identificacion(128) As Byte
    ''' <summary>
    ''' Snapshot of Identificacion taken when it is read from the device and again after a
    ''' successful Grabar. Salir compares against it to detect changes that were never made
    ''' permanent.
    ''' </summary>
    Public IdentificacionAux(128) As Byte
    Public Configuracion(128) As Byte
    Public ConfiguracionAux(128) As Byte
    ''' <summary>
    ''' 257 bytes: a leading letter byte at index 0 followed by 256 map bytes. Abrir and Guardar
    ''' move exactly these 257 bytes.
    ''' </summary>
    Public Mapa(256) As Byte
    ''' <summary>
    ''' Map snapshot used by Salir's comparison, refreshed in Conectar's map read and in Grabar.
    ''' </summary>
    Dim MapaAux(256) As Byte
    ''' <summary>
    ''' 33 bytes. Conectar fills it from the device's reply to the Q request, and
    ''' CargoIdConfigRelojDefault zeroes indices 0 to 28.
    ''' </summary>
    Public Reloj(32) As Byte
    Public Parametros(32) As Byte
    Public Tarea(16) As Byte
    Public Variacion(16) As Byte
    ''' <summary>
    ''' Only indices 0 (low byte) and 1 (high byte) of the 16-bit file checksum are used; Guardar
    ''' writes exactly two bytes from it.
    ''' </summary>
    Public CheckSum(2) As Byte
    ''' <summary>
    ''' Each Buffer = ComA.ReciboMensaje(...) replaces this array with the returned one. The
    ''' 263-byte size therefore holds only until the first reply, and later indexing depends on each
    ''' reply's length.
    ''' </summary>
    Public Buffer(262) As Byte
    ''' <summary>
    ''' Filled by Abrir from Configuracion(78), (80) and (79) of a loaded file, before Abrir zeroes
    ''' Configuracion(65..80).
    ''' </summary>
    Public AtenuacionFina As Byte
    Public AtenuacionNormal As Byte
    Public RelacionTinyOxByte As Byte
    ''' <summary>
    ''' Serves two roles. It holds the single command letter given to ComA.TransmitoMensaje and
    ''' ReciboMensaje, and it is set to a text just before each FrmMsg.ShowDialog call. The Case
    ''' Asc(Mensaje) tests after each exchange rely on it still holding the command letter.
    ''' </summary>
    Public Mensaje As String
    ''' <summary>
    ''' Decimal text of Identificacion(128), left-padded with zeros to three digits in Conectar; for
    ''' example a byte value of 7 becomes "007".
    ''' </summary>
    Public Version_De_Firmware As String
    ''' <summary>
    ''' Current configuration file name. Conectar and ActualizoIdentificacion rebuild it from
    ''' Identificacion(17..), Abrir sets it from the chosen file, and Guardar offers it as the
    ''' default name and writes it back into Identificacion.
    ''' </summary>
    Dim NombreArchivo As String
    Dim NombrePuerto As String

    ''' <summary>
    ''' Running 16-bit sum. Abrir and Guardar both compute it over the 515 data bytes, subtracting
    ''' 65536 whenever it reaches that value.
    ''' </summary>
    Public ChkS16 As UInt32

    ''' <summary>
    ''' Serial driver that every device exchange goes through: Barrido finds the port,
    ''' TransmitoMensaje and ReciboMensaje carry the requests, and CierroComunicacion is used by
    ''' Grabar.
    ''' </summary>
    Public ComA As New ComDriver
    ''' <summary>
    ''' Stream for the .nov file, opened and closed within a single Abrir or Guardar call.
    ''' </summary>
    Public ArchivoNOV As FileStream


    ''' <summary>
    ''' Startup order matters. Conectar runs before any button is shown and blocks the UI thread
    ''' with its sleeps and port scan. Only when no device answered are the default arrays loaded,
    ''' so the offline screens have data, and the device-only buttons hidden.
    ''' </summary>
    Private Sub FrmPrincipal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        PctPrincipal.BackgroundImage = My.Resources.CALDAZA_Logo_ECU

        PctPrincipal.Size = New Size(220, 180)

        PctPrincipal.BackgroundImageLayout = ImageLayout.Stretch

        Me.Text = "CALDAZA Nova-Pulsar"
        Me.Icon = My.Resources.CALDAZA

        EsDefaultCALDAZA()

        LblCom.Text = ""
        LblConfiguracion.Text = "Archivo de configuración: "
        LblFirmware.Text = "Versión de Firmware: "


        ' ProductVersion comes from the application assembly, so this label follows the build
        ' version without code changes.
        LblSoftware.Text = "Versión de Software: " & MyBase.ProductVersion
        Conectar()


        ' Conectar has already called MostrarBotones on success and OcultarBotones on entry, so
        ' this repeats the visibility for whichever state it ended in.
        If Conectado Then
            MostrarBotones()
        Else
            CargoIdConfigRelojDefault()
            CargoMapaDefault()
            OcultarBotones()
        End If

        BtnConfiguracion.Select()
        ' The offsets are added to the form's outer Location, which includes the border and title
        ' bar. The resulting point is therefore roughly 140 px right of and 50 px below the
        ' button's top-left corner on screen.
        MyLoc.X = Location.X + TLPPrincipal.Left + BtnConfiguracion.Left + 140
        MyLoc.Y = TLPPrincipal.Top + Location.Y + BtnConfiguracion.Top + 50
        Cursor.Position = MyLoc

        ToolTips() ' Load all tool tips

    End Sub

    ''' <summary>
    ''' Each button gets its own ToolTip instance. ShowAlways lets the tip appear even when the form
    ''' is not the active window.
    ''' </summary>
    Private Sub ToolTips()

        ' All tool tips here
        Dim ToolTip_BtnConfiguracion As New ToolTip,
            ToolTip_BtnDiagnostico As New ToolTip,
            ToolTip_BtnConectar As New ToolTip,
            ToolTip_BtnGuardar As New ToolTip,
            ToolTip_BtnCargar As New ToolTip,
            ToolTip_BtnGrabar As New ToolTip

        ' Set the Graba ToolTip.
        ToolTip_BtnGrabar.SetToolTip(BtnGrabar, "Graba el archivo actual en el equipo de forma permanente.")
        ToolTip_BtnGrabar.ShowAlways = True

        ' Set the Carga ToolTip.
        ToolTip_BtnCargar.SetToolTip(BtnCargar, "Carga en el equipo un archivo desde la PC.")
        ToolTip_BtnCargar.ShowAlways = True

        ' Set the Guarda ToolTip.
        ToolTip_BtnGuardar.SetToolTip(BtnGuardar, "Guarda en la PC el archivo cargado en el equipo.")
        ToolTip_BtnGuardar.ShowAlways = True

        ' Set the Conecta ToolTip.
        ToolTip_BtnConectar.SetToolTip(BtnConectar, "Ejecuta un barrido de los puertos de comunicación" & vbCrLf &
                                       "y al encontrar un equipo conectado, carga su archivo.")
        ToolTip_BtnConectar.ShowAlways = True


        ' Set the Diagnostico ToolTip.
        ToolTip_BtnDiagnostico.SetToolTip(BtnDiagnostico, "Permite abrir la pantalla de Diagnóstico" & vbCrLf &
                                          "para visualizar los parámetros en forma detallada," & vbCrLf &
                                          "observar y borrar averías y otras funciones de prueba.")
        ToolTip_BtnDiagnostico.ShowAlways = True



        ' Set the Configuracion ToolTip.
        ToolTip_BtnConfiguracion.SetToolTip(BtnConfiguracion, "Permite acceder a las pantallas de configuración:" & vbCrLf &
                                            "Pantalla Instalación para configurar los parámetros generales del vehículo" & vbCrLf &
                                            "y Pantalla Mapa, para ajustar los valores de la tabla de respuesta.")
        ToolTip_BtnConfiguracion.ShowAlways = True


    End Sub

    ''' <summary>
    ''' Closing the window goes through Salir, so it gets the same pending-change prompt as Escape
    ''' or the exit button. Salir itself disposes the form and calls Application.Exit.
    ''' </summary>
    Private Sub FrmPrincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Salir()


    End Sub
    ''' <summary>
    ''' The key arrives as Object and, under Option Strict Off, is compared with the Keys values at
    ''' run time. Every button's KeyDown routes here, so these shortcuts work only while one of
    ''' those buttons has focus. P and unlisted keys do nothing.
    ''' </summary>
    Private Sub TeclaRapida(ByVal TeclaPresionada As Object)

        Select Case TeclaPresionada
            Case Keys.Escape
                Salir()
            Case Keys.D
                FormDiagnostico()
            Case Keys.X
                FormConfiguracion()
            Case Keys.C
                Conectar()
            Case Keys.L
                Cargar()
            Case Keys.R
                Guardar()
            Case Keys.W
                Grabar()
            Case Keys.P
                'Nop, no imprime nada.
            Case Keys.Space
                If BtnSalir.Focused = True Then
                    Salir()
                End If
                If BtnConfiguracion.Focused = True Then
                    FormConfiguracion()
                End If
            Case Keys.F11
                FormSupervisor()
            Case Keys.F6
                FormAuto()
            Case Else


        End Select

    End Sub

    ''' <summary>
    ''' The main form is hidden rather than closed, so the shared arrays and the open port stay
    ''' available to FrmAuto. Unlike the other screen openers, no timer is started here.
    ''' </summary>
    Private Sub FormAuto()
        Me.Hide()

        FrmAuto.Show()

    End Sub


    ''' <summary>
    ''' Walks Array1's length and returns False at the first differing byte; an empty Array1 gives
    ''' True. Array2 must be at least as long as Array1 or the indexing throws. Example: {1,2,3}
    ''' against {1,9,3} returns False at i = 1.
    ''' </summary>
    Function ArrayCompare(ByVal Array1() As Byte, ByVal Array2() As Byte) As Boolean

        Dim i As Integer

        ArrayCompare = True

        For i = 0 To Array1.Length - 1
            If Array1(i) <> Array2(i) Then
                ArrayCompare = False
                Exit Function
            End If
        Next


    End Function

    ''' <summary>
    ''' When connected, all three live arrays are compared with the snapshots from the last device
    ''' read or Grabar. If any differ, bit 0 of Configuracion(15) picks the action: for example 3
    ''' And 1 = 1 offers a file save, while 2 And 1 = 0 calls Grabar. The default configuration
    ''' stores 0 there, so defaults always take the Grabar path.
    ''' </summary>
    Private Sub Salir()

        ' Disconnect and close the port if connected.
        If Conectado Then

            IsOk = ArrayCompare(Identificacion, IdentificacionAux)

            If IsOk Then
                IsOk = ArrayCompare(Configuracion, ConfiguracionAux)
                If IsOk Then
                    IsOk = ArrayCompare(Mapa, MapaAux)
                End If
            End If

            If Not IsOk Then

                If (Configuracion(15) And 1) Then

                    Mensaje = "Desea guardar en un archivo las modificaciones grabadas en el equipo?"
                    FrmMsg.ShowDialog()

                    If FrmMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                        Guardar()
                    End If

                Else
                    Grabar()
                End If

            End If

        End If

        ' Child forms are closed before this form is disposed. Application.Exit sits in its own
        ' Try so it still runs when one of the closes throws.
        Try
            FrmInstalacion.Close()
            FrmMapa.Close()
            FrmDiagnostico.Close()
            Me.Dispose()

        Catch ex As Exception
            Mensaje = "Error al cerrar el programa - " & ex.Message
            FrmMsg.ShowDialog()
        End Try

        Try
            Application.Exit()
        Catch ex As Exception
            Mensaje = "Error al cerrar el programa - " & ex.Message
            FrmMsg.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Lays out two button columns 220 px apart in three rows at MyCenter.Y − 170, − 50 and + 10.
    ''' Example with Width 1000: first column X = 250 − 160 = 90, second column 310, picture X =
    ''' 1000 / 4 × 2 + 100 = 600. The Double results are rounded to Integer by Option Strict Off.
    ''' </summary>
    Private Sub RedibujarControles()

        BtnConfiguracion.Location = New Point(Me.Width / 4 - 160, MyCenter.Y - 170)
        BtnDiagnostico.Location = New Point(BtnConfiguracion.Location.X, MyCenter.Y - 50)
        BtnConectar.Location = New Point(BtnConfiguracion.Location.X, MyCenter.Y + 10)
        BtnGuardar.Location = New Point(BtnConfiguracion.Location.X + 220, BtnConfiguracion.Location.Y)
        BtnCargar.Location = New Point(BtnGuardar.Location.X, BtnDiagnostico.Location.Y)
        BtnSalir.Location = New Point(BtnGuardar.Location.X, BtnConectar.Location.Y)

        PctPrincipal.Location = New Point(Me.Width / 4 * 2 + 100, BtnConfiguracion.Location.Y)

        ' The status labels sit 200, 150 and 100 px above the form's bottom edge and span the
        ' width minus a 10 px margin on each side.
        LblCom.Location = New Point(10, Me.Height - 200)
        LblCom.Size = New Size(Me.Width - 20, 21)
        LblConfiguracion.Location = New Point(10, Me.Height - 150)
        LblConfiguracion.Size = New Size(Me.Width - 20, 21)
        LblFirmware.Location = New Point(10, Me.Height - 100)
        LblFirmware.Size = New Size(Me.Width - 20, 21)


    End Sub

    Private Sub ButConfiguracion_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnConfiguracion.KeyDown

        TeclaRapida(e.KeyCode)

    End Sub

    ''' <summary>
    ''' Hides only the buttons that need a device. Configuracion, Conectar, Cargar and Salir stay
    ''' visible so default data can be edited and a file loaded while offline.
    ''' </summary>
    Private Sub OcultarBotones()


        BtnDiagnostico.Visible = False
        BtnGuardar.Visible = False
        BtnGrabar.Visible = False
    End Sub

    ''' <summary>
    ''' BtnCargar and BtnSalir are not touched, since OcultarBotones never hides them.
    ''' </summary>
    Private Sub MostrarBotones()

        BtnConfiguracion.Visible = True
        BtnDiagnostico.Visible = True
        BtnGuardar.Visible = True
        BtnGrabar.Visible = True
        BtnConectar.Visible = True

    End Sub

    Private Sub BtnSalir_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnSalir.KeyDown

        TeclaRapida(e.KeyCode)

    End Sub

    ''' <summary>
    ''' Acts on mouse press rather than Click, so exit starts as soon as the button goes down. The
    ''' other MouseDown handlers behave the same way.
    ''' </summary>
    Private Sub BtnSalir_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnSalir.MouseDown
        Salir()

    End Sub

    ''' <summary>
    ''' The target form is shown before this one is hidden, so a window stays visible throughout.
    ''' Its Timer1 is started only after the swap. The Diagnostico and Supervisor openers follow the
    ''' same order.
    ''' </summary>
    Private Sub FormConfiguracion()

        Me.Cursor = Cursors.WaitCursor
        FrmInstalacion.Show()
        Me.Hide()
        Me.Cursor = Cursors.Arrow
        FrmInstalacion.Timer1.Start()


    End Sub

    Private Sub BtnConfiguracion_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnConfiguracion.MouseDown
        FormConfiguracion()

    End Sub

    Private Sub FormDiagnostico()

        Me.Cursor = Cursors.WaitCursor
        FrmDiagnostico.Show()
        Me.Hide()
        Me.Cursor = Cursors.Arrow
        FrmDiagnostico.Timer1.Start()


    End Sub

    Private Sub FormSupervisor()

        Me.Cursor = Cursors.WaitCursor
        FrmSupervisor.Show()
        Me.Hide()
        Me.Cursor = Cursors.Arrow
        FrmSupervisor.Timer1.Start()


    End Sub

    ''' <summary>
    ''' Runs a fixed request sequence over one port: I (identification), then C (configuration), M
    ''' (map) and Q (clock). Each step transmits a letter and reads the reply into Buffer. A reply
    ''' whose first byte is 0 means no answer; a reply that echoes the letter is accepted for I, C
    ''' and M.
    ''' </summary>
    Private Sub Conectar()

        Dim i As Int16 = 0

        FrmSplash.Show()
        OcultarBotones()
        Conectado = False
        Try
            ' An already-open port is closed and given 2.5 s before the rescan. Any exception from
            ' this check is swallowed so the scan still runs.
            If ComA.Puerto.IsOpen Then
                ComA.Puerto.Close()
                System.Threading.Thread.Sleep(2500)
            End If

        Catch ex As Exception

        End Try

        LblCom.Text = "Buscando equipo en los puertos existentes..."
        System.Threading.Thread.Sleep(1500)
        ' Barrido returns the port name where a device answered, or an empty string when none did.
        NombrePuerto = ComA.Barrido()

        If NombrePuerto <> "" Then
            LblCom.Text = "Equipo detectado en " & NombrePuerto
            Conectado = True
            PuertoAbierto = True
        Else
            LblCom.Text = "Equipo no detectado"
            Conectado = False
            PuertoAbierto = False
            Mensaje = "No hay un equipo conectado o el equipo no está alimentado"
            FrmSplash.Hide()
            FrmMsg.ShowDialog()
            ' Any answer other than OK to the "no device" message exits the application through
            ' Salir; OK continues offline.
            If FrmMsg.DialogResult <> Windows.Forms.DialogResult.OK Then
                Salir()
            End If
        End If


        If Conectado Then


            Mensaje = "I"

            IsOk = ComA.TransmitoMensaje(Mensaje) 'Pido Identificacion
            If IsOk Then
                ' Bytes are copied one at a time inside a Try, so a reply shorter than 129 bytes
                ' stops filling at its end and leaves the remaining Identificacion bytes
                ' unchanged.
                Buffer = ComA.ReciboMensaje(Mensaje)
                'Almaceno la Identificacion
                For i = 0 To Identificacion.Length - 1
                    Try
                        Identificacion(i) = Buffer(i)
                        IdentificacionAux(i) = Identificacion(i)
                    Catch ex As Exception

                    End Try


                Next
            Else
                IsOk = False
            End If

            Select Case Buffer(0)
                Case 0
                    Mensaje = "Error en la comunicación 11"

                    FrmMsg.ShowDialog()
                    If FrmMsg.DialogResult = Windows.Forms.DialogResult.OK Then
                    End If
                ' Mensaje still holds "I" here, so this case matches a reply whose first byte is
                ' 73, the echoed command letter.
                Case Asc(Mensaje)

                    ' Loading defaults overwrites the Identificacion, Configuracion and Mapa bytes
                    ' just copied, while IdentificacionAux keeps the device's bytes. Unless later
                    ' reads overwrite the live arrays again, Salir will therefore find a
                    ' difference.
                    If Buffer(1) = 0 Or Buffer(1) = &HFF Then
                        'Me indica que no hay ningun archivo cargado ó fué corrompido
                        CargoIdConfigRelojDefault()
                        CargoMapaDefault()


                    End If

                    ' Compared as a number: ANova matches byte 78, and 80 and 82 choose the other
                    ' titles and logos. Any other value falls back to the generic title and logo.
                    Select Case Identificacion(2)
                        Case ArchivoPorDefecto.ANova
                            Me.Text = "CALDAZA Nova"
                            PctPrincipal.BackgroundImage = My.Resources.CALDAZA_Logo_ECU_Nova
                            FrmSplash.Text = "CALDAZA Nova"
                        Case 80
                            Me.Text = "CALDAZA Pulsar"
                            PctPrincipal.BackgroundImage = My.Resources.CALDAZA_Logo_ECU_Pulsar
                            FrmSplash.Text = "CALDAZA Pulsar"
                        Case 82
                            Me.Text = "MireLio"
                            PctPrincipal.BackgroundImage = My.Resources.MireLio
                            FrmSplash.Text = "MireLio"

                        Case Else
                            Me.Text = "CALDAZA Nova-Pulsar"
                            PctPrincipal.BackgroundImage = My.Resources.CALDAZA_Logo_ECU
                            FrmSplash.Text = "CALDAZA Nova-Pulsar"
                    End Select

                    LblConfiguracion.Text = "Archivo de configuración: "
                    NombreArchivo = ""

                    ' Reads name characters from byte 17 until the first zero, one byte per
                    ' character via ChrW. For example bytes 65, 66, 0 give "AB". A name with no
                    ' zero runs to byte 128 and needs a reply of at least 129 bytes.
                    For i = 17 To 128
                        If Buffer(i) = 0 Then
                            Exit For
                        End If
                        NombreArchivo = NombreArchivo + ChrW(Buffer(i))
                    Next

                    LblConfiguracion.Text += NombreArchivo


                    LblFirmware.Text = "Versión de Firmware: "

                    ' Assigning a Byte to a String yields its decimal text under Option Strict
                    ' Off; the loop then pads it to three digits, so 5 becomes "005" and 123 stays
                    ' "123".
                    Version_De_Firmware = Identificacion(128)
                    Do While Version_De_Firmware.Length < 3
                        Version_De_Firmware = "0" & Version_De_Firmware
                    Loop

                    LblFirmware.Text += Version_De_Firmware


                Case Else

            End Select


            Dim j As Int16
            ' Identificacion(1) is the device's byte, since the defaults never write index 1. With
            ' 0 the C, M and Q requests are skipped and the defaults stay. With &HFF the requests
            ' still run and overwrite the defaults with the device's data.
            If Identificacion(1) Then

                Mensaje = "C"

                IsOk = ComA.TransmitoMensaje(Mensaje) 'Pido Configuracion
                If IsOk Then
                    Buffer = ComA.ReciboMensaje(Mensaje)
                    ' This copy has no per-byte Try, so the C reply must hold at least 129 bytes.
                    For j = 0 To Configuracion.Length - 1

                        Configuracion(j) = Buffer(j)
                        ConfiguracionAux(j) = Configuracion(j)

                    Next
                Else
                    IsOk = False
                End If

                Select Case Buffer(0)
                    Case 0
                        Mensaje = "Error en la comunicación 12"
                        FrmMsg.ShowDialog()
                    ' Mensaje is "C" here, so an echoed 67 is the accepted reply and bytes 1 to
                    ' 128 are copied again.
                    Case Asc(Mensaje)
                        For i = 1 To 128
                            Configuracion(i) = Buffer(i)
                        Next
                    Case Else

                End Select

                Mensaje = "M"

                IsOk = ComA.TransmitoMensaje(Mensaje) 'Pido Mapa
                System.Threading.Thread.Sleep(100)
                If IsOk Then
                    Buffer = ComA.ReciboMensaje(Mensaje)
                    ' The M reply must hold at least 257 bytes to fill Mapa and refresh MapaAux.
                    For j = 0 To Mapa.Length - 1

                        Mapa(j) = Buffer(j)
                        MapaAux(j) = Mapa(j)

                    Next
                Else
                    IsOk = False
                End If

                Select Case Buffer(0)
                    Case 0
                        Mensaje = "Error en la comunicación 13"
                        FrmMsg.ShowDialog()
                    Case Asc(Mensaje)
                        For i = 1 To 256
                            Mapa(i) = Buffer(i)
                        Next
                    Case Else

                End Select

                Mensaje = "Q"

                IsOk = ComA.TransmitoMensaje(Mensaje) 'Pido Reloj
                If IsOk Then
                    Buffer = ComA.ReciboMensaje(Mensaje)
                    For j = 0 To Reloj.Length - 1

                        Reloj(j) = Buffer(j)

                    Next
                Else
                    IsOk = False
                End If

                ' The clock reply is judged differently from the others: 6 keeps the loop's copy,
                ' 2 copies bytes 1 to 32 again, and the letter echo is not tested.
                Select Case Buffer(0)
                    Case 6 'acknoledge
                    Case 0 'Sin respuesta
                        Mensaje = "Error en la comunicación 14"
                        FrmMsg.ShowDialog()
                    Case 2
                        For i = 1 To 32
                            Reloj(i) = Buffer(i)
                        Next
                    Case Else

                End Select

            End If

            ' Reached only when a port was found, whatever the individual replies contained.
            MostrarBotones()

        End If

        FrmSplash.Hide()

    End Sub

    Private Sub BtnDiagnostico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDiagnostico.Click
        FormDiagnostico()
    End Sub

    Private Sub BtnDiagnostico_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnDiagnostico.KeyDown

        TeclaRapida(e.KeyCode)

    End Sub

    Private Sub BtnDiagnostico_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnDiagnostico.MouseDown
        FormDiagnostico()
    End Sub

    Private Sub BtnConectar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConectar.Click
        Conectar()
    End Sub

    Private Sub BtnConectar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnConectar.KeyDown

        TeclaRapida(e.KeyCode)

    End Sub

    ''' <summary>
    ''' A .nov file is 517 bytes: 129 identification bytes, 129 configuration bytes, 257 map bytes,
    ''' then the checksum low byte and high byte. The previous arrays are cloned first so a checksum
    ''' mismatch can restore them. On success the data is pushed to the device through
    ''' ActualizoCambios.
    ''' </summary>
    Private Sub Abrir()

        Dim BufferAuxiliar(128) As Byte


        Dim Archivo As New OpenFileDialog()

        Archivo.Filter = "Archivo de Configuración (*.nov)|*.nov"
        Archivo.Title = "Seleccione un archivo"

        If Archivo.ShowDialog() = DialogResult.OK Then

            Me.Update()
            PctPrincipal.Update()
            BtnConectar.Update()
            BtnConfiguracion.Update()
            BtnDiagnostico.Update()
            BtnGrabar.Update()
            BtnGuardar.Update()
            BtnCargar.Update()

            Try
                ArchivoNOV = Archivo.OpenFile()

                NombreArchivo = Path.GetFileName(ArchivoNOV.Name)

                ' The limit matches Guardar, which stores at most 110 name bytes starting at
                ' Identificacion(17). That leaves index 127 for the terminating zero and 128 for
                ' the firmware byte.
                If NombreArchivo.Length < 100 + 10 Then

                    If ArchivoNOV IsNot Nothing Then

                        ArchivoNOV.Position = 0

                        ' Bytes 0 to 16 and 128 belong to the connected device rather than to the
                        ' file, so they are saved here and put back after the file has been read.
                        For i = 0 To 16 'Me aseguro de no cambiar ni la NOVA ni la HARDWARE
                            BufferAuxiliar(i) = Identificacion(i)
                        Next
                        BufferAuxiliar(128) = Identificacion(128)

                        Dim IdentificacionPrevia() As Byte = CType(Identificacion.Clone(), Byte())
                        Dim ConfiguracionPrevia() As Byte = CType(Configuracion.Clone(), Byte())
                        Dim MapaPrevio() As Byte = CType(Mapa.Clone(), Byte())
                        Dim ChecksumValido As Boolean = False
                        ' ReadByte returns −1 at end of file, and assigning that to a Byte raises
                        ' an exception. A file shorter than 515 bytes therefore ends in the Catch
                        ' below.
                        For i = 0 To 128
                            Identificacion(i) = ArchivoNOV.ReadByte
                        Next
                        For i = 0 To 128
                            Configuracion(i) = ArchivoNOV.ReadByte
                        Next
                        For i = 0 To 256
                            Mapa(i) = ArchivoNOV.ReadByte
                        Next
                        '-----------------------------Calculo de Checksum-----------------------------
                        ChkS16 = 0
                        For i = 0 To 128
                            ChkS16 += Identificacion(i)
                            If ChkS16 >= 65536 Then
                                ChkS16 -= 65536
                            End If
                        Next
                        For i = 0 To 128
                            ChkS16 += Configuracion(i)
                            If ChkS16 >= 65536 Then
                                ChkS16 -= 65536
                            End If
                        Next
                        For i = 0 To 256
                            ChkS16 += Mapa(i)
                            If ChkS16 >= 65536 Then
                                ChkS16 -= 65536
                            End If
                        Next
                        ' Splits the 16-bit sum into high and low bytes. Example: a total of 70000
                        ' wraps to 4464, so CheckSum(1) = Int(4464 / 256) = 17 and CheckSum(0) =
                        ' 4464 − 17 × 256 = 112.
                        CheckSum(1) = Int(ChkS16 / 256)
                        CheckSum(0) = ChkS16 - CheckSum(1) * 256
                        ' The low byte is stored first in the file, so the two ReadByte calls must
                        ' stay in this order.
                        If CheckSum(0) <> ArchivoNOV.ReadByte Then
                            Mensaje = "No es posible abrir el archivo. Error de checksum. Archivo no válido."

                            FrmMsg.ShowDialog()
                        ElseIf CheckSum(1) <> ArchivoNOV.ReadByte Then
                            Mensaje = "No es posible abrir el archivo. Error de checksum. Archivo no válido."

                            FrmMsg.ShowDialog()
                        Else

                            ChecksumValido = True
                            For i = 0 To 16
                                Identificacion(i) = BufferAuxiliar(i)
                            Next
                            Identificacion(128) = BufferAuxiliar(128) 'Version de Firmware


                            ' When offline, ActualizoCambios returns the default False, and OrElse
                            ' Not Conectado turns that into True. This keeps an offline load from
                            ' producing the transmission error below.
                            IsOk = ActualizoCambios() OrElse Not Conectado

                        End If
                        If ChecksumValido Then
                            ' These values are captured after the file's configuration has already
                            ' been sent to the device. Configuracion(65..80) is then zeroed only
                            ' in the local copy.
                            AtenuacionFina = Configuracion(78)
                            AtenuacionNormal = Configuracion(80)
                            RelacionTinyOxByte = Configuracion(79)

                            For i = 65 To 80 Step 1
                                Configuracion(i) = 0
                            Next i
                        Else
                            ' On a checksum failure all three arrays get back their pre-load
                            ' contents, so a bad file leaves nothing of itself behind.
                            Array.Copy(IdentificacionPrevia, Identificacion, Identificacion.Length)
                            Array.Copy(ConfiguracionPrevia, Configuracion, Configuracion.Length)
                            Array.Copy(MapaPrevio, Mapa, Mapa.Length)
                        End If
                    End If
                Else
                    Mensaje = "No es posible abrir el archivo. El nombre es demasiado largo."

                    FrmMsg.ShowDialog()

                End If

            Catch ex As Exception
                Mensaje = "No es posible abrir el archivo. Error de origen: " & ex.Message & " Archivo no válido."

                FrmMsg.ShowDialog()
            Finally
                ' Runs whether the read succeeded or threw, so the file handle is released on
                ' every path through the Try.
                If Not (ArchivoNOV Is Nothing) Then
                    ArchivoNOV.Close()
                    ArchivoNOV.Dispose()
                End If
            End Try

        End If

        Archivo.Dispose()

        ' On a valid file IsOk holds the result of ActualizoCambios as combined above.
        If Not IsOk Then
            Mensaje = "Error en la transmisión del archivo a la Unidad de Mando."
            FrmMsg.ShowDialog()
        End If


    End Sub

    ''' <summary>
    ''' Asks for confirmation and, on OK, uses CierroComunicacion to make the current settings
    ''' permanent on the device. Only on success are the Aux snapshots refreshed, so Salir then sees
    ''' nothing pending. On a declined answer nothing is sent and the snapshots stay as they were.
    ''' </summary>
    Private Sub Grabar()

        Dim i As Int32

        Mensaje = "Desea grabar de forma permanente las configuraciones en la Unidad de Mando? Caso contrario, las mismas se perderán al detener el vehículo"
        Dim DiaRespuesta As System.Windows.Forms.DialogResult = FrmMsg.ShowDialog()


        Cursor = Cursors.WaitCursor
        Me.Update()

        If DiaRespuesta = Windows.Forms.DialogResult.OK Then
            'Grabo en la memoria ROM del LPC111
            IsOk = ComA.CierroComunicacion()

            If IsOk Then
                For i = 0 To Identificacion.Length - 1
                    IdentificacionAux(i) = Identificacion(i)
                Next

                For i = 0 To Configuracion.Length - 1
                    ConfiguracionAux(i) = Configuracion(i)
                Next

                For i = 0 To Mapa.Length - 1
                    MapaAux(i) = Mapa(i)
                Next
            End If

            If Not IsOk Then
                Mensaje = "Error al grabar"
                FrmMsg.ShowDialog()
            End If

        End If
        Cursor = Cursors.Arrow

        BtnSalir.Select()
        ' Sets one fixed title regardless of which model Identificacion(2) selected in Conectar.
        Me.Text = "CALDAZA Nova"

    End Sub
    ''' <summary>
    ''' Writes the three arrays and their checksum to a .nov file. Before writing, the chosen name
    ''' goes into Identificacion(17..) and is pushed to the device, so the file, the device and the
    ''' label all carry the same name.
    ''' </summary>
    Private Sub Guardar()
        Dim ToFile As String = ""
        Dim Extension As String = ""
        Dim BufferAuxiliar As Int16
        Dim Extention As Int32 = 0

        'Grabo en un archivo
        Mensaje = "Guardará en un archivo de su PC las configuraciones del equipo."
        FrmMsg.ShowDialog()
        If FrmMsg.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.Update()
            Dim AbreCarpeta As New SaveFileDialog()
            AbreCarpeta.Filter = "Archivo NOV (*.nov)|*.nov"
            AbreCarpeta.FilterIndex = 1
            AbreCarpeta.RestoreDirectory = True
            AbreCarpeta.FileName = NombreArchivo

            If AbreCarpeta.ShowDialog() = DialogResult.OK Then
                Me.Update()
                ToFile = AbreCarpeta.FileName
                Extension = Microsoft.VisualBasic.Right(ToFile, 4)
                ' String.Compare returns 0 on a match, and a nonzero result counts as True. ".nov"
                ' is appended only when the last four characters are neither ".nov" nor ".NOV":
                ' "datos.nov" is kept, "datos.txt" becomes "datos.txt.nov".
                Extention = String.Compare(Extension, 0, ".nov", 0, 4)
                If Extention Then
                    Extention = String.Compare(Extension, 0, ".NOV", 0, 4)
                End If
                If Extention Then ToFile &= ".nov"

                NombreArchivo = Path.GetFileName(ToFile)
                LblConfiguracion.Text = "Archivo de configuración: " & NombreArchivo

                ' Copies at most 110 characters starting at index 17, then writes a zero
                ' terminator at the index where the loop stopped. Example "ab.nov": characters go
                ' into 17 to 22 and Identificacion(23) = 0. A 110-character name puts the
                ' terminator at 127.
                For BufferAuxiliar = 17 To 16 + Math.Min(Len(NombreArchivo), 110) ' Cargo el nombre del archivo
                    Identificacion(BufferAuxiliar) = Asc(Mid(NombreArchivo, BufferAuxiliar - 16, 1))
                Next
                Identificacion(BufferAuxiliar) = 0
                ' The Boolean result is not checked; the file is written whether or not the device
                ' accepted the update.
                ActualizoCambios()
                ArchivoNOV = System.IO.File.Open(ToFile, System.IO.FileMode.OpenOrCreate)

                If ArchivoNOV IsNot Nothing Then

                    'Calculo del CheckSum
                    ChkS16 = 0
                    For BufferAuxiliar = 0 To 128
                        ChkS16 += Identificacion(BufferAuxiliar)
                        If ChkS16 >= 65536 Then
                            ChkS16 -= 65536
                        End If
                    Next
                    For BufferAuxiliar = 0 To 128
                        ChkS16 += Configuracion(BufferAuxiliar)
                        If ChkS16 >= 65536 Then
                            ChkS16 -= 65536
                        End If
                    Next
                    For BufferAuxiliar = 0 To 256
                        ChkS16 += Mapa(BufferAuxiliar)
                        If ChkS16 >= 65536 Then
                            ChkS16 -= 65536
                        End If
                    Next
                    CheckSum(1) = Int(ChkS16 / 256)
                    CheckSum(0) = ChkS16 - CheckSum(1) * 256


                    ' Layout written: identification at 0–128, configuration at 129–257, map at
                    ' 258–514, checksum at 515–516. Abrir reads the file back in this order.
                    ArchivoNOV.Position = 0
                    ArchivoNOV.Write(Identificacion, 0, 129)
                    ArchivoNOV.Position = 129
                    ArchivoNOV.Write(Configuracion, 0, 129)
                    ArchivoNOV.Position = 258
                    ArchivoNOV.Write(Mapa, 0, 257)
                    ArchivoNOV.Position = 258 + 257
                    ArchivoNOV.Write(CheckSum, 0, 2)
                    ArchivoNOV.Close()

                End If

            End If

        End If

    End Sub

    Private Sub BtnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuardar.Click
        Guardar()
    End Sub

    Private Sub BtnGuardar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnGuardar.KeyDown

        TeclaRapida(e.KeyCode)

    End Sub

    Private Sub BtnGuardar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnGuardar.MouseDown
        Guardar()

    End Sub

    ''' <summary>
    ''' Sends H, B and L in that order and stops at the first failure. When not connected nothing is
    ''' sent and the function returns the default False, which Abrir relies on through its OrElse.
    ''' </summary>
    Function ActualizoCambios() As Boolean

        Cursor = Cursors.WaitCursor

        If Conectado Then

            System.Threading.Thread.Sleep(100)
            IsOk = ActualizoIdentificacion()
            If IsOk Then
                IsOk = ActualizoConfig()
                If IsOk Then
                    IsOk = ActualizoMapa()
                End If
            End If

            Cursor = Cursors.Arrow
            Return IsOk
        Else
            Cursor = Cursors.Arrow
        End If
    End Function

    ''' <summary>
    ''' The name label is refreshed from Identificacion(17..) before sending, the same way Conectar
    ''' builds it. The device's reply is read after a 1 s wait.
    ''' </summary>
    Function ActualizoIdentificacion() As Boolean

        Dim i As Int16

        LblConfiguracion.Text = "Archivo de configuración: "
        NombreArchivo = ""

        For i = 17 To 128
            If Identificacion(i) = 0 Then
                Exit For
            End If
            NombreArchivo = NombreArchivo + ChrW(Identificacion(i))
        Next

        LblConfiguracion.Text += NombreArchivo


        Mensaje = "H"

        IsOk = ComA.TransmitoMensaje(Mensaje) 'Actualizo Identificacion
        System.Threading.Thread.Sleep(1000)
        If IsOk Then
            Buffer = ComA.ReciboMensaje(Mensaje)
            Try
                ' A first byte of 6 is the acknowledgement. A 0 and an echo of "H" each show their
                ' own numbered message. The Catch covers a reply too short to have a first byte.
                Select Case Buffer(0)
                    Case 0
                        Mensaje = "Error en la comunicación 15"
                        FrmMsg.ShowDialog()
                    Case Asc(Mensaje)
                        Mensaje = "Error en la comunicación 16"
                        FrmMsg.ShowDialog()
                    Case 6
                        IsOk = True

                    Case Else
                End Select

            Catch ex As Exception
                IsOk = False
            End Try
        Else
            IsOk = False
        End If

        Return IsOk

    End Function

    ''' <summary>
    ''' Same exchange as ActualizoIdentificacion, with letter "B", a 200 ms wait and its own error
    ''' numbers.
    ''' </summary>
    Private Function ActualizoConfig() As Boolean

        Mensaje = "B"

        IsOk = ComA.TransmitoMensaje(Mensaje) 'Actualizo Configuracion
        System.Threading.Thread.Sleep(200)

        If IsOk Then
            Buffer = ComA.ReciboMensaje(Mensaje)
            Try
                Select Case Buffer(0)
                    Case 0
                        Mensaje = "Error en la comunicación 17"
                        FrmMsg.ShowDialog()
                    Case Asc(Mensaje)
                        Mensaje = "Error en la comunicación 18"
                        FrmMsg.ShowDialog()
                    Case 6
                        IsOk = True

                    Case Else
                End Select

            Catch ex As Exception
                IsOk = False
            End Try
        Else
            IsOk = False
        End If

        Return IsOk

    End Function

    ''' <summary>
    ''' Same exchange with letter "L", a 300 ms wait and its own error numbers; it is the last step
    ''' ActualizoCambios runs.
    ''' </summary>
    Private Function ActualizoMapa() As Boolean

        Mensaje = "L"

        IsOk = ComA.TransmitoMensaje(Mensaje) 'Actualizo Mapa
        System.Threading.Thread.Sleep(300)
        If IsOk Then
            Buffer = ComA.ReciboMensaje(Mensaje)
            Try
                Select Case Buffer(0)
                    Case 0
                        Mensaje = "Error en la comunicación 19"
                        FrmMsg.ShowDialog()
                    Case Asc(Mensaje)
                        Mensaje = "Error en la comunicación 1A"
                        FrmMsg.ShowDialog()
                    Case 6
                        IsOk = True

                    Case Else
                End Select

            Catch ex As Exception
                IsOk = False
            End Try
        Else
            IsOk = False
        End If

        Return IsOk

    End Function

    ''' <summary>
    ''' Fills the arrays with built-in defaults when no device or no valid file is available.
    ''' Identificacion bytes 1 to 16 and 128 are left as they were. Configuracion gets indices 0 to
    ''' 63 and 83 to 102, while 64 to 82 and 103 to 128 keep their previous values.
    ''' </summary>
    Public Sub CargoIdConfigRelojDefault()

        Dim i As Int16
        Dim Buff As String


        Buff = "Default 017"
        'IDENTIFICACION
        Identificacion(0) = 73 'I-Identificacion
        ' The 11-character name goes into 17 to 27. The loop leaves i at 28, so the next loop
        ' zeroes 28 to 127, which also provides the name terminator.
        For i = 17 To Buff.Length + 16 'Me copia el nombre
            Identificacion(i) = Asc(Mid(Buff, i - 16, 1))
        Next

        For i = i To 127  'Completo con 0 el resto
            Identificacion(i) = 0
        Next
        'CONFIGURACION
        Configuracion(0) = 67 'C

        Configuracion(1) = 1 'Combustible
        Configuracion(2) = 1 'Inyeccion
        Configuracion(3) = 1
        Configuracion(4) = 1
        Configuracion(5) = 1
        Configuracion(6) = 125
        Configuracion(7) = 30
        Configuracion(8) = 1
        Configuracion(9) = 0
        Configuracion(10) = 1
        Configuracion(11) = 10
        Configuracion(12) = 90
        Configuracion(13) = 77
        Configuracion(14) = 20  'CALDAZA 20-GMP24
        Configuracion(15) = 0
        Configuracion(16) = 1
        Configuracion(17) = 1
        Configuracion(18) = 190
        Configuracion(19) = 140
        Configuracion(20) = 90
        Configuracion(21) = 40
        Configuracion(22) = 3
        Configuracion(23) = 1
        Configuracion(24) = 10
        Configuracion(25) = 3
        Configuracion(26) = 0
        Configuracion(27) = 1
        Configuracion(28) = 0
        Configuracion(29) = 75
        Configuracion(30) = 1
        Configuracion(31) = 4
        Configuracion(32) = 76 'RPMRALENTI
        Configuracion(33) = 0
        Configuracion(34) = 20 'Tiempo en ralenti
        Configuracion(35) = 1
        Configuracion(36) = 9 'RPM INICIO ALTA
        Configuracion(37) = 196 'RPM INICIO ALTA
        Configuracion(38) = 88 'RPM FIN ALTA
        Configuracion(39) = 196 'RPM FIN ALTA
        Configuracion(40) = 6 'PULSO FINAL ALTA
        Configuracion(41) = 214 'PULSO FINAL ALTA
        Configuracion(42) = 0 'PERIODO DE ALTA
        Configuracion(43) = 250 'PERIODO DE ALTA
        Configuracion(44) = 1 'ALTA
        Configuracion(45) = 0  'EXTRAPULSO FORZADO
        Configuracion(46) = 250 ' EXTRAPULSO FORZADO
        Configuracion(47) = 3 'IGNORAR EXTRAPULSO
        Configuracion(48) = 232 'IGNORAR EXTRAPULSO
        Configuracion(49) = 4 'SENSOR DE PRESION A INYECCION
        Configuracion(50) = 0 'DELAY
        Configuracion(51) = 188 'DELAY
        Configuracion(52) = 2 'PEAK 
        Configuracion(53) = 63 'PEAK 
        Configuracion(54) = 0  'POSTPEAK
        Configuracion(55) = 75 'POSTPEAK
        Configuracion(56) = 63 'SENSIBILIDAD
        Configuracion(57) = 1  'ANCHO MINIMO 4MS
        Configuracion(58) = 145  'ANCHO MINIMO 4MS
        Configuracion(59) = 186 ' ANCHO MINIMO DE NAFTA
        Configuracion(60) = 4   '4 Inyectores
        Configuracion(61) = 7
        Configuracion(62) = 13     'Periodo de Hold
        Configuracion(63) = 5     'Tiempo de trabajo

        Configuracion(83) = 168   'FACTOR_PRESS
        Configuracion(84) = 100   'FACTOR_MAP
        Configuracion(85) = 3     'STRONGPEAKHI
        Configuracion(86) = 44    'STRONGPEAKLOW
        Configuracion(87) = 100 + 16
        Configuracion(88) = 100 + 18
        Configuracion(89) = 100 + 20
        Configuracion(90) = 100 + 22
        Configuracion(91) = 100 + 24
        Configuracion(92) = 100 + 25
        Configuracion(93) = 100 + 26
        Configuracion(94) = 100 + 27   'CORRECCION DE TEMPERATURA EN REDUCTOR

        Configuracion(95) = 100 + 21
        Configuracion(96) = 100 + 23
        Configuracion(97) = 100 + 25
        Configuracion(98) = 100 + 27
        Configuracion(99) = 100 + 28
        Configuracion(100) = 100 + 29
        Configuracion(101) = 100 + 31
        Configuracion(102) = 100 + 33  'CORRECCION DE TEMPERATURA EN GAS

        'RELOJ
        i = 0
        Reloj(i) = 0   'Año
        i += 1
        Reloj(i) = 0    'Mes
        i += 1
        Reloj(i) = 0    'Segundos
        i += 1
        Reloj(i) = 0    'Minutos
        i += 1
        Reloj(i) = 0    'Horas
        i += 1
        Reloj(i) = 0    'Dia de la semana
        i += 1
        Reloj(i) = 0    'Dia del mes
        i += 1
        Reloj(i) = 0    'N° de Cambios de Aceite
        i += 1
        Reloj(i) = 0    'ODO HI
        i += 1
        Reloj(i) = 0    'ODO LO
        i += 1
        Reloj(i) = 0     'Ultimo Servicio
        i += 1
        Reloj(i) = 0     'Tiempo desde el servicio HI
        i += 1
        Reloj(i) = 0     'Tiempo desde el servicio LO
        i += 1
        Reloj(i) = 0     'ODO desde el servicio HI
        i += 1
        Reloj(i) = 0     'ODO desde el servicio LO
        i += 1
        Reloj(i) = 0     'Marcha en ese momento
        i += 1
        Reloj(i) = 0     'Lambda en ese momento
        i += 1
        Reloj(i) = 0     '-40°C
        i += 1           '-30°C
        Reloj(i) = 0      '-20°C
        i += 1            '-10°C
        Reloj(i) = 0      '0°C
        i += 1            '+10°C
        Reloj(i) = 0      '+20°C
        i += 1            '+30°C
        Reloj(i) = 0      '+40°C
        i += 1            '+50°C
        Reloj(i) = 0      '+60°C
        i += 1            '+70°C
        Reloj(i) = 0     '+80°C
        i += 1           '+90°C
        Reloj(i) = 0     '+100°C
        i += 1           '+110°C
        Reloj(i) = 0     '+120°C
        i += 1           '+130°C
        Reloj(i) = 0     '+140°C
        i += 1           '+150°C
        Reloj(i) = 0     '+160°C
        i += 1           '+189.8°C
        Reloj(i) = 0     'Ciclo de diagnostico
        i += 1
    End Sub

    ''' <summary>
    ''' Mapa(0) receives the letter code 77. MapaBase(1..200) lands one position higher, in
    ''' Mapa(2..201), so MapaBase must have indices up to 200. Mapa(1) and Mapa(202..256) keep their
    ''' previous values.
    ''' </summary>
    Public Sub CargoMapaDefault()

        Dim i As Int16

        Mapa(0) = Asc("M")  'letra M de identificacion
        For i = 1 To 200
            Mapa(i + 1) = MapaBase(i)

        Next i


    End Sub

    Private Sub BtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGrabar.Click
        Grabar()
    End Sub

    Private Sub BtnGrabar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnGrabar.KeyDown

        TeclaRapida(e.KeyCode)

    End Sub

    Private Sub BtnGrabar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnGrabar.MouseDown
        Grabar()

    End Sub

    Private Sub EsDefaultCALDAZA()

    End Sub

    Private Sub BtnConectar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnConectar.MouseDown
        Conectar()

    End Sub
    ''' <summary>
    ''' Only the three device-only buttons are hidden and Conectado is cleared. PuertoAbierto and
    ''' the data arrays are left as they are.
    ''' </summary>
    Public Sub MostrarDesconectado()

        LblCom.Text = "Equipo no detectado"
        BtnDiagnostico.Visible = False
        BtnGrabar.Visible = False
        BtnGuardar.Visible = False
        Conectado = False
    End Sub
    ''' <summary>
    ''' Unlike MostrarDesconectado, this leaves Conectado unchanged and only restores the label and
    ''' buttons.
    ''' </summary>
    Public Sub MostrarConectado()
        LblCom.Text = "Equipo detectado en: " & NombrePuerto
        BtnDiagnostico.Visible = True
        BtnGrabar.Visible = True
        BtnGuardar.Visible = True
    End Sub


    Private Sub BtnCargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCargar.Click
        Cargar()
    End Sub

    ''' <summary>
    ''' After confirmation, the default instances of FrmInstalacion and FrmMapa are disposed or
    ''' closed so their next use creates fresh forms that read the newly loaded arrays. Errors from
    ''' this are ignored.
    ''' </summary>
    Private Sub Cargar()

        Mensaje = "Cargará en el equipo las configuraciones de un archivo."
        FrmMsg.ShowDialog()
        If FrmMsg.DialogResult = Windows.Forms.DialogResult.OK Then
            Try
                FrmInstalacion.Dispose()
                FrmMapa.Close()
            Catch ex As Exception

            End Try

            ' Forces a repaint after the dialog closes, because Abrir then blocks the UI thread
            ' with file and serial work.
            Me.Update()
            PctPrincipal.Update()
            BtnConectar.Update()
            BtnConfiguracion.Update()
            BtnDiagnostico.Update()
            BtnGrabar.Update()
            BtnGuardar.Update()
            BtnCargar.Update()
            Me.Cursor = Cursors.WaitCursor
            'Cargo el LBL y mas
            Abrir()
            Me.Cursor = Cursors.Arrow


        End If


    End Sub
    Private Sub BtnCargar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnCargar.KeyDown

        TeclaRapida(e.KeyCode)

    End Sub

    ''' <summary>
    ''' Raised by the port component on a serial error; it reports the error through the same
    ''' numbered-message dialog as the other exchanges.
    ''' </summary>
    Private Sub SerialPort1_ErrorReceived(sender As Object, e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles SerialPort1.ErrorReceived
        Mensaje = "Error en la comunicación 1B"
        FrmMsg.ShowDialog()

    End Sub

End Class
