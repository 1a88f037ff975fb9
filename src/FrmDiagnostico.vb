'Descripcion: FORMULARIO DE DIAGNOSTICO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDiagnostico
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in this class bind to these controls with Handles clauses,
    ''' and Friend makes them reachable from other code in the same assembly. Each field stays
    ''' Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents LblEstadoIny3 As System.Windows.Forms.Label
    Friend WithEvents LblEstadoIny4 As System.Windows.Forms.Label
    Friend WithEvents TLPInyectoresGas As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblExcluirPulsoN As System.Windows.Forms.Label
    Friend WithEvents LblExcluirInyectorN As System.Windows.Forms.Label
    Friend WithEvents LblExcluir As System.Windows.Forms.Label
    Friend WithEvents LblExcluirInyectorAN As System.Windows.Forms.Label
    Friend WithEvents LblExcluirInyectorBN As System.Windows.Forms.Label
    Friend WithEvents LblExcluirInyectorCN As System.Windows.Forms.Label
    Friend WithEvents LblInyA As System.Windows.Forms.Label
    Friend WithEvents LblInyB As System.Windows.Forms.Label
    Friend WithEvents LblInyC As System.Windows.Forms.Label
    Friend WithEvents LblInyD As System.Windows.Forms.Label
    Friend WithEvents LblExcluirInyectorDN As System.Windows.Forms.Label
    ''' <summary>
    ''' There are four exclusion buttons, A through D, each with its own label (LblInyA to LblInyD
    ''' and LblExcluirInyectorAN to DN), all declared inside the same gas-injector block.
    ''' </summary>
    Friend WithEvents BtnExcluirA As System.Windows.Forms.Button
    Friend WithEvents BtnExcluirB As System.Windows.Forms.Button
    Friend WithEvents BtnExcluirC As System.Windows.Forms.Button
    Friend WithEvents BtnExcluirD As System.Windows.Forms.Button
    Friend WithEvents TLPSensores As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblSensoresTempRedN As System.Windows.Forms.Label
    Friend WithEvents LblSensoresLambda1N As System.Windows.Forms.Label
    Friend WithEvents LblSensoresLambda2N As System.Windows.Forms.Label
    Friend WithEvents LblSensoresTempGasN As System.Windows.Forms.Label
    ''' <summary>
    ''' Each sensor reading has a pair of panels, a base panel and an inner panel. The pairs are
    ''' Lambda1, TempRed, TempGas and Lambda2.
    ''' </summary>
    Friend WithEvents PnlBaseLambda1 As System.Windows.Forms.Panel
    Friend WithEvents PnlLambda1 As System.Windows.Forms.Panel
    Friend WithEvents TBAverias As System.Windows.Forms.TextBox
    Friend WithEvents PnlBaseTempRed As System.Windows.Forms.Panel
    Friend WithEvents PnlTempRed As System.Windows.Forms.Panel
    Friend WithEvents PnlBaseTempGas As System.Windows.Forms.Panel
    Friend WithEvents PnlTempGas As System.Windows.Forms.Panel
    Friend WithEvents PnlBaseLambda2 As System.Windows.Forms.Panel
    Friend WithEvents PnlLambda2 As System.Windows.Forms.Panel
    Friend WithEvents TLPDatos As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents LblGrpAverias As System.Windows.Forms.Label
    Friend WithEvents LblGrpInyectoresDeNafta As System.Windows.Forms.Label
    Friend WithEvents LblGrpExcluirInyectoresDeGas As System.Windows.Forms.Label
    Friend WithEvents LblGrpSensores As System.Windows.Forms.Label
    Friend WithEvents LblGrpNroDeSerie As System.Windows.Forms.Label
    Friend WithEvents LblGrpTiempo As System.Windows.Forms.Label
    Friend WithEvents LbL12VIny As System.Windows.Forms.Label
    Friend WithEvents LblCutOff As System.Windows.Forms.Label
    Friend WithEvents LblCond As System.Windows.Forms.Label
    Friend WithEvents GrpDatos As System.Windows.Forms.GroupBox
    Friend WithEvents LblGrpDatos As System.Windows.Forms.Label
    Friend WithEvents TLPDiagnosticoYDatos As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblIndicadores As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblInyeccionContinua As System.Windows.Forms.Label
    Friend WithEvents TBNroDeSerie As System.Windows.Forms.TextBox
    Friend WithEvents TBTiempoANafta As System.Windows.Forms.TextBox
    Friend WithEvents TBTiempoAGas As System.Windows.Forms.TextBox

#Region " DECLARACIONES GENERALES "

#Region " DECLARACIONES PRIVADAS "

    ''' <summary>
    ''' It is Public, so code outside the form can reach it. Dispose below releases only components
    ''' and the base form, not this stream.
    ''' </summary>
    Public ArchivoCAP As System.IO.FileStream 'Archivo para la capturas
    ''' <summary>
    ''' It is an Integer because capture positions run up to 65549, which is past the 32767 limit of
    ''' Short.
    ''' </summary>
    Dim IndiceArray As Integer              'Indice que se usa para llenar el array de captura
    ''' <summary>
    ''' Room for every record that starts below 65535: the last starts at 65520 and ends at 65549.
    ''' </summary>
    Private ArrayCaptura(65549) As Byte     'Array donde se cargan los datos para la captura
    ''' <summary>
    ''' VB array bounds give the upper index, so this array holds three bytes, indexed 0 to 2.
    ''' </summary>
    Private CheckSum(2) As Byte             'Array donde se almacena el checksum
    ''' <summary>
    ''' As a Byte flag it holds values from 0 to 255. It starts at 0, and Blinking and Intentos
    ''' below also default to 0.
    ''' </summary>
    Private AveriasRefrescadas As Byte = 0  'Bandera de refresco de botón averías
    Private Blinking As Byte                'Bandera de Blinking
    ''' <summary>
    ''' Intentos is a Byte, so under VB's default overflow checking, incrementing it past 255 raises
    ''' OverflowException. The same applies to the injector counters.
    ''' </summary>
    Private Intentos As Byte                'Intentos de envio del arranque al micro
    'Contador de I+S de inyectores
    Dim CountIny1 As Byte = 0
    ''' <summary>
    ''' There is one Byte counter per injector, numbered 1 to 4 and each starting at 0. Incrementing
    ''' any of them past 255 overflows, just like Intentos.
    ''' </summary>
    Dim CountIny2 As Byte = 0
    Dim CountIny3 As Byte = 0
    Dim CountIny4 As Byte = 0
    ''' <summary>
    ''' Both flags start as False, so capture is off and the form counts as not loaded until other
    ''' code sets them.
    ''' </summary>
    Private CapturaHabilitada As Boolean = False    'Bandera de captura habilitada
    Private FormDiagnosticoCargado As Boolean = False    'Bandera de Fomulario cargado

#Region " CONSTANTES "

    'Constantes para detección de Averías
    Private Const AvEeprom As String = "Falla en la memoria de configuración interna # "
    ''' <summary>
    ''' AvEeprom, AvEsp and AvEV end in "# ", so a number concatenated after them reads as a
    ''' reference like "# 3".
    ''' </summary>
    Private Const AvEsp As String = "Falla de funcionamiento interno # "
    Private Const AvCambioSeq_ArranqueCaliente As String = _
    "No es posible configurar Arranque en Caliente sin antes tener habilitada la opción Cambio Secuencial."
    Private Const AvCambioSeq_RalentiRetornoANafta As String = _
    "No es posible configurar Retorno a Nafta en Ralentí sin antes tener habilitada la opción Cambio Secuencial."
    Private Const AvCambioSeq_AltaAporteNafta As String = _
    "No es posible configurar Aporte de Nafta en Alta sin antes tener habilitada la opción Cambio Secuencial."
    Private Const AvCambioSeq_RalentiANafta As String = _
    "No es posible configurar Nafta en Ralentí sin antes tener habilitada la opción Cambio Secuencial."
    Private Const AvModo As String = "Modo de funcionamiento no válido."
    ''' <summary>
    ''' It ends with a space, so an injector identifier appended directly after it stays a separate
    ''' word.
    ''' </summary>
    Private Const AvIny As String = "Falla en el inyector "
    Private Const AvTecla As String = "Conmutador no detectado."
    Private Const AvEV As String = "Falla en la electroválvula # "
    ''' <summary>
    ''' Unlike AvIny, it has no trailing space, so text concatenated directly after it runs on
    ''' without a gap.
    ''' </summary>
    Private Const AvSensor As String = "Falla en el sensor"
    Private Const Av5 As String = "Falla 5"

#End Region

    'Timer del Formulario
    Private Timer_1_Min As Integer = 0
    ''' <summary>
    ''' Timer_1_Min is an Integer starting at 0, and BigAux is a Double.
    ''' </summary>
    Private BigAux As Double

#End Region

#End Region

    ''' <summary>
    ''' InitializeComponent must come first. Any constructor code placed after it can use the
    ''' controls, but before this call every control field is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs even if disposing the component
        ' container throws.
        Try
            ' The container is released only on explicit disposal (disposing True). It can be
            ' Nothing when no designer components needed a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its own window and child controls here, on both disposing
            ' paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
