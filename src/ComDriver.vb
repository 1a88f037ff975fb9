Imports System.IO.Ports

Public Class ComDriver
    Public IsOk As Boolean = False
    Public BufferOut(512) As Byte       'Mensaje a Enviar
    Public BufferIn(256) As Byte        'Mensaje a Recibir
    Public BufferAux(256) As Byte       'Mensaje Auxiliar 
    Public TryCounter As Byte           'Contador de Intentos
    Dim CheckSum() As Byte
    Public Resultado As Int32           'Resultado de Comparaciones
    Dim NombreCom(256) As String
    Dim Recibido As String              'String de Recepcion
    Dim Mensaje As String               'Mensaje

    Public Puerto As SerialPort             'Declaro las propiedades para el puerto serie (aunque poco consejable por simplicidad)

    Public Function Barrido() As String
        Dim CounterPuertos As Int32 = 0         'Indice de busqueda de puertos serie.
        Dim y As Int32 = 0                      'Cantidad de Puertos Disponibles
        Dim d As Int32 = 0
        Dim Pau As Int32 = 0
        Dim Valor As Byte = 0                   'Valor del char
        Dim NumeroDelPuerto As String           'Nombre del Puerto
        Dim ch As Char                          'Caracter Temporal para ver si el valor obtenido es un numero


        ' Releases any port from an earlier scan, waiting a second per try for at most 51 tries.
        ' If Puerto was never assigned, the exception is swallowed here.
        Try                                     'Desconecto el Puerto
            Pau = 0
            While Puerto.IsOpen = True
                Puerto.Dispose()
                Pau = Pau + 1
                System.Threading.Thread.Sleep(1000)
                If Pau > 50 Then Exit While
            End While
        Catch ex As Exception
        End Try

        For Each item As String In My.Computer.Ports.SerialPortNames      'Tomo de a uno el nombre del Puerto
            ' Names are cut to four characters, plus a fifth only when it is a digit: "COM12"
            ' stays "COM12", but "COM123" becomes "COM12". A device path ("/dev/ttyUSB0") is kept
            ' whole. NombreCom holds at most 257 names.
            NumeroDelPuerto = Mid(item, 1, 4)       'Ver si es un Puerto
            ch = Mid(item, 5, 1)                    'Leo el numero de punto i se ubica en el array
            Valor = Asc(ch)
            If Valor >= 48 And Valor <= 57 Then
                NumeroDelPuerto = NumeroDelPuerto + ch
            End If
            If item.StartsWith("/") Then NumeroDelPuerto = item
            NombreCom(CounterPuertos) = NumeroDelPuerto
            CounterPuertos = CounterPuertos + 1

        Next item

        Dim TextoMenu As String = FrmPrincipal.Text             'Obtengo el Nombre Original del Formulario

        ' Ports are tried from the last name found to the first. The first port that answers DLE
        ' ENQ with DLE ACK is returned and left open in Puerto; every other opened port is
        ' disposed.
        For y = CounterPuertos - 1 To 0 Step -1                 'Comienzo el Barrido en los puertos disponibles

            FrmPrincipal.PuertoAbierto = False
            Try
                FrmSplash.Text = FrmPrincipal.Text + " está buscando el equipo en: " + NombreCom(y) + " ..."                    'Pongo el Nombre de el puerto en el titulo del mensaje de inicio
                System.Threading.Thread.Sleep(300)
                ' 9600 baud, 8 data bits, no parity, one stop bit. A port that cannot be opened is
                ' skipped.
                Puerto = My.Computer.Ports.OpenSerialPort(NombreCom(y), 9600, Parity.None, 8, StopBits.One)
                FrmPrincipal.PuertoAbierto = True
            Catch
                FrmPrincipal.PuertoAbierto = False
            End Try
            If FrmPrincipal.PuertoAbierto = True Then                        'Se pudo Abrir el Puerto, Inicia ¿?
                ' Three-second timeouts bound every read and write below, including ReadByte
                ' inside ReciboRespuesta.
                Puerto.ReadTimeout = 3000
                Puerto.WriteTimeout = 3000
                Puerto.DiscardInBuffer()
                Dim Largo As Int32 = Len(Chr(&H10) + Chr(&H5))
                For d = 1 To Largo

                    BufferOut((d - 1)) = Asc(Mid(Chr(&H10) + Chr(&H5), d, 1))       'Esto no es de programa certificado... se puede hacer directo
                Next d
                Try
                    System.Threading.Thread.Sleep(500)
                    Puerto.Write(BufferOut, 0, Len(Chr(&H10) + Chr(&H5)))
                    System.Threading.Thread.Sleep(500)
                    ' Nothing received after 500 ms counts as no device on this port.
                    If Puerto.BytesToRead <> 0 Then
                        BufferIn = ReciboRespuesta(2)
                        Recibido = ""                                               'Mensaje de Contestación, Deberia ser DLE+ACK o DLE+NAK que son dos Bytes.
                        For d = 0 To 1
                            Recibido = Recibido & Chr(BufferIn(d))
                        Next


                        Resultado = String.CompareOrdinal(Recibido, 0, Chr(&H10) + Chr(&H6), 0, 2)             'Comparo para sacar el DLE + ACK
                        If Resultado = 0 Then
                            TryCounter = 0
                            Return NombreCom(y)                     'El Puerto de Adquisición
                        Else                'Solo entra aqui cuando la Estación Remota No Contesto Acorde
                            Pau = 0
                            While Puerto.IsOpen = True
                                Puerto.Dispose()
                                Pau = Pau + 1
                                System.Threading.Thread.Sleep(1)
                                If Pau > 50 Then Exit While
                            End While
                        End If
                    Else
                        Pau = 0
                        While Puerto.IsOpen = True
                            Puerto.Dispose()
                            Pau = Pau + 1
                            System.Threading.Thread.Sleep(1)
                            If Pau > 50 Then Exit While
                        End While
                    End If
                Catch
                    Pau = 0
                    While Puerto.IsOpen = True
                        Puerto.Dispose()
                        Pau = Pau + 1
                        System.Threading.Thread.Sleep(1)
                        If Pau > 50 Then Exit While
                    End While
                End Try
            End If

        Next
        ' An empty string means no port answered the handshake.
        Return ""
    End Function
    ''' <summary>
    ''' Sends DLE EOT to end the session, then waits seven seconds while updating the main form
    ''' title before looking for the device's DLE EOT answer. No answer returns False and leaves
    ''' FrmMsg open.
    ''' </summary>
    Public Function CierroComunicacion() As Boolean
        TryCounter = 0
        For d = 1 To Len(Chr(&H10) + Chr(&H4))                         'Esto no es de programa certificado... se puede hacer directo
            BufferOut(d - 1) = Asc(Mid(Chr(&H10) + Chr(&H4), d, 1))
        Next

        Puerto.Write(BufferOut, 0, Len(Chr(&H10) + Chr(&H4)))


        FrmPrincipal.Text = "Grabando."
        System.Threading.Thread.Sleep(1000)
        FrmPrincipal.Text = "Grabando.."
        System.Threading.Thread.Sleep(1000)
        FrmPrincipal.Text = "Grabando..."
        System.Threading.Thread.Sleep(1000)
        FrmPrincipal.Text = "Grabando...."
        System.Threading.Thread.Sleep(1000)
        FrmPrincipal.Text = "Grabando....."
        System.Threading.Thread.Sleep(1000)
        FrmPrincipal.Text = "Grabando......"
        System.Threading.Thread.Sleep(1000)
        FrmPrincipal.Text = "Grabando......."
        System.Threading.Thread.Sleep(1000)

        If Puerto.BytesToRead <> 0 Then

            BufferIn = ReciboRespuesta(2)
            Recibido = ""                                               'Mensaje de Contestación, Deberia ser DLE+ACK o DLE+NAK que son dos Bytes.
            For d = 0 To 1
                Recibido = Recibido & Chr(BufferIn(d))
            Next


            Resultado = String.CompareOrdinal(Recibido, 0, Chr(&H10) + Chr(&H4), 0, 2)             'Comparo para sacar el DLE + EOT
            FrmMsg.Close()
            If Resultado = 0 Then
                Return True
            Else                'Solo entra aqui cuando la Estación Remota No Contesto Acorde
                Return False
            End If
        Else
            Return False
        End If
    End Function
    Public Function ReciboRespuesta(ByVal Tamano As Int16) As Byte()
        ' The array gets Tamano + 1 bytes. Only the first Tamano are read, and unread slots stay
        ' zero.
        Dim Buffer(Tamano) As Byte                'Inicializo el Buffer
        Dim z As Int16 = 0                                  'Contador del Bucle
        Threading.Thread.Sleep(60)                          'Sleep 60
        Try
            While (Puerto.BytesToRead <> 0) And (z < Tamano)
                Buffer(z) = Puerto.ReadByte
                z = z + 1
                System.Threading.Thread.Sleep(1)
            End While
            ' IsOk becomes True even when no byte arrived, so z = 0 is the only sign of an empty
            ' reply.
            IsOk = True
        Catch ex As Exception                              'No hay Datos a Procesar
            MsgBox("No hay conexión 01")
        End Try
        ' Only reachable when Tamano is above 13.
        If z > 13 Then MsgBox("No hay conexión 02")                      'No hay Datos a Procesar
        If z = 0 Then MsgBox("No hay conexión 03")                      'No hay Datos a Procesar
        Return Buffer
    End Function
    ''' <summary>
    ''' Reads up to four checksum bytes after a 70 ms pause. More than two bytes or none raises a
    ''' warning, and missing bytes stay zero.
    ''' </summary>
    Public Function ReciboChecksum() As Byte()
        Dim BufferCkS(3) As Byte                '4 Bytes 
        Dim z As Int16 = 0                      'Contador del Bucle

        For z = 0 To 3
            BufferCkS(z) = 0
        Next
        z = 0
        Threading.Thread.Sleep(70)                          'Sleep 70

        Try
            While (Puerto.BytesToRead <> 0) And (z < 4)
                BufferCkS(z) = Puerto.ReadByte
                z = z + 1
                System.Threading.Thread.Sleep(1)
            End While
            IsOk = True
        Catch ex As Exception                              'No hay Datos a Procesar
            MsgBox("No hay conexión 04")
        End Try
        If z > 2 Then MsgBox("No hay conexión 05")                      'No hay Datos a Procesar
        If z = 0 Then MsgBox("No hay conexión 06")                      'No hay Datos a Procesar
        Return BufferCkS
    End Function
    Public Function TransmitoMensaje(ByVal Mensaje As String) As Boolean      'Arma el Paquete del transmisor
        Dim Counter As Int32 = 0
        Dim TamanoDatos As Int16
        Dim DatosAEnviar() As Object
        Dim j As Int32 = 0
        Dim k As Int32 = 0
        Dim l As Int32 = 0
        Dim m As Int32 = 0
        Dim TamDatos As Int16 = 0
        Dim TotalChars As Int32 = 0

        ' Payload data length per command letter, not counting the letter itself. ReciboMensaje
        ' keeps its own table of reply lengths for the same letters.
        Select Case Mensaje

            Case "B"
                TamanoDatos = 128
            Case "C"
                TamanoDatos = 0
            Case "H"
                TamanoDatos = 128
            Case "I"
                TamanoDatos = 0
            Case "L"
                TamanoDatos = 256
            Case "M"
                TamanoDatos = 0
            Case "E"
                TamanoDatos = 0
            Case "G"
                TamanoDatos = 0
            Case "Q"
                TamanoDatos = 0
            Case "T"
                TamanoDatos = 16
            Case "V"
                TamanoDatos = 257
            Case Chr(&H10) + Chr(&H5)
                TamanoDatos = 0
            Case Chr(&H10) + Chr(&H4)
                TamanoDatos = 0
        End Select

        IsOk = False
        Try
            ' The payload has TamanoDatos slots plus one per character of Mensaje, with the command
            ' letter in slot 0. A letter not listed above leaves TamanoDatos at 0 and sends the
            ' letter alone.
            ReDim DatosAEnviar(TamanoDatos + Len(Mensaje) - 1)
            TotalChars = 0
            Dim FactorSuma As Int32 = 0
            Dim CheckHigh As Byte = 0
            Dim CheckLow As Byte = 0
            'Voy a buscar los datos de la entrada de Datos de los Menu
            TamDatos = Len(Mensaje) - 1
            k = 1
            For TotalChars = 0 To TamDatos            'Cargo el número de identificación
                DatosAEnviar(TotalChars) = (Asc(Mid(Mensaje, k, 1)))
                k = k + 1
            Next
            Select Case Mensaje
                Case "B"                                'La Configuración
                    FactorSuma = 0
                    ' Configuration fills indices 1 to 126 from Configuracion. Indices 127 and 128
                    ' then get a separate sum of Configuracion(1) through Configuracion(64), high
                    ' byte first, so the frame checksum also covers that inner checksum.
                    While (TotalChars < TamanoDatos - 1)
                        DatosAEnviar(TotalChars) = FrmPrincipal.Configuracion(TotalChars)
                        If TotalChars < 65 Then
                            FactorSuma = FactorSuma + FrmPrincipal.Configuracion(TotalChars)
                            If FactorSuma > 65536 Then FactorSuma = FactorSuma - 65536
                        End If
                        TotalChars = TotalChars + 1

                    End While
                    CheckHigh = Int(FactorSuma / 256)
                    CheckLow = FactorSuma - (CheckHigh * 256)
                    DatosAEnviar(127) = CheckHigh
                    DatosAEnviar(128) = CheckLow

                Case "H" 'La Identificacion
                    ' Data index equals payload index: slot 0 holds the letter, so
                    ' Identificacion(0) is never sent and elements 1 to TamanoDatos are.
                    While (TotalChars <= TamanoDatos)
                        DatosAEnviar(TotalChars) = FrmPrincipal.Identificacion(TotalChars)
                        TotalChars = TotalChars + 1
                    End While
                Case "L"                            'El Mapa     
                    While (TotalChars <= TamanoDatos)
                        DatosAEnviar(TotalChars) = FrmPrincipal.Mapa(TotalChars)
                        TotalChars = TotalChars + 1
                    End While
                Case "T"                            'La Tarea
                    While (TotalChars <= TamanoDatos)
                        DatosAEnviar(TotalChars) = FrmPrincipal.Tarea(TotalChars)
                        TotalChars = TotalChars + 1
                    End While
                Case "V"                            'La Variación
                    While (TotalChars <= TamanoDatos)
                        DatosAEnviar(TotalChars) = FrmPrincipal.Variacion(TotalChars)
                        TotalChars = TotalChars + 1
                    End While
            End Select
            'Calculo el CheckSum Según NovaLink 2012.pdf 3.1 CHECKSUM DEFINITION au mp1 (La Suma de Todo)
            TamDatos = TamDatos + TamanoDatos

            ' The checksum covers the command letter plus TamanoDatos data bytes, indices 0 to
            ' TamDatos, before stuffing. Each time the sum reaches 65536 it drops by 65536. A sum
            ' of 4660 yields CheckHigh 0x12 and CheckLow 0x34.
            FactorSuma = 0
            For TotalChars = 0 To TamDatos
                FactorSuma = FactorSuma + DatosAEnviar(TotalChars)
                If FactorSuma >= 65536 Then FactorSuma = FactorSuma - 65536
            Next
            CheckHigh = Int(FactorSuma / 256)
            CheckLow = FactorSuma - (CheckHigh * 256)


            'Tamaño de toda la cadena a enviar
            Dim CharsTotales As Int16 = 0
            Dim CharsDLEEOT As Int16 = 0

            CharsTotales = Len(Chr(&H10) + Chr(02)) - 1    'Comando Abrir
            CharsDLEEOT = Len(Chr(&H10) + Chr(03)) - 1      'Comando Cerrar

            'Cargo el StartPaquete en el Buffer

            k = 1
            For l = 0 To CharsTotales
                BufferOut(l) = Asc(Mid(Chr(&H10) + Chr(02), k, 1))
                k = k + 1
            Next

            k = 0
            ' Every 0x10 in the payload goes out twice, so the receiver cannot take it for the DLE
            ' of the closing DLE ETX. The checksum was already taken over the unstuffed bytes.
            For Counter = 0 To TamDatos

                BufferOut(l) = DatosAEnviar(k)
                If DatosAEnviar(k) = 16 Then            'Vamos con el Aumento del DLE
                    l = l + 1
                    BufferOut(l) = DatosAEnviar(k)              'Aumento el char
                End If
                l = l + 1
                k = k + 1
            Next

            'Inserto los dos caracteres DLE + EOT
            m = 1
            For j = 0 To CharsDLEEOT
                BufferOut(l) = Asc(Mid(Chr(&H10) + Chr(03), m, 1))
                l = l + 1
                m = m + 1
            Next
            'Inserto el checksum
            BufferOut(l) = CheckHigh
            l = l + 1
            BufferOut(l) = CheckLow
            l = l + 1

            ' Stale input is dropped so the next read only sees the reply to this frame.
            Puerto.DiscardInBuffer()
            System.Threading.Thread.Sleep(10)
            Puerto.Write(BufferOut, 0, l)                   'Transmito todo de una
            System.Threading.Thread.Sleep(10)
            TryCounter = 0
            IsOk = True
        Catch
            IsOk = False
            TryCounter += 1
        End Try
        System.Threading.Thread.Sleep(10)

        Return IsOk

    End Function
    Public Function ReciboMensaje(ByVal Mensaje As String) As Byte()

        Dim TamanoDatos As Int16
        ' Expected reply data length per command. Letters sent with data expect only a two-byte
        ' acknowledgement here.
        Select Case Mensaje

            Case "B"
                TamanoDatos = 2
            Case "C"
                TamanoDatos = 128
            Case "H"
                TamanoDatos = 2
            Case "I"
                TamanoDatos = 128
            Case "L"
                TamanoDatos = 2
            Case "M"
                TamanoDatos = 256
            Case "E"
                TamanoDatos = 32
            Case "G"
                TamanoDatos = 16
            Case "Q"
                TamanoDatos = 32
            Case "T"
                TamanoDatos = 2
            Case "V"
                TamanoDatos = 2
            Case Chr(&H10) + Chr(&H5)
                TamanoDatos = 2
            Case Chr(&H10) + Chr(&H4)
                TamanoDatos = 2

        End Select
        ' One slot beyond the payload is kept for the ETX byte, which overwrites Buff(TamanoDatos
        ' + 1) when the frame ends. The checksum loop stops at TamanoDatos, so that marker is
        ' never summed.
        Dim Buff(TamanoDatos + 1) As Byte                'Inicializo el Buffer
        Dim Contador As Int16 = 0
        Dim Valor As Int32                                  'Valor del Checksum
        Dim Checksum1 As Byte
        Dim Checksum2 As Byte


        System.Threading.Thread.Sleep(60)                          'Sleep 60
        Try
            ' This loop body runs at most once because every path in it returns. If no byte is
            ' waiting after the 60 ms pause, the loop is skipped and the function returns Nothing,
            ' so callers must test for Nothing before reading Buff(0).
            While (Puerto.BytesToRead <> 0)
                Buff(Contador) = (Puerto.ReadByte)

                ' Reply layout: DLE STX, the command letter into Buff(0), TamanoDatos data bytes,
                ' DLE ETX, checksum high, checksum low. Buff(0) = 0 marks a rejected frame, and a
                ' bare DLE ACK returns with Buff(0) = 6.
                If Buff(Contador) = &H10 Then
                    Buff(Contador) = Puerto.ReadByte
                    If Buff(Contador) = &H2 Then
                        Buff(Contador) = Puerto.ReadByte
                        If Buff(Contador) = Asc(Mensaje) Then
                            Contador = Contador + 1                         'Conitnuo con los siguientes caracteres
                            For Contador = 1 To TamanoDatos + 1
                                Buff(Contador) = Puerto.ReadByte
                                If Buff(Contador) = &H10 Then
                                    Buff(Contador) = Puerto.ReadByte
                                    ' A doubled DLE stands for one data byte 0x10, which is
                                    ' already stored at Buff(Contador).
                                    If Buff(Contador) = &H10 Then
                                    Else
                                        If Buff(Contador) = &H3 Then
                                            Dim CheckH As Byte = 0
                                            Dim CheckL As Byte = 0
                                            CheckH = Puerto.ReadByte
                                            CheckL = Puerto.ReadByte
                                            'Verifico el Checksum
                                            For i As Int32 = 0 To TamanoDatos
                                                ' Valor starts at 0 and uses the same running 16-bit
                                                ' sum as the sender, command letter included. A sum
                                                ' of 300 gives Checksum1 = 1 and Checksum2 = 44.
                                                Valor = Valor + Buff(i)
                                                If Valor >= 65536 Then Valor = Valor - 65536
                                            Next
                                            Checksum1 = Int(Valor / 256)
                                            Checksum2 = Valor - (Checksum1 * 256)
                                            If CheckH = Checksum1 And CheckL = Checksum2 Then
                                                Return Buff
                                            Else
                                                Buff(0) = 0
                                                Return Buff
                                            End If
                                        Else
                                            Buff(0) = 0
                                            Return Buff
                                        End If
                                    End If
                                End If
                            Next
                        Else
                            Buff(0) = 0
                            Return Buff
                        End If
                    Else
                        If Buff(Contador) = &H6 Then
                            Return Buff
                        Else
                            Buff(0) = 0
                            Return Buff
                        End If
                    End If

                End If
                Buff(0) = 0
                Return Buff
            End While
        Catch
            Buff(0) = 0
            Return Buff
        End Try

    End Function

End Class
