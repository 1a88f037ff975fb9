Partial Class FrmDiagnostico
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDiagnostico))
        Me.TLPMostrar = New System.Windows.Forms.TableLayoutPanel()
        Me.LblOx2 = New System.Windows.Forms.Label()
        Me.LblLambda2N = New System.Windows.Forms.Label()
        Me.LblMAP = New System.Windows.Forms.Label()
        Me.LblMAPN = New System.Windows.Forms.Label()
        Me.LblInyNafta = New System.Windows.Forms.Label()
        Me.LblPulsoNaftaN = New System.Windows.Forms.Label()
        Me.LblOx1 = New System.Windows.Forms.Label()
        Me.LblLambda1N = New System.Windows.Forms.Label()
        Me.LblPress = New System.Windows.Forms.Label()
        Me.LblPresGasN = New System.Windows.Forms.Label()
        Me.LblInyGas = New System.Windows.Forms.Label()
        Me.LblPulsoGasN = New System.Windows.Forms.Label()
        Me.LblRPM = New System.Windows.Forms.Label()
        Me.LblRpmN = New System.Windows.Forms.Label()
        Me.LblOBDNombre = New System.Windows.Forms.Label()
        Me.LblOBD = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.LblTempRedN = New System.Windows.Forms.Label()
        Me.LblTempGasN = New System.Windows.Forms.Label()
        Me.LblTempRed = New System.Windows.Forms.Label()
        Me.LblTempGas = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GrBTecla = New System.Windows.Forms.GroupBox()
        Me.PBGas = New System.Windows.Forms.PictureBox()
        Me.PB4_4 = New System.Windows.Forms.PictureBox()
        Me.PBNafta = New System.Windows.Forms.PictureBox()
        Me.BtnTecla = New System.Windows.Forms.Button()
        Me.PB3_4 = New System.Windows.Forms.PictureBox()
        Me.PBRes = New System.Windows.Forms.PictureBox()
        Me.PB2_4 = New System.Windows.Forms.PictureBox()
        Me.PB1_4 = New System.Windows.Forms.PictureBox()
        Me.TLPPagina = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPCentral = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPAveriasYDiagnostico = New System.Windows.Forms.TableLayoutPanel()
        Me.GrpDatos = New System.Windows.Forms.GroupBox()
        Me.LblGrpDatos = New System.Windows.Forms.Label()
        Me.TLPDiagnosticoYDatos = New System.Windows.Forms.TableLayoutPanel()
        Me.LblIndicadores = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LbL12VIny = New System.Windows.Forms.Label()
        Me.LblCond = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnInicioCapt = New System.Windows.Forms.Button()
        Me.BtnFinCapt = New System.Windows.Forms.Button()
        Me.CkBHabilitarCaptura = New System.Windows.Forms.CheckBox()
        Me.CkBHabilitarDiagnostico = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.LblInyeccionContinua = New System.Windows.Forms.Label()
        Me.LblCutOff = New System.Windows.Forms.Label()
        Me.GrBMotor = New System.Windows.Forms.GroupBox()
        Me.LblGrpAverias = New System.Windows.Forms.Label()
        Me.TBAverias = New System.Windows.Forms.TextBox()
        Me.TLPInyectores = New System.Windows.Forms.TableLayoutPanel()
        Me.GrpExcluirInyectoresGAs = New System.Windows.Forms.GroupBox()
        Me.LblGrpExcluirInyectoresDeGas = New System.Windows.Forms.Label()
        Me.TLPInyectoresGas = New System.Windows.Forms.TableLayoutPanel()
        Me.LblExcluirPulsoN = New System.Windows.Forms.Label()
        Me.LblExcluirInyectorN = New System.Windows.Forms.Label()
        Me.LblExcluir = New System.Windows.Forms.Label()
        Me.LblExcluirInyectorAN = New System.Windows.Forms.Label()
        Me.LblExcluirInyectorBN = New System.Windows.Forms.Label()
        Me.LblExcluirInyectorCN = New System.Windows.Forms.Label()
        Me.LblInyA = New System.Windows.Forms.Label()
        Me.LblInyB = New System.Windows.Forms.Label()
        Me.LblInyC = New System.Windows.Forms.Label()
        Me.LblInyD = New System.Windows.Forms.Label()
        Me.LblExcluirInyectorDN = New System.Windows.Forms.Label()
        Me.BtnExcluirA = New System.Windows.Forms.Button()
        Me.BtnExcluirB = New System.Windows.Forms.Button()
        Me.BtnExcluirC = New System.Windows.Forms.Button()
        Me.BtnExcluirD = New System.Windows.Forms.Button()
        Me.GrpInyectoresDeNafta = New System.Windows.Forms.GroupBox()
        Me.LblGrpInyectoresDeNafta = New System.Windows.Forms.Label()
        Me.TLPInyectoresNafta = New System.Windows.Forms.TableLayoutPanel()
        Me.LblIny4 = New System.Windows.Forms.Label()
        Me.LblInyectoresDeNaftaInyector4N = New System.Windows.Forms.Label()
        Me.LblInyectoresNaftaPulsoN = New System.Windows.Forms.Label()
        Me.LblInyectoresDeNaftaInyectorN = New System.Windows.Forms.Label()
        Me.LblInyectoresEstadoN = New System.Windows.Forms.Label()
        Me.LblInyectoresDeNaftaInyector1N = New System.Windows.Forms.Label()
        Me.LblInyectoresDeNaftaInyector2N = New System.Windows.Forms.Label()
        Me.LblInyectoresDeNaftaInyector3N = New System.Windows.Forms.Label()
        Me.LblIny1 = New System.Windows.Forms.Label()
        Me.LblEstadoIny1 = New System.Windows.Forms.Label()
        Me.LblIny2 = New System.Windows.Forms.Label()
        Me.LblEstadoIny2 = New System.Windows.Forms.Label()
        Me.LblIny3 = New System.Windows.Forms.Label()
        Me.LblEstadoIny3 = New System.Windows.Forms.Label()
        Me.LblEstadoIny4 = New System.Windows.Forms.Label()
        Me.TLPSensoresYDatos = New System.Windows.Forms.TableLayoutPanel()
        Me.GrpSensores = New System.Windows.Forms.GroupBox()
        Me.LblGrpSensores = New System.Windows.Forms.Label()
        Me.TLPSensores = New System.Windows.Forms.TableLayoutPanel()
        Me.LblSensoresTempGasN = New System.Windows.Forms.Label()
        Me.PnlBaseTempGas = New System.Windows.Forms.Panel()
        Me.PnlTempGas = New System.Windows.Forms.Panel()
        Me.LblSensoresLambda1N = New System.Windows.Forms.Label()
        Me.LblSensoresLambda2N = New System.Windows.Forms.Label()
        Me.PnlBaseLambda1 = New System.Windows.Forms.Panel()
        Me.PnlLambda1 = New System.Windows.Forms.Panel()
        Me.PnlBaseLambda2 = New System.Windows.Forms.Panel()
        Me.PnlLambda2 = New System.Windows.Forms.Panel()
        Me.LblSensoresTempRedN = New System.Windows.Forms.Label()
        Me.PnlBaseTempRed = New System.Windows.Forms.Panel()
        Me.PnlTempRed = New System.Windows.Forms.Panel()
        Me.TLPDatos = New System.Windows.Forms.TableLayoutPanel()
        Me.GrpTiempo = New System.Windows.Forms.GroupBox()
        Me.LblGrpTiempo = New System.Windows.Forms.Label()
        Me.TLPTiempo = New System.Windows.Forms.TableLayoutPanel()
        Me.LblTiempoANaftaN = New System.Windows.Forms.Label()
        Me.LblTiempoAGasN = New System.Windows.Forms.Label()
        Me.TBTiempoAGas = New System.Windows.Forms.TextBox()
        Me.TBTiempoANafta = New System.Windows.Forms.TextBox()
        Me.GrpNroDeSerie = New System.Windows.Forms.GroupBox()
        Me.TBNroDeSerie = New System.Windows.Forms.TextBox()
        Me.LblGrpNroDeSerie = New System.Windows.Forms.Label()
        Me.TLPBotones = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnBorrar = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TLPMostrar.SuspendLayout()
        Me.GrBTecla.SuspendLayout()
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPPagina.SuspendLayout()
        Me.TLPCentral.SuspendLayout()
        Me.TLPAveriasYDiagnostico.SuspendLayout()
        Me.GrpDatos.SuspendLayout()
        Me.TLPDiagnosticoYDatos.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GrBMotor.SuspendLayout()
        Me.TLPInyectores.SuspendLayout()
        Me.GrpExcluirInyectoresGAs.SuspendLayout()
        Me.TLPInyectoresGas.SuspendLayout()
        Me.GrpInyectoresDeNafta.SuspendLayout()
        Me.TLPInyectoresNafta.SuspendLayout()
        Me.TLPSensoresYDatos.SuspendLayout()
        Me.GrpSensores.SuspendLayout()
        Me.TLPSensores.SuspendLayout()
        Me.PnlBaseTempGas.SuspendLayout()
        Me.PnlBaseLambda1.SuspendLayout()
        Me.PnlBaseLambda2.SuspendLayout()
        Me.PnlBaseTempRed.SuspendLayout()
        Me.TLPDatos.SuspendLayout()
        Me.GrpTiempo.SuspendLayout()
        Me.TLPTiempo.SuspendLayout()
        Me.GrpNroDeSerie.SuspendLayout()
        Me.TLPBotones.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLPMostrar
        '
        Me.TLPMostrar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPMostrar.ColumnCount = 8
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.42748!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.201166!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.45263!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.226313!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.40233!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.176021!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.07935!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.034714!))
        Me.TLPMostrar.Controls.Add(Me.LblOx2, 7, 1)
        Me.TLPMostrar.Controls.Add(Me.LblLambda2N, 6, 1)
        Me.TLPMostrar.Controls.Add(Me.LblMAP, 5, 1)
        Me.TLPMostrar.Controls.Add(Me.LblMAPN, 4, 1)
        Me.TLPMostrar.Controls.Add(Me.LblInyNafta, 3, 1)
        Me.TLPMostrar.Controls.Add(Me.LblPulsoNaftaN, 2, 1)
        Me.TLPMostrar.Controls.Add(Me.LblOx1, 7, 0)
        Me.TLPMostrar.Controls.Add(Me.LblLambda1N, 6, 0)
        Me.TLPMostrar.Controls.Add(Me.LblPress, 5, 0)
        Me.TLPMostrar.Controls.Add(Me.LblPresGasN, 4, 0)
        Me.TLPMostrar.Controls.Add(Me.LblInyGas, 3, 0)
        Me.TLPMostrar.Controls.Add(Me.LblPulsoGasN, 2, 0)
        Me.TLPMostrar.Controls.Add(Me.LblRPM, 1, 0)
        Me.TLPMostrar.Controls.Add(Me.LblRpmN, 0, 0)
        Me.TLPMostrar.Controls.Add(Me.LblOBDNombre, 6, 2)
        Me.TLPMostrar.Controls.Add(Me.LblOBD, 7, 2)
        Me.TLPMostrar.Controls.Add(Me.LblStatus, 3, 2)
        Me.TLPMostrar.Controls.Add(Me.LblTempRedN, 0, 1)
        Me.TLPMostrar.Controls.Add(Me.LblTempGasN, 0, 2)
        Me.TLPMostrar.Controls.Add(Me.LblTempRed, 1, 1)
        Me.TLPMostrar.Controls.Add(Me.LblTempGas, 1, 2)
        Me.TLPMostrar.Location = New System.Drawing.Point(111, 468)
        Me.TLPMostrar.Name = "TLPMostrar"
        Me.TLPMostrar.RowCount = 3
        Me.TLPMostrar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPMostrar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPMostrar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPMostrar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPMostrar.Size = New System.Drawing.Size(672, 91)
        Me.TLPMostrar.TabIndex = 8
        '
        'LblOx2
        '
        Me.LblOx2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblOx2.BackColor = System.Drawing.Color.Green
        Me.LblOx2.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOx2.ForeColor = System.Drawing.Color.Black
        Me.LblOx2.Location = New System.Drawing.Point(627, 30)
        Me.LblOx2.Name = "LblOx2"
        Me.LblOx2.Size = New System.Drawing.Size(42, 30)
        Me.LblOx2.TabIndex = 26
        Me.LblOx2.Text = "0,00"
        Me.LblOx2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblLambda2N
        '
        Me.LblLambda2N.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLambda2N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda2N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda2N.Location = New System.Drawing.Point(519, 30)
        Me.LblLambda2N.Name = "LblLambda2N"
        Me.LblLambda2N.Size = New System.Drawing.Size(102, 30)
        Me.LblLambda2N.TabIndex = 25
        Me.LblLambda2N.Text = "Lambda 2 [V]"
        Me.LblLambda2N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMAP
        '
        Me.LblMAP.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblMAP.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAP.Location = New System.Drawing.Point(471, 30)
        Me.LblMAP.Name = "LblMAP"
        Me.LblMAP.Size = New System.Drawing.Size(42, 30)
        Me.LblMAP.TabIndex = 24
        Me.LblMAP.Text = "2,00"
        Me.LblMAP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMAPN
        '
        Me.LblMAPN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblMAPN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAPN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblMAPN.Location = New System.Drawing.Point(392, 30)
        Me.LblMAPN.Name = "LblMAPN"
        Me.LblMAPN.Size = New System.Drawing.Size(73, 30)
        Me.LblMAPN.TabIndex = 23
        Me.LblMAPN.Text = "MAP [bar]"
        Me.LblMAPN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyNafta
        '
        Me.LblInyNafta.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblInyNafta.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyNafta.Location = New System.Drawing.Point(299, 30)
        Me.LblInyNafta.Name = "LblInyNafta"
        Me.LblInyNafta.Size = New System.Drawing.Size(56, 30)
        Me.LblInyNafta.TabIndex = 22
        Me.LblInyNafta.Text = "29,99"
        Me.LblInyNafta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPulsoNaftaN
        '
        Me.LblPulsoNaftaN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblPulsoNaftaN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPulsoNaftaN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPulsoNaftaN.Location = New System.Drawing.Point(175, 30)
        Me.LblPulsoNaftaN.Name = "LblPulsoNaftaN"
        Me.LblPulsoNaftaN.Size = New System.Drawing.Size(118, 30)
        Me.LblPulsoNaftaN.TabIndex = 21
        Me.LblPulsoNaftaN.Text = "Pulso Nafta [ms]"
        Me.LblPulsoNaftaN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOx1
        '
        Me.LblOx1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblOx1.BackColor = System.Drawing.Color.Red
        Me.LblOx1.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOx1.ForeColor = System.Drawing.Color.Black
        Me.LblOx1.Location = New System.Drawing.Point(627, 0)
        Me.LblOx1.Name = "LblOx1"
        Me.LblOx1.Size = New System.Drawing.Size(42, 30)
        Me.LblOx1.TabIndex = 18
        Me.LblOx1.Text = "0,00"
        Me.LblOx1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblLambda1N
        '
        Me.LblLambda1N.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLambda1N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda1N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda1N.Location = New System.Drawing.Point(519, 0)
        Me.LblLambda1N.Name = "LblLambda1N"
        Me.LblLambda1N.Size = New System.Drawing.Size(102, 30)
        Me.LblLambda1N.TabIndex = 17
        Me.LblLambda1N.Text = "Lambda 1 [V]"
        Me.LblLambda1N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPress
        '
        Me.LblPress.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblPress.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPress.Location = New System.Drawing.Point(471, 0)
        Me.LblPress.Name = "LblPress"
        Me.LblPress.Size = New System.Drawing.Size(42, 30)
        Me.LblPress.TabIndex = 16
        Me.LblPress.Text = "2,00"
        Me.LblPress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPresGasN
        '
        Me.LblPresGasN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPresGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPresGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPresGasN.Location = New System.Drawing.Point(358, 0)
        Me.LblPresGasN.Margin = New System.Windows.Forms.Padding(0)
        Me.LblPresGasN.Name = "LblPresGasN"
        Me.LblPresGasN.Size = New System.Drawing.Size(110, 30)
        Me.LblPresGasN.TabIndex = 15
        Me.LblPresGasN.Text = "Pres. Red [bar]"
        Me.LblPresGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyGas
        '
        Me.LblInyGas.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblInyGas.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyGas.Location = New System.Drawing.Point(299, 0)
        Me.LblInyGas.Name = "LblInyGas"
        Me.LblInyGas.Size = New System.Drawing.Size(56, 30)
        Me.LblInyGas.TabIndex = 14
        Me.LblInyGas.Text = "29,99"
        Me.LblInyGas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPulsoGasN
        '
        Me.LblPulsoGasN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblPulsoGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPulsoGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPulsoGasN.Location = New System.Drawing.Point(175, 0)
        Me.LblPulsoGasN.Name = "LblPulsoGasN"
        Me.LblPulsoGasN.Size = New System.Drawing.Size(118, 30)
        Me.LblPulsoGasN.TabIndex = 13
        Me.LblPulsoGasN.Text = "Pulso Gas [ms]"
        Me.LblPulsoGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRPM
        '
        Me.LblRPM.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblRPM.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRPM.Location = New System.Drawing.Point(120, 0)
        Me.LblRPM.Name = "LblRPM"
        Me.LblRPM.Size = New System.Drawing.Size(49, 30)
        Me.LblRPM.TabIndex = 12
        Me.LblRPM.Text = "9999"
        Me.LblRPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRpmN
        '
        Me.LblRpmN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblRpmN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRpmN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblRpmN.Location = New System.Drawing.Point(3, 0)
        Me.LblRpmN.Name = "LblRpmN"
        Me.LblRpmN.Size = New System.Drawing.Size(111, 30)
        Me.LblRpmN.TabIndex = 11
        Me.LblRpmN.Text = "Vueltas [rpm]"
        Me.LblRpmN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOBDNombre
        '
        Me.LblOBDNombre.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblOBDNombre.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOBDNombre.ForeColor = System.Drawing.Color.DarkGray
        Me.LblOBDNombre.Location = New System.Drawing.Point(559, 60)
        Me.LblOBDNombre.Name = "LblOBDNombre"
        Me.LblOBDNombre.Size = New System.Drawing.Size(62, 31)
        Me.LblOBDNombre.TabIndex = 29
        Me.LblOBDNombre.Text = "OBD II"
        Me.LblOBDNombre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOBD
        '
        Me.LblOBD.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblOBD.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOBD.Location = New System.Drawing.Point(627, 60)
        Me.LblOBD.Name = "LblOBD"
        Me.LblOBD.Size = New System.Drawing.Size(42, 31)
        Me.LblOBD.TabIndex = 30
        Me.LblOBD.Text = "OFF"
        Me.LblOBD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblStatus
        '
        Me.LblStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TLPMostrar.SetColumnSpan(Me.LblStatus, 2)
        Me.LblStatus.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.Color.DarkGray
        Me.LblStatus.Location = New System.Drawing.Point(299, 60)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(166, 30)
        Me.LblStatus.TabIndex = 32
        Me.LblStatus.Text = "Status"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTempRedN
        '
        Me.LblTempRedN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTempRedN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempRedN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTempRedN.Location = New System.Drawing.Point(3, 30)
        Me.LblTempRedN.Name = "LblTempRedN"
        Me.LblTempRedN.Size = New System.Drawing.Size(111, 30)
        Me.LblTempRedN.TabIndex = 27
        Me.LblTempRedN.Text = "Temp. Red [ºC]"
        Me.LblTempRedN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTempGasN
        '
        Me.LblTempGasN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTempGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTempGasN.Location = New System.Drawing.Point(3, 62)
        Me.LblTempGasN.Name = "LblTempGasN"
        Me.LblTempGasN.Size = New System.Drawing.Size(111, 26)
        Me.LblTempGasN.TabIndex = 19
        Me.LblTempGasN.Text = "Temp. Gas [ºC]"
        Me.LblTempGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTempRed
        '
        Me.LblTempRed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblTempRed.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempRed.Location = New System.Drawing.Point(120, 30)
        Me.LblTempRed.Name = "LblTempRed"
        Me.LblTempRed.Size = New System.Drawing.Size(46, 30)
        Me.LblTempRed.TabIndex = 28
        Me.LblTempRed.Text = "199"
        Me.LblTempRed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTempGas
        '
        Me.LblTempGas.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblTempGas.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempGas.Location = New System.Drawing.Point(120, 60)
        Me.LblTempGas.Name = "LblTempGas"
        Me.LblTempGas.Size = New System.Drawing.Size(46, 30)
        Me.LblTempGas.TabIndex = 20
        Me.LblTempGas.Text = "199"
        Me.LblTempGas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Location = New System.Drawing.Point(109, 445)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(677, 116)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        '
        'GrBTecla
        '
        Me.GrBTecla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GrBTecla.BackColor = System.Drawing.Color.Black
        Me.GrBTecla.BackgroundImage = My.Resources.Resources.Tecla
        Me.GrBTecla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GrBTecla.Controls.Add(Me.PBGas)
        Me.GrBTecla.Controls.Add(Me.PB4_4)
        Me.GrBTecla.Controls.Add(Me.PBNafta)
        Me.GrBTecla.Controls.Add(Me.BtnTecla)
        Me.GrBTecla.Controls.Add(Me.PB3_4)
        Me.GrBTecla.Controls.Add(Me.PBRes)
        Me.GrBTecla.Controls.Add(Me.PB2_4)
        Me.GrBTecla.Controls.Add(Me.PB1_4)
        Me.GrBTecla.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrBTecla.Location = New System.Drawing.Point(6, 455)
        Me.GrBTecla.Name = "GrBTecla"
        Me.GrBTecla.Size = New System.Drawing.Size(97, 106)
        Me.GrBTecla.TabIndex = 9
        Me.GrBTecla.TabStop = False
        '
        'PBGas
        '
        Me.PBGas.BackColor = System.Drawing.Color.Green
        Me.PBGas.Location = New System.Drawing.Point(7, 87)
        Me.PBGas.Name = "PBGas"
        Me.PBGas.Size = New System.Drawing.Size(11, 12)
        Me.PBGas.TabIndex = 17
        Me.PBGas.TabStop = False
        '
        'PB4_4
        '
        Me.PB4_4.BackColor = System.Drawing.Color.Green
        Me.PB4_4.Location = New System.Drawing.Point(76, 20)
        Me.PB4_4.Name = "PB4_4"
        Me.PB4_4.Size = New System.Drawing.Size(12, 12)
        Me.PB4_4.TabIndex = 16
        Me.PB4_4.TabStop = False
        '
        'PBNafta
        '
        Me.PBNafta.BackColor = System.Drawing.Color.Gold
        Me.PBNafta.Location = New System.Drawing.Point(76, 87)
        Me.PBNafta.Name = "PBNafta"
        Me.PBNafta.Size = New System.Drawing.Size(12, 12)
        Me.PBNafta.TabIndex = 18
        Me.PBNafta.TabStop = False
        '
        'BtnTecla
        '
        Me.BtnTecla.BackgroundImage = My.Resources.Resources.Tecla
        Me.BtnTecla.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTecla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnTecla.FlatAppearance.BorderSize = 5
        Me.BtnTecla.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.BtnTecla.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnTecla.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnTecla.ForeColor = System.Drawing.Color.Black
        Me.BtnTecla.Location = New System.Drawing.Point(35, 45)
        Me.BtnTecla.Name = "BtnTecla"
        Me.BtnTecla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnTecla.Size = New System.Drawing.Size(30, 30)
        Me.BtnTecla.TabIndex = 11
        Me.BtnTecla.UseVisualStyleBackColor = True
        '
        'PB3_4
        '
        Me.PB3_4.BackColor = System.Drawing.Color.Green
        Me.PB3_4.Location = New System.Drawing.Point(59, 20)
        Me.PB3_4.Name = "PB3_4"
        Me.PB3_4.Size = New System.Drawing.Size(11, 12)
        Me.PB3_4.TabIndex = 15
        Me.PB3_4.TabStop = False
        '
        'PBRes
        '
        Me.PBRes.BackColor = System.Drawing.Color.Red
        Me.PBRes.Location = New System.Drawing.Point(7, 20)
        Me.PBRes.Name = "PBRes"
        Me.PBRes.Size = New System.Drawing.Size(12, 12)
        Me.PBRes.TabIndex = 12
        Me.PBRes.TabStop = False
        '
        'PB2_4
        '
        Me.PB2_4.BackColor = System.Drawing.Color.Green
        Me.PB2_4.Location = New System.Drawing.Point(42, 20)
        Me.PB2_4.Name = "PB2_4"
        Me.PB2_4.Size = New System.Drawing.Size(11, 12)
        Me.PB2_4.TabIndex = 14
        Me.PB2_4.TabStop = False
        '
        'PB1_4
        '
        Me.PB1_4.BackColor = System.Drawing.Color.Green
        Me.PB1_4.Location = New System.Drawing.Point(25, 20)
        Me.PB1_4.Name = "PB1_4"
        Me.PB1_4.Size = New System.Drawing.Size(11, 12)
        Me.PB1_4.TabIndex = 13
        Me.PB1_4.TabStop = False
        '
        'TLPPagina
        '
        Me.TLPPagina.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPPagina.ColumnCount = 2
        Me.TLPPagina.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TLPPagina.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPPagina.Controls.Add(Me.TLPCentral, 1, 0)
        Me.TLPPagina.Controls.Add(Me.TLPBotones, 0, 0)
        Me.TLPPagina.Location = New System.Drawing.Point(10, 10)
        Me.TLPPagina.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPPagina.Name = "TLPPagina"
        Me.TLPPagina.RowCount = 1
        Me.TLPPagina.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPPagina.Size = New System.Drawing.Size(775, 450)
        Me.TLPPagina.TabIndex = 12
        '
        'TLPCentral
        '
        Me.TLPCentral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPCentral.ColumnCount = 1
        Me.TLPCentral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPCentral.Controls.Add(Me.TLPAveriasYDiagnostico, 0, 0)
        Me.TLPCentral.Controls.Add(Me.TLPInyectores, 0, 1)
        Me.TLPCentral.Controls.Add(Me.TLPSensoresYDatos, 0, 2)
        Me.TLPCentral.Location = New System.Drawing.Point(165, 0)
        Me.TLPCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPCentral.Name = "TLPCentral"
        Me.TLPCentral.RowCount = 3
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 34.15179!))
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 32.58929!))
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.03571!))
        Me.TLPCentral.Size = New System.Drawing.Size(610, 450)
        Me.TLPCentral.TabIndex = 1
        '
        'TLPAveriasYDiagnostico
        '
        Me.TLPAveriasYDiagnostico.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPAveriasYDiagnostico.ColumnCount = 2
        Me.TLPAveriasYDiagnostico.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 59.35374!))
        Me.TLPAveriasYDiagnostico.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.64626!))
        Me.TLPAveriasYDiagnostico.Controls.Add(Me.GrpDatos, 0, 0)
        Me.TLPAveriasYDiagnostico.Controls.Add(Me.GrBMotor, 0, 0)
        Me.TLPAveriasYDiagnostico.Location = New System.Drawing.Point(1, 1)
        Me.TLPAveriasYDiagnostico.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPAveriasYDiagnostico.Name = "TLPAveriasYDiagnostico"
        Me.TLPAveriasYDiagnostico.RowCount = 1
        Me.TLPAveriasYDiagnostico.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPAveriasYDiagnostico.Size = New System.Drawing.Size(608, 152)
        Me.TLPAveriasYDiagnostico.TabIndex = 10
        '
        'GrpDatos
        '
        Me.GrpDatos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpDatos.Controls.Add(Me.LblGrpDatos)
        Me.GrpDatos.Controls.Add(Me.TLPDiagnosticoYDatos)
        Me.GrpDatos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpDatos.Location = New System.Drawing.Point(362, 0)
        Me.GrpDatos.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.GrpDatos.Name = "GrpDatos"
        Me.GrpDatos.Size = New System.Drawing.Size(246, 152)
        Me.GrpDatos.TabIndex = 10
        Me.GrpDatos.TabStop = False
        '
        'LblGrpDatos
        '
        Me.LblGrpDatos.AutoSize = True
        Me.LblGrpDatos.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpDatos.Location = New System.Drawing.Point(5, 1)
        Me.LblGrpDatos.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpDatos.Name = "LblGrpDatos"
        Me.LblGrpDatos.Size = New System.Drawing.Size(58, 21)
        Me.LblGrpDatos.TabIndex = 4
        Me.LblGrpDatos.Text = "Datos"
        '
        'TLPDiagnosticoYDatos
        '
        Me.TLPDiagnosticoYDatos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPDiagnosticoYDatos.ColumnCount = 1
        Me.TLPDiagnosticoYDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.05556!))
        Me.TLPDiagnosticoYDatos.Controls.Add(Me.LblIndicadores, 0, 2)
        Me.TLPDiagnosticoYDatos.Controls.Add(Me.TableLayoutPanel2, 0, 3)
        Me.TLPDiagnosticoYDatos.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TLPDiagnosticoYDatos.Controls.Add(Me.CkBHabilitarDiagnostico, 0, 1)
        Me.TLPDiagnosticoYDatos.Controls.Add(Me.TableLayoutPanel4, 0, 4)
        Me.TLPDiagnosticoYDatos.Location = New System.Drawing.Point(6, 21)
        Me.TLPDiagnosticoYDatos.Name = "TLPDiagnosticoYDatos"
        Me.TLPDiagnosticoYDatos.RowCount = 5
        Me.TLPDiagnosticoYDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.89743!))
        Me.TLPDiagnosticoYDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 64.10256!))
        Me.TLPDiagnosticoYDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TLPDiagnosticoYDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TLPDiagnosticoYDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TLPDiagnosticoYDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPDiagnosticoYDatos.Size = New System.Drawing.Size(236, 128)
        Me.TLPDiagnosticoYDatos.TabIndex = 0
        '
        'LblIndicadores
        '
        Me.LblIndicadores.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblIndicadores.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIndicadores.ForeColor = System.Drawing.Color.DarkGray
        Me.LblIndicadores.Location = New System.Drawing.Point(3, 46)
        Me.LblIndicadores.Name = "LblIndicadores"
        Me.LblIndicadores.Size = New System.Drawing.Size(230, 20)
        Me.LblIndicadores.TabIndex = 38
        Me.LblIndicadores.Text = "Indicadores:"
        Me.LblIndicadores.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.21739!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.78261!))
        Me.TableLayoutPanel2.Controls.Add(Me.LbL12VIny, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LblCond, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 66)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(236, 31)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'LbL12VIny
        '
        Me.LbL12VIny.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LbL12VIny.BackColor = System.Drawing.Color.White
        Me.LbL12VIny.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LbL12VIny.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbL12VIny.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LbL12VIny.Location = New System.Drawing.Point(1, 1)
        Me.LbL12VIny.Margin = New System.Windows.Forms.Padding(1)
        Me.LbL12VIny.Name = "LbL12VIny"
        Me.LbL12VIny.Size = New System.Drawing.Size(104, 29)
        Me.LbL12VIny.TabIndex = 0
        Me.LbL12VIny.Text = "12V Iny."
        Me.LbL12VIny.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCond
        '
        Me.LblCond.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCond.BackColor = System.Drawing.Color.White
        Me.LblCond.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCond.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCond.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LblCond.Location = New System.Drawing.Point(107, 1)
        Me.LblCond.Margin = New System.Windows.Forms.Padding(1)
        Me.LblCond.Name = "LblCond"
        Me.LblCond.Size = New System.Drawing.Size(128, 29)
        Me.LblCond.TabIndex = 2
        Me.LblCond.Text = "Condiciones OK"
        Me.LblCond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.BtnInicioCapt, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.BtnFinCapt, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.CkBHabilitarCaptura, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(230, 8)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'BtnInicioCapt
        '
        Me.BtnInicioCapt.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnInicioCapt.BackColor = System.Drawing.Color.Black
        Me.BtnInicioCapt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInicioCapt.Location = New System.Drawing.Point(15, 7)
        Me.BtnInicioCapt.Name = "BtnInicioCapt"
        Me.BtnInicioCapt.Size = New System.Drawing.Size(84, 1)
        Me.BtnInicioCapt.TabIndex = 5
        Me.BtnInicioCapt.Text = "Inicio [I]"
        Me.BtnInicioCapt.UseVisualStyleBackColor = False
        '
        'BtnFinCapt
        '
        Me.BtnFinCapt.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BtnFinCapt.BackColor = System.Drawing.Color.Black
        Me.BtnFinCapt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFinCapt.Location = New System.Drawing.Point(130, 7)
        Me.BtnFinCapt.Name = "BtnFinCapt"
        Me.BtnFinCapt.Size = New System.Drawing.Size(85, 1)
        Me.BtnFinCapt.TabIndex = 6
        Me.BtnFinCapt.Text = "Fin [F]"
        Me.BtnFinCapt.UseVisualStyleBackColor = False
        '
        'CkBHabilitarCaptura
        '
        Me.CkBHabilitarCaptura.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.SetColumnSpan(Me.CkBHabilitarCaptura, 2)
        Me.CkBHabilitarCaptura.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBHabilitarCaptura.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBHabilitarCaptura.Location = New System.Drawing.Point(3, 3)
        Me.CkBHabilitarCaptura.Name = "CkBHabilitarCaptura"
        Me.CkBHabilitarCaptura.Size = New System.Drawing.Size(224, 1)
        Me.CkBHabilitarCaptura.TabIndex = 4
        Me.CkBHabilitarCaptura.Text = "Habilitar captura de datos"
        Me.CkBHabilitarCaptura.UseVisualStyleBackColor = True
        '
        'CkBHabilitarDiagnostico
        '
        Me.CkBHabilitarDiagnostico.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CkBHabilitarDiagnostico.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBHabilitarDiagnostico.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBHabilitarDiagnostico.Location = New System.Drawing.Point(8, 17)
        Me.CkBHabilitarDiagnostico.Name = "CkBHabilitarDiagnostico"
        Me.CkBHabilitarDiagnostico.Size = New System.Drawing.Size(220, 19)
        Me.CkBHabilitarDiagnostico.TabIndex = 3
        Me.CkBHabilitarDiagnostico.Text = "Habilitar autodiagnóstico [H]               "
        Me.CkBHabilitarDiagnostico.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.21739!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.78261!))
        Me.TableLayoutPanel4.Controls.Add(Me.LblInyeccionContinua, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LblCutOff, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 97)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(236, 31)
        Me.TableLayoutPanel4.TabIndex = 39
        '
        'LblInyeccionContinua
        '
        Me.LblInyeccionContinua.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblInyeccionContinua.BackColor = System.Drawing.Color.White
        Me.LblInyeccionContinua.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblInyeccionContinua.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyeccionContinua.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LblInyeccionContinua.Location = New System.Drawing.Point(107, 1)
        Me.LblInyeccionContinua.Margin = New System.Windows.Forms.Padding(1)
        Me.LblInyeccionContinua.Name = "LblInyeccionContinua"
        Me.LblInyeccionContinua.Size = New System.Drawing.Size(128, 29)
        Me.LblInyeccionContinua.TabIndex = 2
        Me.LblInyeccionContinua.Text = "Inyección Cont."
        Me.LblInyeccionContinua.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCutOff
        '
        Me.LblCutOff.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCutOff.BackColor = System.Drawing.Color.White
        Me.LblCutOff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCutOff.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCutOff.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LblCutOff.Location = New System.Drawing.Point(1, 1)
        Me.LblCutOff.Margin = New System.Windows.Forms.Padding(1)
        Me.LblCutOff.Name = "LblCutOff"
        Me.LblCutOff.Size = New System.Drawing.Size(104, 29)
        Me.LblCutOff.TabIndex = 1
        Me.LblCutOff.Text = "Cut Off"
        Me.LblCutOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrBMotor
        '
        Me.GrBMotor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GrBMotor.BackColor = System.Drawing.Color.Black
        Me.GrBMotor.Controls.Add(Me.LblGrpAverias)
        Me.GrBMotor.Controls.Add(Me.TBAverias)
        Me.GrBMotor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrBMotor.Location = New System.Drawing.Point(1, 0)
        Me.GrBMotor.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.GrBMotor.Name = "GrBMotor"
        Me.GrBMotor.Size = New System.Drawing.Size(356, 152)
        Me.GrBMotor.TabIndex = 8
        Me.GrBMotor.TabStop = False
        Me.GrBMotor.Text = "Averías"
        '
        'LblGrpAverias
        '
        Me.LblGrpAverias.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpAverias.Location = New System.Drawing.Point(6, 1)
        Me.LblGrpAverias.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpAverias.Name = "LblGrpAverias"
        Me.LblGrpAverias.Size = New System.Drawing.Size(74, 20)
        Me.LblGrpAverias.TabIndex = 2
        Me.LblGrpAverias.Text = "Averías"
        '
        'TBAverias
        '
        Me.TBAverias.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBAverias.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAverias.ForeColor = System.Drawing.Color.DarkRed
        Me.TBAverias.Location = New System.Drawing.Point(6, 24)
        Me.TBAverias.Multiline = True
        Me.TBAverias.Name = "TBAverias"
        Me.TBAverias.Size = New System.Drawing.Size(344, 122)
        Me.TBAverias.TabIndex = 1
        Me.TBAverias.TabStop = False
        '
        'TLPInyectores
        '
        Me.TLPInyectores.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPInyectores.ColumnCount = 2
        Me.TLPInyectores.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPInyectores.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPInyectores.Controls.Add(Me.GrpExcluirInyectoresGAs, 1, 0)
        Me.TLPInyectores.Controls.Add(Me.GrpInyectoresDeNafta, 0, 0)
        Me.TLPInyectores.Location = New System.Drawing.Point(1, 155)
        Me.TLPInyectores.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPInyectores.Name = "TLPInyectores"
        Me.TLPInyectores.RowCount = 1
        Me.TLPInyectores.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPInyectores.Size = New System.Drawing.Size(608, 144)
        Me.TLPInyectores.TabIndex = 11
        '
        'GrpExcluirInyectoresGAs
        '
        Me.GrpExcluirInyectoresGAs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpExcluirInyectoresGAs.Controls.Add(Me.LblGrpExcluirInyectoresDeGas)
        Me.GrpExcluirInyectoresGAs.Controls.Add(Me.TLPInyectoresGas)
        Me.GrpExcluirInyectoresGAs.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpExcluirInyectoresGAs.Location = New System.Drawing.Point(306, 0)
        Me.GrpExcluirInyectoresGAs.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.GrpExcluirInyectoresGAs.Name = "GrpExcluirInyectoresGAs"
        Me.GrpExcluirInyectoresGAs.Size = New System.Drawing.Size(302, 144)
        Me.GrpExcluirInyectoresGAs.TabIndex = 10
        Me.GrpExcluirInyectoresGAs.TabStop = False
        Me.GrpExcluirInyectoresGAs.Text = "Excluir inyectores de gas"
        '
        'LblGrpExcluirInyectoresDeGas
        '
        Me.LblGrpExcluirInyectoresDeGas.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpExcluirInyectoresDeGas.Location = New System.Drawing.Point(3, 1)
        Me.LblGrpExcluirInyectoresDeGas.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpExcluirInyectoresDeGas.Name = "LblGrpExcluirInyectoresDeGas"
        Me.LblGrpExcluirInyectoresDeGas.Size = New System.Drawing.Size(226, 20)
        Me.LblGrpExcluirInyectoresDeGas.TabIndex = 4
        Me.LblGrpExcluirInyectoresDeGas.Text = "Excluir Inyectores de Gas"
        '
        'TLPInyectoresGas
        '
        Me.TLPInyectoresGas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPInyectoresGas.ColumnCount = 3
        Me.TLPInyectoresGas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPInyectoresGas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TLPInyectoresGas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TLPInyectoresGas.Controls.Add(Me.LblExcluirPulsoN, 1, 0)
        Me.TLPInyectoresGas.Controls.Add(Me.LblExcluirInyectorN, 0, 0)
        Me.TLPInyectoresGas.Controls.Add(Me.LblExcluir, 2, 0)
        Me.TLPInyectoresGas.Controls.Add(Me.LblExcluirInyectorAN, 0, 1)
        Me.TLPInyectoresGas.Controls.Add(Me.LblExcluirInyectorBN, 0, 2)
        Me.TLPInyectoresGas.Controls.Add(Me.LblExcluirInyectorCN, 0, 3)
        Me.TLPInyectoresGas.Controls.Add(Me.LblInyA, 1, 1)
        Me.TLPInyectoresGas.Controls.Add(Me.LblInyB, 1, 2)
        Me.TLPInyectoresGas.Controls.Add(Me.LblInyC, 1, 3)
        Me.TLPInyectoresGas.Controls.Add(Me.LblInyD, 1, 4)
        Me.TLPInyectoresGas.Controls.Add(Me.LblExcluirInyectorDN, 0, 4)
        Me.TLPInyectoresGas.Controls.Add(Me.BtnExcluirA, 2, 1)
        Me.TLPInyectoresGas.Controls.Add(Me.BtnExcluirB, 2, 2)
        Me.TLPInyectoresGas.Controls.Add(Me.BtnExcluirC, 2, 3)
        Me.TLPInyectoresGas.Controls.Add(Me.BtnExcluirD, 2, 4)
        Me.TLPInyectoresGas.Location = New System.Drawing.Point(2, 22)
        Me.TLPInyectoresGas.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPInyectoresGas.Name = "TLPInyectoresGas"
        Me.TLPInyectoresGas.RowCount = 5
        Me.TLPInyectoresGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresGas.Size = New System.Drawing.Size(298, 118)
        Me.TLPInyectoresGas.TabIndex = 1
        '
        'LblExcluirPulsoN
        '
        Me.LblExcluirPulsoN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblExcluirPulsoN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcluirPulsoN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblExcluirPulsoN.Location = New System.Drawing.Point(102, 1)
        Me.LblExcluirPulsoN.Name = "LblExcluirPulsoN"
        Me.LblExcluirPulsoN.Size = New System.Drawing.Size(93, 20)
        Me.LblExcluirPulsoN.TabIndex = 38
        Me.LblExcluirPulsoN.Text = "Pulso [ms]"
        Me.LblExcluirPulsoN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblExcluirInyectorN
        '
        Me.LblExcluirInyectorN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblExcluirInyectorN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcluirInyectorN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblExcluirInyectorN.Location = New System.Drawing.Point(16, 1)
        Me.LblExcluirInyectorN.Name = "LblExcluirInyectorN"
        Me.LblExcluirInyectorN.Size = New System.Drawing.Size(80, 20)
        Me.LblExcluirInyectorN.TabIndex = 39
        Me.LblExcluirInyectorN.Text = "Inyector"
        Me.LblExcluirInyectorN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblExcluir
        '
        Me.LblExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblExcluir.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcluir.ForeColor = System.Drawing.Color.DarkGray
        Me.LblExcluir.Location = New System.Drawing.Point(201, 1)
        Me.LblExcluir.Name = "LblExcluir"
        Me.LblExcluir.Size = New System.Drawing.Size(94, 20)
        Me.LblExcluir.TabIndex = 40
        Me.LblExcluir.Text = "Excluir"
        Me.LblExcluir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblExcluirInyectorAN
        '
        Me.LblExcluirInyectorAN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblExcluirInyectorAN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcluirInyectorAN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblExcluirInyectorAN.Location = New System.Drawing.Point(16, 24)
        Me.LblExcluirInyectorAN.Name = "LblExcluirInyectorAN"
        Me.LblExcluirInyectorAN.Size = New System.Drawing.Size(80, 21)
        Me.LblExcluirInyectorAN.TabIndex = 41
        Me.LblExcluirInyectorAN.Text = "A"
        Me.LblExcluirInyectorAN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblExcluirInyectorBN
        '
        Me.LblExcluirInyectorBN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblExcluirInyectorBN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcluirInyectorBN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblExcluirInyectorBN.Location = New System.Drawing.Point(16, 47)
        Me.LblExcluirInyectorBN.Name = "LblExcluirInyectorBN"
        Me.LblExcluirInyectorBN.Size = New System.Drawing.Size(80, 20)
        Me.LblExcluirInyectorBN.TabIndex = 42
        Me.LblExcluirInyectorBN.Text = "B"
        Me.LblExcluirInyectorBN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblExcluirInyectorCN
        '
        Me.LblExcluirInyectorCN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblExcluirInyectorCN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcluirInyectorCN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblExcluirInyectorCN.Location = New System.Drawing.Point(16, 70)
        Me.LblExcluirInyectorCN.Name = "LblExcluirInyectorCN"
        Me.LblExcluirInyectorCN.Size = New System.Drawing.Size(80, 20)
        Me.LblExcluirInyectorCN.TabIndex = 43
        Me.LblExcluirInyectorCN.Text = "C"
        Me.LblExcluirInyectorCN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInyA
        '
        Me.LblInyA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblInyA.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyA.ForeColor = System.Drawing.Color.White
        Me.LblInyA.Location = New System.Drawing.Point(118, 24)
        Me.LblInyA.Name = "LblInyA"
        Me.LblInyA.Size = New System.Drawing.Size(60, 20)
        Me.LblInyA.TabIndex = 45
        Me.LblInyA.Text = "0:00"
        Me.LblInyA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyB
        '
        Me.LblInyB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblInyB.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyB.ForeColor = System.Drawing.Color.White
        Me.LblInyB.Location = New System.Drawing.Point(118, 47)
        Me.LblInyB.Name = "LblInyB"
        Me.LblInyB.Size = New System.Drawing.Size(60, 20)
        Me.LblInyB.TabIndex = 47
        Me.LblInyB.Text = "0:00"
        Me.LblInyB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyC
        '
        Me.LblInyC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblInyC.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyC.ForeColor = System.Drawing.Color.White
        Me.LblInyC.Location = New System.Drawing.Point(118, 70)
        Me.LblInyC.Name = "LblInyC"
        Me.LblInyC.Size = New System.Drawing.Size(60, 20)
        Me.LblInyC.TabIndex = 49
        Me.LblInyC.Text = "0:00"
        Me.LblInyC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyD
        '
        Me.LblInyD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblInyD.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyD.ForeColor = System.Drawing.Color.White
        Me.LblInyD.Location = New System.Drawing.Point(118, 95)
        Me.LblInyD.Name = "LblInyD"
        Me.LblInyD.Size = New System.Drawing.Size(60, 20)
        Me.LblInyD.TabIndex = 52
        Me.LblInyD.Text = "0:00"
        Me.LblInyD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblExcluirInyectorDN
        '
        Me.LblExcluirInyectorDN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblExcluirInyectorDN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblExcluirInyectorDN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblExcluirInyectorDN.Location = New System.Drawing.Point(16, 95)
        Me.LblExcluirInyectorDN.Name = "LblExcluirInyectorDN"
        Me.LblExcluirInyectorDN.Size = New System.Drawing.Size(80, 20)
        Me.LblExcluirInyectorDN.TabIndex = 44
        Me.LblExcluirInyectorDN.Text = "D"
        Me.LblExcluirInyectorDN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExcluirA
        '
        Me.BtnExcluirA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.BtnExcluirA.BackColor = System.Drawing.Color.Green
        Me.BtnExcluirA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExcluirA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluirA.Font = New System.Drawing.Font("DicotMedium", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcluirA.Location = New System.Drawing.Point(208, 24)
        Me.BtnExcluirA.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BtnExcluirA.Name = "BtnExcluirA"
        Me.BtnExcluirA.Size = New System.Drawing.Size(80, 21)
        Me.BtnExcluirA.TabIndex = 7
        Me.BtnExcluirA.Text = "(1)"
        Me.BtnExcluirA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnExcluirA.UseVisualStyleBackColor = False
        '
        'BtnExcluirB
        '
        Me.BtnExcluirB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.BtnExcluirB.BackColor = System.Drawing.Color.Green
        Me.BtnExcluirB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExcluirB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluirB.Font = New System.Drawing.Font("DicotMedium", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcluirB.Location = New System.Drawing.Point(208, 47)
        Me.BtnExcluirB.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BtnExcluirB.Name = "BtnExcluirB"
        Me.BtnExcluirB.Size = New System.Drawing.Size(80, 21)
        Me.BtnExcluirB.TabIndex = 8
        Me.BtnExcluirB.Text = "(2)"
        Me.BtnExcluirB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnExcluirB.UseVisualStyleBackColor = False
        '
        'BtnExcluirC
        '
        Me.BtnExcluirC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.BtnExcluirC.BackColor = System.Drawing.Color.Green
        Me.BtnExcluirC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExcluirC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluirC.Font = New System.Drawing.Font("DicotMedium", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcluirC.Location = New System.Drawing.Point(208, 70)
        Me.BtnExcluirC.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BtnExcluirC.Name = "BtnExcluirC"
        Me.BtnExcluirC.Size = New System.Drawing.Size(80, 21)
        Me.BtnExcluirC.TabIndex = 9
        Me.BtnExcluirC.Text = "(3)"
        Me.BtnExcluirC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnExcluirC.UseVisualStyleBackColor = False
        '
        'BtnExcluirD
        '
        Me.BtnExcluirD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.BtnExcluirD.BackColor = System.Drawing.Color.Green
        Me.BtnExcluirD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExcluirD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcluirD.Font = New System.Drawing.Font("DicotMedium", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcluirD.Location = New System.Drawing.Point(208, 93)
        Me.BtnExcluirD.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.BtnExcluirD.Name = "BtnExcluirD"
        Me.BtnExcluirD.Size = New System.Drawing.Size(80, 24)
        Me.BtnExcluirD.TabIndex = 10
        Me.BtnExcluirD.Text = "(4)"
        Me.BtnExcluirD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnExcluirD.UseVisualStyleBackColor = False
        '
        'GrpInyectoresDeNafta
        '
        Me.GrpInyectoresDeNafta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpInyectoresDeNafta.Controls.Add(Me.LblGrpInyectoresDeNafta)
        Me.GrpInyectoresDeNafta.Controls.Add(Me.TLPInyectoresNafta)
        Me.GrpInyectoresDeNafta.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpInyectoresDeNafta.Location = New System.Drawing.Point(0, 0)
        Me.GrpInyectoresDeNafta.Margin = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.GrpInyectoresDeNafta.Name = "GrpInyectoresDeNafta"
        Me.GrpInyectoresDeNafta.Size = New System.Drawing.Size(302, 144)
        Me.GrpInyectoresDeNafta.TabIndex = 9
        Me.GrpInyectoresDeNafta.TabStop = False
        Me.GrpInyectoresDeNafta.Text = "Inyectores de nafta"
        '
        'LblGrpInyectoresDeNafta
        '
        Me.LblGrpInyectoresDeNafta.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpInyectoresDeNafta.Location = New System.Drawing.Point(8, 1)
        Me.LblGrpInyectoresDeNafta.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpInyectoresDeNafta.Name = "LblGrpInyectoresDeNafta"
        Me.LblGrpInyectoresDeNafta.Size = New System.Drawing.Size(179, 20)
        Me.LblGrpInyectoresDeNafta.TabIndex = 3
        Me.LblGrpInyectoresDeNafta.Text = "Inyectores de Nafta"
        '
        'TLPInyectoresNafta
        '
        Me.TLPInyectoresNafta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPInyectoresNafta.ColumnCount = 3
        Me.TLPInyectoresNafta.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPInyectoresNafta.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TLPInyectoresNafta.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TLPInyectoresNafta.Controls.Add(Me.LblIny4, 1, 4)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblInyectoresDeNaftaInyector4N, 0, 4)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblInyectoresNaftaPulsoN, 1, 0)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblInyectoresDeNaftaInyectorN, 0, 0)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblInyectoresEstadoN, 2, 0)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblInyectoresDeNaftaInyector1N, 0, 1)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblInyectoresDeNaftaInyector2N, 0, 2)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblInyectoresDeNaftaInyector3N, 0, 3)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblIny1, 1, 1)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblEstadoIny1, 2, 1)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblIny2, 1, 2)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblEstadoIny2, 2, 2)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblIny3, 1, 3)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblEstadoIny3, 2, 3)
        Me.TLPInyectoresNafta.Controls.Add(Me.LblEstadoIny4, 2, 4)
        Me.TLPInyectoresNafta.Location = New System.Drawing.Point(4, 22)
        Me.TLPInyectoresNafta.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPInyectoresNafta.Name = "TLPInyectoresNafta"
        Me.TLPInyectoresNafta.RowCount = 5
        Me.TLPInyectoresNafta.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresNafta.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresNafta.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresNafta.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresNafta.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLPInyectoresNafta.Size = New System.Drawing.Size(294, 118)
        Me.TLPInyectoresNafta.TabIndex = 0
        '
        'LblIny4
        '
        Me.LblIny4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIny4.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIny4.ForeColor = System.Drawing.Color.White
        Me.LblIny4.Location = New System.Drawing.Point(116, 95)
        Me.LblIny4.Name = "LblIny4"
        Me.LblIny4.Size = New System.Drawing.Size(60, 20)
        Me.LblIny4.TabIndex = 52
        Me.LblIny4.Text = "0:00"
        Me.LblIny4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyectoresDeNaftaInyector4N
        '
        Me.LblInyectoresDeNaftaInyector4N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectoresDeNaftaInyector4N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectoresDeNaftaInyector4N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectoresDeNaftaInyector4N.Location = New System.Drawing.Point(11, 95)
        Me.LblInyectoresDeNaftaInyector4N.Name = "LblInyectoresDeNaftaInyector4N"
        Me.LblInyectoresDeNaftaInyector4N.Size = New System.Drawing.Size(83, 20)
        Me.LblInyectoresDeNaftaInyector4N.TabIndex = 44
        Me.LblInyectoresDeNaftaInyector4N.Text = "4"
        Me.LblInyectoresDeNaftaInyector4N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInyectoresNaftaPulsoN
        '
        Me.LblInyectoresNaftaPulsoN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectoresNaftaPulsoN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectoresNaftaPulsoN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectoresNaftaPulsoN.Location = New System.Drawing.Point(115, 1)
        Me.LblInyectoresNaftaPulsoN.Name = "LblInyectoresNaftaPulsoN"
        Me.LblInyectoresNaftaPulsoN.Size = New System.Drawing.Size(77, 20)
        Me.LblInyectoresNaftaPulsoN.TabIndex = 38
        Me.LblInyectoresNaftaPulsoN.Text = "Pulso [ms]"
        Me.LblInyectoresNaftaPulsoN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblInyectoresDeNaftaInyectorN
        '
        Me.LblInyectoresDeNaftaInyectorN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectoresDeNaftaInyectorN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectoresDeNaftaInyectorN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectoresDeNaftaInyectorN.Location = New System.Drawing.Point(11, 1)
        Me.LblInyectoresDeNaftaInyectorN.Name = "LblInyectoresDeNaftaInyectorN"
        Me.LblInyectoresDeNaftaInyectorN.Size = New System.Drawing.Size(83, 20)
        Me.LblInyectoresDeNaftaInyectorN.TabIndex = 39
        Me.LblInyectoresDeNaftaInyectorN.Text = "Inyector"
        Me.LblInyectoresDeNaftaInyectorN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInyectoresEstadoN
        '
        Me.LblInyectoresEstadoN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectoresEstadoN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectoresEstadoN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectoresEstadoN.Location = New System.Drawing.Point(210, 1)
        Me.LblInyectoresEstadoN.Name = "LblInyectoresEstadoN"
        Me.LblInyectoresEstadoN.Size = New System.Drawing.Size(81, 20)
        Me.LblInyectoresEstadoN.TabIndex = 40
        Me.LblInyectoresEstadoN.Text = "Estado"
        Me.LblInyectoresEstadoN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInyectoresDeNaftaInyector1N
        '
        Me.LblInyectoresDeNaftaInyector1N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectoresDeNaftaInyector1N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectoresDeNaftaInyector1N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectoresDeNaftaInyector1N.Location = New System.Drawing.Point(13, 24)
        Me.LblInyectoresDeNaftaInyector1N.Name = "LblInyectoresDeNaftaInyector1N"
        Me.LblInyectoresDeNaftaInyector1N.Size = New System.Drawing.Size(81, 21)
        Me.LblInyectoresDeNaftaInyector1N.TabIndex = 41
        Me.LblInyectoresDeNaftaInyector1N.Text = "1"
        Me.LblInyectoresDeNaftaInyector1N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInyectoresDeNaftaInyector2N
        '
        Me.LblInyectoresDeNaftaInyector2N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectoresDeNaftaInyector2N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectoresDeNaftaInyector2N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectoresDeNaftaInyector2N.Location = New System.Drawing.Point(11, 47)
        Me.LblInyectoresDeNaftaInyector2N.Name = "LblInyectoresDeNaftaInyector2N"
        Me.LblInyectoresDeNaftaInyector2N.Size = New System.Drawing.Size(83, 20)
        Me.LblInyectoresDeNaftaInyector2N.TabIndex = 42
        Me.LblInyectoresDeNaftaInyector2N.Text = "2"
        Me.LblInyectoresDeNaftaInyector2N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInyectoresDeNaftaInyector3N
        '
        Me.LblInyectoresDeNaftaInyector3N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectoresDeNaftaInyector3N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectoresDeNaftaInyector3N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectoresDeNaftaInyector3N.Location = New System.Drawing.Point(10, 70)
        Me.LblInyectoresDeNaftaInyector3N.Name = "LblInyectoresDeNaftaInyector3N"
        Me.LblInyectoresDeNaftaInyector3N.Size = New System.Drawing.Size(84, 20)
        Me.LblInyectoresDeNaftaInyector3N.TabIndex = 43
        Me.LblInyectoresDeNaftaInyector3N.Text = "3"
        Me.LblInyectoresDeNaftaInyector3N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIny1
        '
        Me.LblIny1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIny1.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIny1.ForeColor = System.Drawing.Color.White
        Me.LblIny1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblIny1.Location = New System.Drawing.Point(116, 24)
        Me.LblIny1.Name = "LblIny1"
        Me.LblIny1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblIny1.Size = New System.Drawing.Size(60, 20)
        Me.LblIny1.TabIndex = 45
        Me.LblIny1.Text = "0:00"
        Me.LblIny1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblEstadoIny1
        '
        Me.LblEstadoIny1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEstadoIny1.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEstadoIny1.ForeColor = System.Drawing.Color.White
        Me.LblEstadoIny1.Location = New System.Drawing.Point(198, 24)
        Me.LblEstadoIny1.Name = "LblEstadoIny1"
        Me.LblEstadoIny1.Size = New System.Drawing.Size(93, 20)
        Me.LblEstadoIny1.TabIndex = 46
        Me.LblEstadoIny1.Text = "OK"
        Me.LblEstadoIny1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIny2
        '
        Me.LblIny2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIny2.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIny2.ForeColor = System.Drawing.Color.White
        Me.LblIny2.Location = New System.Drawing.Point(116, 47)
        Me.LblIny2.Name = "LblIny2"
        Me.LblIny2.Size = New System.Drawing.Size(60, 20)
        Me.LblIny2.TabIndex = 47
        Me.LblIny2.Text = "0:00"
        Me.LblIny2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblEstadoIny2
        '
        Me.LblEstadoIny2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEstadoIny2.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEstadoIny2.ForeColor = System.Drawing.Color.White
        Me.LblEstadoIny2.Location = New System.Drawing.Point(198, 47)
        Me.LblEstadoIny2.Name = "LblEstadoIny2"
        Me.LblEstadoIny2.Size = New System.Drawing.Size(93, 20)
        Me.LblEstadoIny2.TabIndex = 48
        Me.LblEstadoIny2.Text = "OK"
        Me.LblEstadoIny2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIny3
        '
        Me.LblIny3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIny3.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIny3.ForeColor = System.Drawing.Color.White
        Me.LblIny3.Location = New System.Drawing.Point(116, 70)
        Me.LblIny3.Name = "LblIny3"
        Me.LblIny3.Size = New System.Drawing.Size(60, 20)
        Me.LblIny3.TabIndex = 49
        Me.LblIny3.Text = "0:00"
        Me.LblIny3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblEstadoIny3
        '
        Me.LblEstadoIny3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEstadoIny3.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEstadoIny3.ForeColor = System.Drawing.Color.White
        Me.LblEstadoIny3.Location = New System.Drawing.Point(198, 70)
        Me.LblEstadoIny3.Name = "LblEstadoIny3"
        Me.LblEstadoIny3.Size = New System.Drawing.Size(93, 20)
        Me.LblEstadoIny3.TabIndex = 50
        Me.LblEstadoIny3.Text = "OK"
        Me.LblEstadoIny3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEstadoIny4
        '
        Me.LblEstadoIny4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblEstadoIny4.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEstadoIny4.ForeColor = System.Drawing.Color.White
        Me.LblEstadoIny4.Location = New System.Drawing.Point(198, 95)
        Me.LblEstadoIny4.Name = "LblEstadoIny4"
        Me.LblEstadoIny4.Size = New System.Drawing.Size(93, 20)
        Me.LblEstadoIny4.TabIndex = 51
        Me.LblEstadoIny4.Text = "OK"
        Me.LblEstadoIny4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLPSensoresYDatos
        '
        Me.TLPSensoresYDatos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPSensoresYDatos.ColumnCount = 2
        Me.TLPSensoresYDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPSensoresYDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 296.0!))
        Me.TLPSensoresYDatos.Controls.Add(Me.GrpSensores, 0, 0)
        Me.TLPSensoresYDatos.Controls.Add(Me.TLPDatos, 1, 0)
        Me.TLPSensoresYDatos.Location = New System.Drawing.Point(0, 300)
        Me.TLPSensoresYDatos.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPSensoresYDatos.Name = "TLPSensoresYDatos"
        Me.TLPSensoresYDatos.RowCount = 1
        Me.TLPSensoresYDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPSensoresYDatos.Size = New System.Drawing.Size(610, 150)
        Me.TLPSensoresYDatos.TabIndex = 12
        '
        'GrpSensores
        '
        Me.GrpSensores.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpSensores.Controls.Add(Me.LblGrpSensores)
        Me.GrpSensores.Controls.Add(Me.TLPSensores)
        Me.GrpSensores.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpSensores.Location = New System.Drawing.Point(0, 0)
        Me.GrpSensores.Margin = New System.Windows.Forms.Padding(0)
        Me.GrpSensores.Name = "GrpSensores"
        Me.GrpSensores.Size = New System.Drawing.Size(314, 150)
        Me.GrpSensores.TabIndex = 9
        Me.GrpSensores.TabStop = False
        Me.GrpSensores.Text = "Sensores"
        '
        'LblGrpSensores
        '
        Me.LblGrpSensores.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpSensores.Location = New System.Drawing.Point(4, 2)
        Me.LblGrpSensores.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpSensores.Name = "LblGrpSensores"
        Me.LblGrpSensores.Size = New System.Drawing.Size(87, 20)
        Me.LblGrpSensores.TabIndex = 4
        Me.LblGrpSensores.Text = "Sensores"
        '
        'TLPSensores
        '
        Me.TLPSensores.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPSensores.ColumnCount = 2
        Me.TLPSensores.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.11111!))
        Me.TLPSensores.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 68.88889!))
        Me.TLPSensores.Controls.Add(Me.LblSensoresTempGasN, 0, 3)
        Me.TLPSensores.Controls.Add(Me.PnlBaseTempGas, 1, 3)
        Me.TLPSensores.Controls.Add(Me.LblSensoresLambda1N, 0, 0)
        Me.TLPSensores.Controls.Add(Me.LblSensoresLambda2N, 0, 1)
        Me.TLPSensores.Controls.Add(Me.PnlBaseLambda1, 1, 0)
        Me.TLPSensores.Controls.Add(Me.PnlBaseLambda2, 1, 1)
        Me.TLPSensores.Controls.Add(Me.LblSensoresTempRedN, 0, 2)
        Me.TLPSensores.Controls.Add(Me.PnlBaseTempRed, 1, 2)
        Me.TLPSensores.Location = New System.Drawing.Point(2, 21)
        Me.TLPSensores.Name = "TLPSensores"
        Me.TLPSensores.RowCount = 4
        Me.TLPSensores.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPSensores.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPSensores.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPSensores.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPSensores.Size = New System.Drawing.Size(310, 127)
        Me.TLPSensores.TabIndex = 0
        '
        'LblSensoresTempGasN
        '
        Me.LblSensoresTempGasN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblSensoresTempGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSensoresTempGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblSensoresTempGasN.Location = New System.Drawing.Point(16, 100)
        Me.LblSensoresTempGasN.Name = "LblSensoresTempGasN"
        Me.LblSensoresTempGasN.Size = New System.Drawing.Size(77, 20)
        Me.LblSensoresTempGasN.TabIndex = 40
        Me.LblSensoresTempGasN.Text = "Temp. Gas"
        Me.LblSensoresTempGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PnlBaseTempGas
        '
        Me.PnlBaseTempGas.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PnlBaseTempGas.BackgroundImage = My.Resources.Resources.Barra_Temp
        Me.PnlBaseTempGas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBaseTempGas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlBaseTempGas.Controls.Add(Me.PnlTempGas)
        Me.PnlBaseTempGas.Location = New System.Drawing.Point(99, 101)
        Me.PnlBaseTempGas.Name = "PnlBaseTempGas"
        Me.PnlBaseTempGas.Size = New System.Drawing.Size(180, 18)
        Me.PnlBaseTempGas.TabIndex = 511
        '
        'PnlTempGas
        '
        Me.PnlTempGas.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlTempGas.Location = New System.Drawing.Point(86, 0)
        Me.PnlTempGas.Name = "PnlTempGas"
        Me.PnlTempGas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlTempGas.Size = New System.Drawing.Size(90, 14)
        Me.PnlTempGas.TabIndex = 510
        '
        'LblSensoresLambda1N
        '
        Me.LblSensoresLambda1N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblSensoresLambda1N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSensoresLambda1N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblSensoresLambda1N.Location = New System.Drawing.Point(16, 5)
        Me.LblSensoresLambda1N.Name = "LblSensoresLambda1N"
        Me.LblSensoresLambda1N.Size = New System.Drawing.Size(77, 20)
        Me.LblSensoresLambda1N.TabIndex = 38
        Me.LblSensoresLambda1N.Text = "Lambda 1"
        Me.LblSensoresLambda1N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblSensoresLambda2N
        '
        Me.LblSensoresLambda2N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblSensoresLambda2N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSensoresLambda2N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblSensoresLambda2N.Location = New System.Drawing.Point(16, 36)
        Me.LblSensoresLambda2N.Name = "LblSensoresLambda2N"
        Me.LblSensoresLambda2N.Size = New System.Drawing.Size(77, 20)
        Me.LblSensoresLambda2N.TabIndex = 39
        Me.LblSensoresLambda2N.Text = "Lambda 2"
        Me.LblSensoresLambda2N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PnlBaseLambda1
        '
        Me.PnlBaseLambda1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PnlBaseLambda1.BackgroundImage = My.Resources.Resources.Barra_Lambda
        Me.PnlBaseLambda1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBaseLambda1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlBaseLambda1.Controls.Add(Me.PnlLambda1)
        Me.PnlBaseLambda1.Location = New System.Drawing.Point(99, 6)
        Me.PnlBaseLambda1.Name = "PnlBaseLambda1"
        Me.PnlBaseLambda1.Size = New System.Drawing.Size(180, 18)
        Me.PnlBaseLambda1.TabIndex = 510
        '
        'PnlLambda1
        '
        Me.PnlLambda1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlLambda1.Location = New System.Drawing.Point(86, 0)
        Me.PnlLambda1.Name = "PnlLambda1"
        Me.PnlLambda1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlLambda1.Size = New System.Drawing.Size(90, 14)
        Me.PnlLambda1.TabIndex = 510
        '
        'PnlBaseLambda2
        '
        Me.PnlBaseLambda2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PnlBaseLambda2.BackgroundImage = My.Resources.Resources.Barra_Lambda
        Me.PnlBaseLambda2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBaseLambda2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlBaseLambda2.Controls.Add(Me.PnlLambda2)
        Me.PnlBaseLambda2.Location = New System.Drawing.Point(99, 37)
        Me.PnlBaseLambda2.Name = "PnlBaseLambda2"
        Me.PnlBaseLambda2.Size = New System.Drawing.Size(180, 18)
        Me.PnlBaseLambda2.TabIndex = 511
        '
        'PnlLambda2
        '
        Me.PnlLambda2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlLambda2.Location = New System.Drawing.Point(86, 0)
        Me.PnlLambda2.Name = "PnlLambda2"
        Me.PnlLambda2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlLambda2.Size = New System.Drawing.Size(90, 14)
        Me.PnlLambda2.TabIndex = 510
        '
        'LblSensoresTempRedN
        '
        Me.LblSensoresTempRedN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblSensoresTempRedN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSensoresTempRedN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblSensoresTempRedN.Location = New System.Drawing.Point(17, 67)
        Me.LblSensoresTempRedN.Name = "LblSensoresTempRedN"
        Me.LblSensoresTempRedN.Size = New System.Drawing.Size(76, 20)
        Me.LblSensoresTempRedN.TabIndex = 41
        Me.LblSensoresTempRedN.Text = "Temp. Red"
        Me.LblSensoresTempRedN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PnlBaseTempRed
        '
        Me.PnlBaseTempRed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PnlBaseTempRed.BackgroundImage = My.Resources.Resources.Barra_Temp
        Me.PnlBaseTempRed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBaseTempRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlBaseTempRed.Controls.Add(Me.PnlTempRed)
        Me.PnlBaseTempRed.Location = New System.Drawing.Point(99, 68)
        Me.PnlBaseTempRed.Name = "PnlBaseTempRed"
        Me.PnlBaseTempRed.Size = New System.Drawing.Size(180, 18)
        Me.PnlBaseTempRed.TabIndex = 511
        '
        'PnlTempRed
        '
        Me.PnlTempRed.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlTempRed.Location = New System.Drawing.Point(86, 0)
        Me.PnlTempRed.Name = "PnlTempRed"
        Me.PnlTempRed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlTempRed.Size = New System.Drawing.Size(90, 14)
        Me.PnlTempRed.TabIndex = 510
        '
        'TLPDatos
        '
        Me.TLPDatos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPDatos.ColumnCount = 1
        Me.TLPDatos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPDatos.Controls.Add(Me.GrpTiempo, 0, 0)
        Me.TLPDatos.Controls.Add(Me.GrpNroDeSerie, 0, 1)
        Me.TLPDatos.Location = New System.Drawing.Point(317, 0)
        Me.TLPDatos.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.TLPDatos.Name = "TLPDatos"
        Me.TLPDatos.RowCount = 2
        Me.TLPDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.81081!))
        Me.TLPDatos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 39.18919!))
        Me.TLPDatos.Size = New System.Drawing.Size(290, 150)
        Me.TLPDatos.TabIndex = 12
        '
        'GrpTiempo
        '
        Me.GrpTiempo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpTiempo.Controls.Add(Me.LblGrpTiempo)
        Me.GrpTiempo.Controls.Add(Me.TLPTiempo)
        Me.GrpTiempo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpTiempo.Location = New System.Drawing.Point(0, 0)
        Me.GrpTiempo.Margin = New System.Windows.Forms.Padding(0)
        Me.GrpTiempo.Name = "GrpTiempo"
        Me.GrpTiempo.Size = New System.Drawing.Size(290, 91)
        Me.GrpTiempo.TabIndex = 9
        Me.GrpTiempo.TabStop = False
        Me.GrpTiempo.Text = "Tiempo [h:mm]"
        '
        'LblGrpTiempo
        '
        Me.LblGrpTiempo.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpTiempo.Location = New System.Drawing.Point(5, 1)
        Me.LblGrpTiempo.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpTiempo.Name = "LblGrpTiempo"
        Me.LblGrpTiempo.Size = New System.Drawing.Size(139, 20)
        Me.LblGrpTiempo.TabIndex = 4
        Me.LblGrpTiempo.Text = "Tiempo [hh:mm]"
        '
        'TLPTiempo
        '
        Me.TLPTiempo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPTiempo.ColumnCount = 2
        Me.TLPTiempo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.77193!))
        Me.TLPTiempo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.22807!))
        Me.TLPTiempo.Controls.Add(Me.LblTiempoANaftaN, 0, 1)
        Me.TLPTiempo.Controls.Add(Me.LblTiempoAGasN, 0, 0)
        Me.TLPTiempo.Controls.Add(Me.TBTiempoAGas, 1, 0)
        Me.TLPTiempo.Controls.Add(Me.TBTiempoANafta, 1, 1)
        Me.TLPTiempo.Location = New System.Drawing.Point(2, 21)
        Me.TLPTiempo.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPTiempo.Name = "TLPTiempo"
        Me.TLPTiempo.RowCount = 2
        Me.TLPTiempo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPTiempo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPTiempo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPTiempo.Size = New System.Drawing.Size(286, 64)
        Me.TLPTiempo.TabIndex = 0
        '
        'LblTiempoANaftaN
        '
        Me.LblTiempoANaftaN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTiempoANaftaN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTiempoANaftaN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTiempoANaftaN.Location = New System.Drawing.Point(3, 38)
        Me.LblTiempoANaftaN.Name = "LblTiempoANaftaN"
        Me.LblTiempoANaftaN.Size = New System.Drawing.Size(133, 20)
        Me.LblTiempoANaftaN.TabIndex = 40
        Me.LblTiempoANaftaN.Text = "A nafta"
        Me.LblTiempoANaftaN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTiempoAGasN
        '
        Me.LblTiempoAGasN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTiempoAGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTiempoAGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTiempoAGasN.Location = New System.Drawing.Point(84, 6)
        Me.LblTiempoAGasN.Name = "LblTiempoAGasN"
        Me.LblTiempoAGasN.Size = New System.Drawing.Size(52, 20)
        Me.LblTiempoAGasN.TabIndex = 37
        Me.LblTiempoAGasN.Text = "A gas"
        Me.LblTiempoAGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TBTiempoAGas
        '
        Me.TBTiempoAGas.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TBTiempoAGas.BackColor = System.Drawing.Color.Black
        Me.TBTiempoAGas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBTiempoAGas.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTiempoAGas.ForeColor = System.Drawing.Color.White
        Me.TBTiempoAGas.Location = New System.Drawing.Point(142, 7)
        Me.TBTiempoAGas.MinimumSize = New System.Drawing.Size(0, 15)
        Me.TBTiempoAGas.Multiline = True
        Me.TBTiempoAGas.Name = "TBTiempoAGas"
        Me.TBTiempoAGas.ReadOnly = True
        Me.TBTiempoAGas.Size = New System.Drawing.Size(97, 18)
        Me.TBTiempoAGas.TabIndex = 41
        Me.TBTiempoAGas.Text = "0:00"
        '
        'TBTiempoANafta
        '
        Me.TBTiempoANafta.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TBTiempoANafta.BackColor = System.Drawing.Color.Black
        Me.TBTiempoANafta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBTiempoANafta.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBTiempoANafta.ForeColor = System.Drawing.Color.White
        Me.TBTiempoANafta.Location = New System.Drawing.Point(142, 39)
        Me.TBTiempoANafta.MinimumSize = New System.Drawing.Size(0, 15)
        Me.TBTiempoANafta.Multiline = True
        Me.TBTiempoANafta.Name = "TBTiempoANafta"
        Me.TBTiempoANafta.ReadOnly = True
        Me.TBTiempoANafta.Size = New System.Drawing.Size(91, 18)
        Me.TBTiempoANafta.TabIndex = 42
        Me.TBTiempoANafta.Text = "0:00"
        '
        'GrpNroDeSerie
        '
        Me.GrpNroDeSerie.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpNroDeSerie.Controls.Add(Me.TBNroDeSerie)
        Me.GrpNroDeSerie.Controls.Add(Me.LblGrpNroDeSerie)
        Me.GrpNroDeSerie.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpNroDeSerie.Location = New System.Drawing.Point(0, 91)
        Me.GrpNroDeSerie.Margin = New System.Windows.Forms.Padding(0)
        Me.GrpNroDeSerie.Name = "GrpNroDeSerie"
        Me.GrpNroDeSerie.Size = New System.Drawing.Size(290, 59)
        Me.GrpNroDeSerie.TabIndex = 11
        Me.GrpNroDeSerie.TabStop = False
        Me.GrpNroDeSerie.Text = "Nro de serie"
        '
        'TBNroDeSerie
        '
        Me.TBNroDeSerie.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBNroDeSerie.BackColor = System.Drawing.Color.Black
        Me.TBNroDeSerie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBNroDeSerie.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBNroDeSerie.ForeColor = System.Drawing.Color.White
        Me.TBNroDeSerie.Location = New System.Drawing.Point(6, 30)
        Me.TBNroDeSerie.Name = "TBNroDeSerie"
        Me.TBNroDeSerie.ReadOnly = True
        Me.TBNroDeSerie.Size = New System.Drawing.Size(283, 20)
        Me.TBNroDeSerie.TabIndex = 40
        Me.TBNroDeSerie.Text = "nhfffllaamddsss"
        Me.TBNroDeSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblGrpNroDeSerie
        '
        Me.LblGrpNroDeSerie.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpNroDeSerie.Location = New System.Drawing.Point(6, 0)
        Me.LblGrpNroDeSerie.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpNroDeSerie.Name = "LblGrpNroDeSerie"
        Me.LblGrpNroDeSerie.Size = New System.Drawing.Size(150, 20)
        Me.LblGrpNroDeSerie.TabIndex = 39
        Me.LblGrpNroDeSerie.Text = "Número de Serie"
        '
        'TLPBotones
        '
        Me.TLPBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLPBotones.ColumnCount = 1
        Me.TLPBotones.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBotones.Controls.Add(Me.BtnSalir, 0, 6)
        Me.TLPBotones.Controls.Add(Me.BtnBorrar, 0, 3)
        Me.TLPBotones.Location = New System.Drawing.Point(0, 0)
        Me.TLPBotones.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPBotones.Name = "TLPBotones"
        Me.TLPBotones.RowCount = 7
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TLPBotones.Size = New System.Drawing.Size(165, 450)
        Me.TLPBotones.TabIndex = 0
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnSalir.BackColor = System.Drawing.Color.Black
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Location = New System.Drawing.Point(5, 407)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(155, 40)
        Me.BtnSalir.TabIndex = 2
        Me.BtnSalir.Text = "Salir (Esc)"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnBorrar
        '
        Me.BtnBorrar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnBorrar.BackColor = System.Drawing.Color.Black
        Me.BtnBorrar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBorrar.Location = New System.Drawing.Point(5, 216)
        Me.BtnBorrar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnBorrar.Name = "BtnBorrar"
        Me.BtnBorrar.Size = New System.Drawing.Size(155, 40)
        Me.BtnBorrar.TabIndex = 1
        Me.BtnBorrar.Text = "Borrar (B)"
        Me.BtnBorrar.UseVisualStyleBackColor = False
        '
        'FrmDiagnostico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TLPPagina)
        Me.Controls.Add(Me.TLPMostrar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GrBTecla)
        Me.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FrmDiagnostico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diagnóstico"
        Me.TLPMostrar.ResumeLayout(False)
        Me.GrBTecla.ResumeLayout(False)
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPPagina.ResumeLayout(False)
        Me.TLPCentral.ResumeLayout(False)
        Me.TLPAveriasYDiagnostico.ResumeLayout(False)
        Me.GrpDatos.ResumeLayout(False)
        Me.GrpDatos.PerformLayout()
        Me.TLPDiagnosticoYDatos.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.GrBMotor.ResumeLayout(False)
        Me.GrBMotor.PerformLayout()
        Me.TLPInyectores.ResumeLayout(False)
        Me.GrpExcluirInyectoresGAs.ResumeLayout(False)
        Me.TLPInyectoresGas.ResumeLayout(False)
        Me.GrpInyectoresDeNafta.ResumeLayout(False)
        Me.TLPInyectoresNafta.ResumeLayout(False)
        Me.TLPSensoresYDatos.ResumeLayout(False)
        Me.GrpSensores.ResumeLayout(False)
        Me.TLPSensores.ResumeLayout(False)
        Me.PnlBaseTempGas.ResumeLayout(False)
        Me.PnlBaseLambda1.ResumeLayout(False)
        Me.PnlBaseLambda2.ResumeLayout(False)
        Me.PnlBaseTempRed.ResumeLayout(False)
        Me.TLPDatos.ResumeLayout(False)
        Me.GrpTiempo.ResumeLayout(False)
        Me.TLPTiempo.ResumeLayout(False)
        Me.TLPTiempo.PerformLayout()
        Me.GrpNroDeSerie.ResumeLayout(False)
        Me.GrpNroDeSerie.PerformLayout()
        Me.TLPBotones.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
