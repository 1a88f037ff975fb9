Imports System.Diagnostics

''' <summary>
''' The unit's stand-in (stubs/Equipo) behind a pseudo-terminal on /dev/ttyUSB0, started as the
''' start script starts it. Its memory file lives in a temporary folder, so every test begins
''' with a fresh unit unless it hands on the file of another.
''' </summary>
Public Class Equipo
    Implements IDisposable

    Public Const Enlace As String = "/dev/ttyUSB0"
    Public ReadOnly Memoria As String
    Private Socat As Process

    Public Sub New(Optional rpm As Integer = 800, Optional memoria As String = Nothing)
        Me.Memoria = If(memoria, Path.Combine(Path.GetTempPath(), "equipo-" & Guid.NewGuid().ToString("N") & ".bin"))
        Encender(rpm)
    End Sub

    ''' <summary>The repository's root, above tests/Nova.Tests/bin/Debug/net48.</summary>
    Public Shared ReadOnly Property Raiz As String
        Get
            Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Equipo).Assembly.Location), "..", "..", "..", "..", ".."))
        End Get
    End Property

    Public Sub Encender(rpm As Integer)
        Dim exe = Path.Combine(Raiz, "stubs", "Equipo", "bin", "Release", "net48", "Equipo.exe")
        Dim info As New ProcessStartInfo("socat", String.Format("PTY,link={0},raw,echo=0 EXEC:""mono {1} {2} {3}""", Enlace, exe, Memoria, rpm))
        info.UseShellExecute = False
        Socat = Process.Start(info)
        Dim fin = DateTime.Now.AddSeconds(20)
        Do Until File.Exists(Enlace)
            If DateTime.Now > fin Then Throw New TimeoutException("El equipo no arrancó")
            Thread.Sleep(100)
        Loop
        Thread.Sleep(500)
    End Sub

    ''' <summary>A unit whose memory file holds what cambio sets in it: it starts once to make the file, then again on it.</summary>
    Public Shared Function Con(rpm As Integer, cambio As Action(Of Byte())) As Equipo
        Dim e As New Equipo(rpm)
        Dim fin = DateTime.Now.AddSeconds(20)
        Do Until File.Exists(e.Memoria) OrElse DateTime.Now > fin
            Thread.Sleep(100)
        Loop
        e.Apagar()
        Dim m = File.ReadAllBytes(e.Memoria)
        cambio(m)
        File.WriteAllBytes(e.Memoria, m)
        e.Encender(rpm)
        Return e
    End Function

    ''' <summary>Power-off: what the unit was not told to write is lost.</summary>
    Public Sub Apagar()
        If Socat Is Nothing Then Return
        If Not Socat.HasExited Then Process.Start("kill", "-TERM " & Socat.Id).WaitForExit()
        Socat.WaitForExit()
        Socat = Nothing
        Dim fin = DateTime.Now.AddSeconds(10)
        Do While File.Exists(Enlace) AndAlso DateTime.Now < fin
            Thread.Sleep(100)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Apagar()
    End Sub
End Class
