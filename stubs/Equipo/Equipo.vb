' Stand-in for the gas-injection engine control unit ("equipo"), which can't be had here.
' It speaks the program's serial protocol (src/ComDriver.vb) on stdin/stdout, raw and binary,
' so that socat can put it behind a pseudo-terminal:
'
'   socat PTY,link=/dev/ttyUSB0,raw,echo=0 EXEC:"mono Equipo.exe <memoryfile> <rpm> [model]"
'
' Arguments, in this order:
'   memoryfile  the unit's permanent memory. Read at start; written only on DLE EOT ("Grabar"),
'               so whatever was sent but not recorded is lost when the stand-in stops. When it
'               does not exist it is created holding only the unit's own identity.
'   rpm         idle speed of the engine the unit is fitted to; 0 = engine stopped.
'   model       optional model letter N, P or R for a new memory file (default N).
'
' Memory file: 544 bytes, the blocks in the order the program reads them, each from its offset 1:
'   0..127 identification (I/H), 128..255 configuration (C/B), 256..511 map (M/L),
'   512..543 counters as the "Q" reply (running minutes in gas, 32-bit little-endian at offsets
'   1-4; in petrol, the same at 17-20).
Imports System.IO

Module Equipo
    Const DLE As Byte = &H10
    Const STX As Byte = &H2
    Const ETX As Byte = &H3
    Const EOT As Byte = &H4
    Const ENQ As Byte = &H5
    Const ACK As Byte = &H6
    Const NAK As Byte = &H15

    Const TamanoMemoria As Integer = 128 + 128 + 256 + 32
    Const VersionDeFirmware As Byte = 17

    ' Working memory. Index 0 is unused so that offsets match the callers' (1-based).
    Public Identificacion(128) As Byte
    Public Configuracion(128) As Byte
    Public Mapa(256) As Byte
    Public Motor As Motor

    Private ArchivoMemoria As String
    Private Entrada As Stream
    Private Salida As Stream
    Private BufEntrada(4095) As Byte
    Private LargoEntrada As Integer
    Private PosEntrada As Integer

    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("uso: Equipo.exe <archivo de memoria> <rpm de ralenti> [modelo N|P|R]")
            Return 2
        End If
        ArchivoMemoria = args(0)
        Dim Modelo As Char = "N"c
        If args.Length > 2 AndAlso args(2).Length > 0 Then Modelo = Char.ToUpperInvariant(args(2)(0))

        Motor = New Motor(CInt(args(1)))
        LeoMemoria(Modelo)

        Entrada = Console.OpenStandardInput()
        Salida = Console.OpenStandardOutput()
        Try
            Atiendo()
        Catch ex As EndOfStreamException
        End Try
        Return 0
    End Function

    ' ---------------------------------------------------------------- permanent memory

    Private Sub LeoMemoria(ByVal Modelo As Char)
        If Not File.Exists(ArchivoMemoria) Then
            ' A unit fresh from the factory knows only who it is.
            Identificacion(1) = 1
            Dim Serie As String = Modelo & "H0170125115001"     'bytes 2-16: model letter and serial
            For i As Integer = 0 To 14
                Identificacion(2 + i) = AscW(Serie(i))
            Next
            Identificacion(128) = VersionDeFirmware
            GraboMemoria()
            Return
        End If
        Dim m() As Byte = File.ReadAllBytes(ArchivoMemoria)
        If m.Length < TamanoMemoria Then Array.Resize(m, TamanoMemoria)
        Array.Copy(m, 0, Identificacion, 1, 128)
        Array.Copy(m, 128, Configuracion, 1, 128)
        Array.Copy(m, 256, Mapa, 1, 256)
        Motor.MinutosGas = LeoEntero(m, 512)
        Motor.MinutosNafta = LeoEntero(m, 512 + 16)
    End Sub

    Private Sub GraboMemoria()
        Dim m(TamanoMemoria - 1) As Byte
        Array.Copy(Identificacion, 1, m, 0, 128)
        Array.Copy(Configuracion, 1, m, 128, 128)
        Array.Copy(Mapa, 1, m, 256, 256)
        Array.Copy(Contadores(), 1, m, 512, 32)
        Dim Temporal As String = ArchivoMemoria & ".tmp"
        File.WriteAllBytes(Temporal, m)
        If File.Exists(ArchivoMemoria) Then File.Delete(ArchivoMemoria)
        File.Move(Temporal, ArchivoMemoria)
    End Sub

    Private Function LeoEntero(ByVal b() As Byte, ByVal p As Integer) As Long
        Return CLng(b(p)) Or (CLng(b(p + 1)) << 8) Or (CLng(b(p + 2)) << 16) Or (CLng(b(p + 3)) << 24)
    End Function

    Private Sub PongoEntero(ByVal b() As Byte, ByVal p As Integer, ByVal v As Long)
        For i As Integer = 0 To 3
            b(p + i) = CByte((v >> (8 * i)) And &HFF)
        Next
    End Sub

    ' The "Q" block: minutes run in gas at offsets 1-4, in petrol at 17-20, low byte first.
    Private Function Contadores() As Byte()
        Motor.Avanzo()
        Dim r(32) As Byte
        PongoEntero(r, 1, Motor.MinutosGasTotal())
        PongoEntero(r, 17, Motor.MinutosNaftaTotal())
        Return r
    End Function

    ' ---------------------------------------------------------------- link

    Private Function LeoByte() As Byte
        If PosEntrada >= LargoEntrada Then
            LargoEntrada = Entrada.Read(BufEntrada, 0, BufEntrada.Length)
            PosEntrada = 0
            If LargoEntrada <= 0 Then Throw New EndOfStreamException()
        End If
        PosEntrada += 1
        Return BufEntrada(PosEntrada - 1)
    End Function

    Private Sub Envio(ByVal ParamArray b() As Byte)
        Salida.Write(b, 0, b.Length)
        Salida.Flush()
    End Sub

    ' Answers a read: DLE STX, the letter and the data with every DLE doubled, DLE ETX, then the
    ' 16-bit sum of the letter and the data (before doubling), high byte first.
    Private Sub EnvioTrama(ByVal Letra As Char, ByVal Datos() As Byte, ByVal Cantidad As Integer)
        Dim t As New List(Of Byte)(Cantidad * 2 + 8)
        t.Add(DLE) : t.Add(STX)
        Dim Suma As Integer = 0
        For i As Integer = 0 To Cantidad
            Dim b As Byte = If(i = 0, CByte(AscW(Letra)), Datos(i))
            Suma = (Suma + b) And &HFFFF
            t.Add(b)
            If b = DLE Then t.Add(DLE)
        Next
        t.Add(DLE) : t.Add(ETX)
        t.Add(CByte(Suma >> 8)) : t.Add(CByte(Suma And &HFF))
        Envio(t.ToArray())
    End Sub

    Private Sub Atiendo()
        Do
            If LeoByte() <> DLE Then Continue Do          'noise between frames is dropped
            Select Case LeoByte()
                Case ENQ
                    Envio(DLE, ACK)
                Case EOT
                    Motor.Avanzo()
                    GraboMemoria()
                    Console.Error.WriteLine("equipo: memoria grabada en " & ArchivoMemoria)
                    Envio(DLE, EOT)
                Case STX
                    AtiendoTrama()
            End Select
        Loop
    End Sub

    ' Reads the rest of a request frame, checks it and answers it.
    Private Sub AtiendoTrama()
        Dim d As New List(Of Byte)(300)                ' letter, then payload, DLE undoubled
        Do
            Dim b As Byte = LeoByte()
            If b = DLE Then
                b = LeoByte()
                If b = ETX Then Exit Do
                If b <> DLE Then Envio(DLE, NAK) : Return     'broken frame
            End If
            d.Add(b)
            If d.Count > 600 Then Envio(DLE, NAK) : Return
        Loop
        Dim Recibido As Integer = CInt(LeoByte()) * 256 + LeoByte()
        Dim Suma As Integer = 0
        For Each b As Byte In d
            Suma = (Suma + b) And &HFFFF
        Next
        If d.Count = 0 OrElse Suma <> Recibido Then
            Console.Error.WriteLine("equipo: checksum incorrecto")
            Envio(DLE, NAK)
            Return
        End If

        Dim Letra As Char = ChrW(d(0))
        Dim p() As Byte = d.ToArray()                  ' p(1..n) is the payload, 1-based
        Dim n As Integer = d.Count - 1
        Select Case Letra
            Case "I"c : If n = 0 Then EnvioTrama(Letra, Identificacion, 128) : Return
            Case "C"c : If n = 0 Then EnvioTrama(Letra, Configuracion, 128) : Return
            Case "M"c : If n = 0 Then EnvioTrama(Letra, Mapa, 256) : Return
            Case "Q"c : If n = 0 Then EnvioTrama(Letra, Contadores(), 32) : Return
            Case "E"c : If n = 0 Then EnvioTrama(Letra, Motor.Lecturas(), 32) : Return
            Case "G"c : If n = 0 Then EnvioTrama(Letra, Motor.Lecturas(), 16) : Return
            Case "H"c
                If n = 128 Then
                    ' The file name and the rest are taken; the unit's own identity (1-16) and
                    ' firmware version (128) are not the host's to change.
                    Array.Copy(p, 17, Identificacion, 17, 111)
                    Recibo(Letra) : Return
                End If
            Case "B"c
                If n = 128 Then
                    ' Bytes 127-128 carry the sum of bytes 1-64, high byte first.
                    Dim Interna As Integer = 0
                    For i As Integer = 1 To 64
                        Interna += p(i)
                    Next
                    If Interna = CInt(p(127)) * 256 + p(128) Then
                        Array.Copy(p, 1, Configuracion, 1, 128)
                        Recibo(Letra) : Return
                    End If
                    Console.Error.WriteLine("equipo: checksum interno de la configuracion incorrecto")
                    Envio(DLE, NAK) : Return
                End If
            Case "L"c
                If n = 256 Then
                    Array.Copy(p, 1, Mapa, 1, 256)
                    Recibo(Letra) : Return
                End If
            Case "T"c
                If n = 16 Then
                    ' Task: running mode, excluded gas injectors, clear-faults flag.
                    Motor.Tarea(p(1), p(2))
                    If p(3) = 1 Then
                        For i As Integer = 65 To 73
                            Configuracion(i) = 0
                        Next
                    End If
                    Console.Error.WriteLine("equipo: modo " & Motor.Modo & ", excluidos &H" & Hex(p(2)) & If(p(3) = 1, ", averias borradas", ""))
                    Envio(DLE, ACK)             'a framed reply would not fit the program's buffer
                    Return
                End If
        End Select
        Console.Error.WriteLine("equipo: pedido no valido '" & Letra & "' con " & n & " bytes")
        Envio(DLE, NAK)
    End Sub

    Private Sub Recibo(ByVal Letra As Char)
        Console.Error.WriteLine("equipo: recibido '" & Letra & "'")
        Envio(DLE, ACK)
    End Sub

End Module
