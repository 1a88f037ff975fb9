Imports System.Reflection
Imports NovaForms = Nova.My.MyProject

''' <summary>
''' Runs the program as its own start does (My.MyApplication.Main), on a thread of its own, and
''' lets a test act on its forms there. The forms are the program's default instances, which
''' belong to that thread, so every look at them goes through Ejecutar.
''' </summary>
Public Class Programa
    Implements IDisposable

    Private ReadOnly Hilo As Thread
    Private Puente As Control
    Private ReadOnly Listo As New ManualResetEvent(False)

    Public Sub New()
        Dim falla As Exception = Nothing
        Hilo = New Thread(Sub()
                              Try
                                  Puente = New Control()
                                  Dim h = Puente.Handle
                              Catch ex As Exception
                                  falla = ex
                                  Return
                              Finally
                                  Listo.Set()
                              End Try
                              Nova.My.MyApplication.Main(New String() {})
                          End Sub)
        Hilo.SetApartmentState(ApartmentState.STA)
        Hilo.IsBackground = True
        Hilo.Start()
        Listo.WaitOne()
        If falla IsNot Nothing Then Throw falla
    End Sub

    ''' <summary>The program's forms, for use inside Ejecutar.</summary>
    Friend Shared ReadOnly Property Forms As NovaForms.MyForms
        Get
            Return NovaForms.Forms
        End Get
    End Property

    ''' <summary>Runs f on the program's thread and returns its result; throws once the program has ended.</summary>
    Public Function Ejecutar(Of T)(f As Func(Of T)) As T
        Dim r = Puente.BeginInvoke(f)
        Do Until r.AsyncWaitHandle.WaitOne(200)
            If Not Hilo.IsAlive Then Throw New InvalidOperationException("El programa terminó")
        Loop
        Return CType(Puente.EndInvoke(r), T)
    End Function

    Public Sub Hacer(a As Action)
        Ejecutar(Function()
                     a()
                     Return True
                 End Function)
    End Sub

    ''' <summary>Starts an action that may open a modal dialog, without waiting for it.</summary>
    Public Sub Lanzar(a As Action)
        Puente.BeginInvoke(a)
    End Sub

    ''' <summary>Waits until cond holds; with oTermine, the program's end also ends the wait.</summary>
    Public Sub Esperar(cond As Func(Of Boolean), que As String, Optional segundos As Integer = 60, Optional oTermine As Boolean = False)
        Dim fin = DateTime.Now.AddSeconds(segundos)
        Do
            Try
                If Ejecutar(cond) Then Return
            Catch ex As InvalidOperationException When oTermine AndAlso Not Hilo.IsAlive
                Return
            End Try
            Thread.Sleep(200)
        Loop While DateTime.Now < fin
        Throw New TimeoutException("Esperando: " & que)
    End Sub

    ''' <summary>Waits for the program's message box and returns its text.</summary>
    Public Function Mensaje(Optional segundos As Integer = 60) As String
        Dim texto As String = Nothing
        Esperar(Function()
                    Dim m = Forms.FrmMsg
                    If m.Visible AndAlso m.Modal Then texto = m.Label1.Text
                    Return texto IsNot Nothing
                End Function, "un mensaje", segundos)
        Return texto
    End Function

    ''' <summary>Answers the message box: Aceptar (Enter) or Cancelar (Esc), and waits for it to close.</summary>
    Public Sub Responder(aceptar As Boolean)
        Hacer(Sub() Tecla(Forms.FrmMsg.BtnAceptar, If(aceptar, Keys.Enter, Keys.Escape)))
        ' Mono hides the box while its modal loop still runs: wait until ShowDialog has returned.
        Esperar(Function() Not Forms.FrmMsg.Visible AndAlso Not Forms.FrmMsg.Modal, "que se cierre el mensaje", oTermine:=True)
    End Sub

    ''' <summary>Answers the open or save file dialog with a path, as a user types it and presses Open or Save.</summary>
    Public Sub Archivo(ruta As String)
        Dim dialogo As Form = Nothing
        Esperar(Function()
                    dialogo = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = "DialogForm")
                    Return dialogo IsNot Nothing
                End Function, "el diálogo de archivo")
        Hacer(Sub()
                  Dim fd = dialogo.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialogo)
                  Dim campo = Function(n As String) fd.GetType().BaseType.GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fd)
                  CType(campo("fileNameComboBox"), ComboBox).Text = ruta
                  CType(campo("openSaveButton"), Button).PerformClick()
              End Sub)
    End Sub

    ''' <summary>True once the program has ended, as after Salir.</summary>
    Public Function Termino(Optional segundos As Integer = 30) As Boolean
        Return Hilo.Join(segundos * 1000)
    End Function

    ''' <summary>The key a user presses on a control, as its KeyDown handlers receive it.</summary>
    Public Shared Sub Tecla(c As Control, k As Keys)
        Dispara(c, "OnKeyDown", New KeyEventArgs(k))
    End Sub

    ''' <summary>A press of the mouse on a control, for handlers of MouseDown.</summary>
    Public Shared Sub Apretar(c As Control)
        Dispara(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
    End Sub

    Private Shared Sub Dispara(c As Control, metodo As String, e As EventArgs)
        GetType(Control).GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Hilo.IsAlive Then Return
        Try
            Hacer(Sub()
                      Try
                          Forms.FrmPrincipal.ComA.Puerto.Close()
                      Catch
                      End Try
                      Application.ExitThread()
                  End Sub)
        Catch
        End Try
        Hilo.Join(10000)
    End Sub
End Class
