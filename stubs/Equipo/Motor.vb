' Stand-in for the gas-injection engine control unit ("equipo"), which can't be had here:
' the small engine it watches, and the 32 live bytes it reports for "E" (the first 16 for "G").
'
' The engine idles at the rpm given on the command line. The car's own control unit injects
' petrol for a base pulse and trims it in closed loop on its lambda sensor: it leans the mixture
' while the sensor reads rich and enriches it while it reads lean, so lambda keeps swinging across
' stoichiometric in petrol and in gas alike. In gas mode (6 or 7) every gas injector not excluded
' opens for the petrol pulse times the map cell (percent) at that pulse and rpm, and its cylinder
' burns gas; a cylinder needs FactorGas times the petrol pulse in gas, so a map that is off shows up
' as a shifted petrol pulse, which is what the automatic calibration measures.
'
' Live bytes, offsets as in Globales.vb (RELOJ list), scaled the way the screens decode them:
'   1-2   rpm, high * 255 + low
'   3, 4  gas and reducer temperature, coded with the inverse of the screens' curve
'   5     reducer pressure, bar / 0.02 if configuration 61 bit 1, else bar * 100 / 1.67
'   6     MAP, bar / 0.02 if configuration 61 bit 1, else (bar - 0.1) * 100
'   7, 8  lambda 1 and 2, volts / 0.0196 (8 only when configuration 25 bit 0)
'   9     gas level, by the gauge direction in configuration 17
'   10    running mode from the last "T" (low 5 bits)
'   11-12 slow and fast correction, 128 = none
'   13-14, 17-22  petrol pulses 1-4; 15-16, 23-28 gas pulses A-D: ms * 125, high * 255 + low
'   29    signal flags: 1 = injectors powered, &H10 = pressure and temperature fit to change
'   30    excluded gas injectors from the last "T" (A..D = &H10..&H80)
Public Class Motor
    Const Paso As Double = 0.005                  ' model step, s
    Const FactorGas As Double = 1.5               ' gas pulse needed per petrol pulse
    Const Retardo As Double = 0.2                 ' exhaust transport delay to the sensor, s
    Const TauSonda1 As Double = 0.08
    Const TauSonda2 As Double = 0.12
    Const RampaCorreccion As Double = 0.1         ' car unit's trim ramp, per s
    Const TempReductor As Double = 82, TempGas As Double = 42, TempAmbiente As Double = 25
    Const PresionReductor As Double = 2.0, CaidaPresionGas As Double = 0.05   ' bar relative
    Const MapRalenti As Double = 0.34, Atmosfera As Double = 1.01             ' bar absolute
    Const NivelTanque As Double = 0.8
    Shared ReadOnly FilasRpm() As Double = {0, 500, 1000, 1500, 2000, 2500, 3000, 4000, 5000, 6000, 7000}

    Public ReadOnly RpmRalenti As Integer
    Public Modo As Byte = 1                        ' petrol at power-on
    Public Excluidos As Byte = 0
    Public MinutosGas As Long, MinutosNafta As Long          ' as read from permanent memory
    Private SegundosGas As Double, SegundosNafta As Double   ' run since power-on

    Private Reloj As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
    Private Ultimo As Double
    Private Tiempo As Double
    Private Azar As New Random()
    Private Correccion As Double = 1              ' car unit's short-term trim
    Private Escape(CInt(Retardo / Paso) - 1) As Double   ' mixture on its way to the sensor
    Private PosEscape As Integer
    Private Sonda1 As Double = 1, Sonda2 As Double = 1      ' lambda seen by each sensor (as 1/lambda)

    Public Sub New(ByVal Rpm As Integer)
        RpmRalenti = Math.Max(0, Rpm)
        For i As Integer = 0 To Escape.Length - 1
            Escape(i) = 1
        Next
    End Sub

    Public Sub Tarea(ByVal NuevoModo As Byte, ByVal NuevosExcluidos As Byte)
        Avanzo()
        Modo = NuevoModo And &H1F
        Excluidos = NuevosExcluidos
    End Sub

    Private Function EnGas() As Boolean
        Return Modo = 6 OrElse Modo = 7
    End Function

    Private Function GasEnCilindro(ByVal i As Integer) As Boolean
        Return EnGas() AndAlso (Excluidos And (&H10 << i)) = 0
    End Function

    Public Function MinutosGasTotal() As Long
        Return MinutosGas + CLng(Math.Floor(SegundosGas / 60))
    End Function

    Public Function MinutosNaftaTotal() As Long
        Return MinutosNafta + CLng(Math.Floor(SegundosNafta / 60))
    End Function

    Private Function Rpm() As Double
        If RpmRalenti = 0 Then Return 0
        Return RpmRalenti + 6 * Math.Sin(2 * Math.PI * Tiempo / 1.3) + (Azar.NextDouble() - 0.5) * 6
    End Function

    ' Petrol pulse the car's unit needs at this speed with the mixture right, ms.
    Private Function PulsoBase(ByVal r As Double) As Double
        Return 2.2 + r / 1000
    End Function

    ' Map cell at this petrol pulse and rpm, interpolated, as a fraction (map holds percent).
    ' Cell 10 * c + r: column c = 1..19 is a petrol pulse of c + 1 ms, row r = 1..10 is FilasRpm(r).
    Private Function FactorMapa(ByVal PulsoMs As Double, ByVal r As Double) As Double
        Dim x As Double = Math.Min(Math.Max(PulsoMs - 1, 1), 19)
        Dim c0 As Integer = Math.Min(CInt(Math.Floor(x)), 18)
        Dim fx As Double = x - c0
        Dim y As Double = Math.Min(Math.Max(r, 500), 7000)
        Dim r0 As Integer = 1
        While r0 < 9 AndAlso y > FilasRpm(r0 + 1)
            r0 += 1
        End While
        Dim fy As Double = (y - FilasRpm(r0)) / (FilasRpm(r0 + 1) - FilasRpm(r0))
        Dim m() As Byte = Equipo.Mapa
        Dim v As Double = (m(10 * c0 + r0) * (1 - fx) + m(10 * (c0 + 1) + r0) * fx) * (1 - fy) +
                          (m(10 * c0 + r0 + 1) * (1 - fx) + m(10 * (c0 + 1) + r0 + 1) * fx) * fy
        Return v / 100
    End Function

    ' Runs the model up to now. Long gaps still count on the clocks but only their last 30 s are
    ' simulated, which is plenty for the loop to settle.
    Public Sub Avanzo()
        Dim Ahora As Double = Reloj.Elapsed.TotalSeconds
        Dim dt As Double = Ahora - Ultimo
        Ultimo = Ahora
        If RpmRalenti = 0 Then Return
        If EnGas() Then SegundosGas += dt Else SegundosNafta += dt
        Dim Pasos As Integer = CInt(Math.Min(dt, 30) / Paso)
        For k As Integer = 1 To Pasos
            Tiempo += Paso
            Dim r As Double = Rpm()
            Dim Base As Double = PulsoBase(r)
            Dim Pulso As Double = Base * Correccion
            Dim Gas As Double = FactorMapa(Pulso, r) / FactorGas
            ' Richness (1/lambda) of the four cylinders together.
            Dim Riqueza As Double = 0
            For i As Integer = 0 To 3
                Riqueza += If(GasEnCilindro(i), Correccion * Gas, Correccion) / 4
            Next
            Dim Llega As Double = Escape(PosEscape)
            Escape(PosEscape) = Riqueza
            PosEscape = (PosEscape + 1) Mod Escape.Length
            Sonda1 += (Llega - Sonda1) * Paso / TauSonda1
            Sonda2 += (Llega - Sonda2) * Paso / TauSonda2
            ' The car's unit trims on its own sensor, bank 1.
            If Sonda1 > 1 Then Correccion -= RampaCorreccion * Paso Else Correccion += RampaCorreccion * Paso
            Correccion = Math.Min(Math.Max(Correccion, 0.75), 1.25)
        Next
    End Sub

    ' Volts of the sensor type set in configuration 23: 2 is a 0-5 V sensor read linearly around
    ' its 2.55 V midpoint, anything else a 0-1 V sensor switching at 0.45 V. Rich reads high.
    Private Shared Function Voltios(ByVal Riqueza As Double) As Double
        If Equipo.Configuracion(23) = 2 Then
            Return Math.Min(Math.Max(2.55 + 12 * (Riqueza - 1), 0.2), 4.8)
        End If
        Return 0.45 + 0.4 * Math.Tanh(60 * (Riqueza - 1))
    End Function

    ' Inverse of the screens' temperature curve (NTC: a lower code is hotter).
    Private Shared Function CodigoTemperatura(ByVal t As Double) As Byte
        If t > 86 Then Return CByte(Math.Max(0, Math.Min(21, Math.Round((137 - t) * 59 / 137))))
        If t >= 55 Then Return CByte(Math.Round(108 - t))
        Return CByte(Math.Max(54, Math.Min(255, Math.Round((76 - t) * 189 / 76))))
    End Function

    Private Shared Function Acoto(ByVal v As Double) As Byte
        Return CByte(Math.Max(0, Math.Min(255, Math.Round(v))))
    End Function

    ' Two bytes weighted as the screens read them: high * 255 + low.
    Private Shared Sub PongoDoble(ByVal b() As Byte, ByVal p As Integer, ByVal v As Double)
        Dim n As Integer = CInt(Math.Max(0, Math.Min(255 * 255 + 254, Math.Round(v))))
        b(p) = CByte(n \ 255)
        b(p + 1) = CByte(n Mod 255)
    End Sub

    ' The 32 live bytes at offsets 1-32 (element 0 unused).
    Public Function Lecturas() As Byte()
        Avanzo()
        Dim cfg() As Byte = Equipo.Configuracion
        Dim b(32) As Byte
        Dim Marcha As Boolean = RpmRalenti > 0
        Dim r As Double = Rpm()
        Dim EscalaNueva As Boolean = (cfg(61) And &H2) <> 0

        PongoDoble(b, 1, r)
        b(3) = CodigoTemperatura(If(Marcha, TempGas, TempAmbiente))
        b(4) = CodigoTemperatura(If(Marcha, TempReductor, TempAmbiente))

        Dim CilindrosGas As Integer = 0
        For i As Integer = 0 To 3
            If GasEnCilindro(i) Then CilindrosGas += 1
        Next
        Dim Presion As Double = If(Marcha, PresionReductor - CaidaPresionGas * CilindrosGas / 4, 0)
        Dim Map As Double = If(Marcha, MapRalenti + 0.01 * Math.Sin(2 * Math.PI * Tiempo / 1.3), Atmosfera)
        b(5) = Acoto(If(EscalaNueva, Presion / 0.02, Presion * 100 / 1.67))
        b(6) = Acoto(If(EscalaNueva, Map / 0.02, (Map - 0.1) * 100))

        If Marcha Then
            b(7) = Acoto(Voltios(Sonda1) / 0.0196)
            If (cfg(25) And &H1) <> 0 Then b(8) = Acoto(Voltios(Sonda2) / 0.0196)
        End If

        Select Case cfg(17)
            Case 1 : b(9) = Acoto(200 * (1 - NivelTanque))       ' lower reading = fuller
            Case 2 : b(9) = Acoto(200 * NivelTanque)
        End Select
        b(10) = Modo
        b(11) = 128
        b(12) = 128

        If Marcha Then
            Dim Pulso As Double = PulsoBase(r) * Correccion
            Dim PulsoGas As Double = Pulso * FactorMapa(Pulso, r)
            Dim Nafta() As Integer = {13, 17, 19, 21}
            Dim Gas() As Integer = {15, 23, 25, 27}
            For i As Integer = 0 To 3
                PongoDoble(b, Nafta(i), Pulso * 125)
                If GasEnCilindro(i) Then PongoDoble(b, Gas(i), PulsoGas * 125)
            Next
            b(29) = &H1
            If b(4) <= cfg(13) AndAlso b(5) >= cfg(12) Then b(29) = b(29) Or &H10
        End If
        b(30) = Excluidos
        Return b
    End Function
End Class
