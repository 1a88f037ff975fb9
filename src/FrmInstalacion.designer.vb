Partial Class FrmInstalacion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInstalacion))
        Me.BtnMapa = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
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
        Me.LblRPMN = New System.Windows.Forms.Label()
        Me.LblOBDNombre = New System.Windows.Forms.Label()
        Me.LblOBD = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.LblTempRedN = New System.Windows.Forms.Label()
        Me.LblTempGasN = New System.Windows.Forms.Label()
        Me.LblTempRed = New System.Windows.Forms.Label()
        Me.LblTempGas = New System.Windows.Forms.Label()
        Me.GrBTecla = New System.Windows.Forms.GroupBox()
        Me.PBGas = New System.Windows.Forms.PictureBox()
        Me.PB4_4 = New System.Windows.Forms.PictureBox()
        Me.PBNafta = New System.Windows.Forms.PictureBox()
        Me.BtnTecla = New System.Windows.Forms.Button()
        Me.PB3_4 = New System.Windows.Forms.PictureBox()
        Me.PBRes = New System.Windows.Forms.PictureBox()
        Me.PB2_4 = New System.Windows.Forms.PictureBox()
        Me.PB1_4 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GrBMotor = New System.Windows.Forms.GroupBox()
        Me.LblGrpInyectoresDeNafta = New System.Windows.Forms.Label()
        Me.TLPMotor = New System.Windows.Forms.TableLayoutPanel()
        Me.CBTipoRPM = New System.Windows.Forms.ComboBox()
        Me.CBPulsos = New System.Windows.Forms.ComboBox()
        Me.CBInyectores = New System.Windows.Forms.ComboBox()
        Me.CBInyeccion = New System.Windows.Forms.ComboBox()
        Me.CkBPulsosBobina = New System.Windows.Forms.CheckBox()
        Me.CBCombustible = New System.Windows.Forms.ComboBox()
        Me.LblTipoSenalRpmN = New System.Windows.Forms.Label()
        Me.LblCombustible = New System.Windows.Forms.Label()
        Me.LblInyeccion = New System.Windows.Forms.Label()
        Me.LblInyectores = New System.Windows.Forms.Label()
        Me.GrpOpciones = New System.Windows.Forms.GroupBox()
        Me.CBSalidaEV2 = New System.Windows.Forms.ComboBox()
        Me.LblSalidaEV2 = New System.Windows.Forms.Label()
        Me.LblGrpOpciones = New System.Windows.Forms.Label()
        Me.CkBOpcionesAdelantarSecuencia = New System.Windows.Forms.CheckBox()
        Me.CkBOpcionesCambioSecuencial = New System.Windows.Forms.CheckBox()
        Me.CkBEVConAntelacion = New System.Windows.Forms.CheckBox()
        Me.CkBArranqueCaliente = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LblGrpPresionDeGas = New System.Windows.Forms.Label()
        Me.TLPPresionGas = New System.Windows.Forms.TableLayoutPanel()
        Me.CBTipoNivel = New System.Windows.Forms.ComboBox()
        Me.CBTipoMAP = New System.Windows.Forms.ComboBox()
        Me.LblTipoMAP = New System.Windows.Forms.Label()
        Me.LblTipoNivel = New System.Windows.Forms.Label()
        Me.TLPValoresManometro = New System.Windows.Forms.TableLayoutPanel()
        Me.MTBRes = New System.Windows.Forms.MaskedTextBox()
        Me.MTB1_4 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB2_4 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB3_4 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl3_4 = New System.Windows.Forms.Label()
        Me.Lbl2_4 = New System.Windows.Forms.Label()
        Me.Lbl1_4 = New System.Windows.Forms.Label()
        Me.LblRes = New System.Windows.Forms.Label()
        Me.LblValorNivel = New System.Windows.Forms.Label()
        Me.GrBCambio = New System.Windows.Forms.GroupBox()
        Me.LblGrpCambio = New System.Windows.Forms.Label()
        Me.TLPCambio = New System.Windows.Forms.TableLayoutPanel()
        Me.CBRpmCambio = New System.Windows.Forms.ComboBox()
        Me.CBTipoCambio = New System.Windows.Forms.ComboBox()
        Me.MTBPresion = New System.Windows.Forms.MaskedTextBox()
        Me.MTBRetraso = New System.Windows.Forms.MaskedTextBox()
        Me.MTBTemperatura = New System.Windows.Forms.MaskedTextBox()
        Me.LblRetrasoN = New System.Windows.Forms.Label()
        Me.LblTipoCambioN = New System.Windows.Forms.Label()
        Me.LblTempMinCambioN = New System.Windows.Forms.Label()
        Me.LblRpmCambioN = New System.Windows.Forms.Label()
        Me.LblPresMinCambioN = New System.Windows.Forms.Label()
        Me.TLPPagina = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPBotones = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnReset = New System.Windows.Forms.Button()
        Me.TLPCentral = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPMotorPresionOpc = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPCambioLambdaSensOBD = New System.Windows.Forms.TableLayoutPanel()
        Me.GrpCorreccionTemp = New System.Windows.Forms.GroupBox()
        Me.TLPCorreccionTemp = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPCTGSimbolos = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCTGMenos = New System.Windows.Forms.Button()
        Me.BtnCTGMas = New System.Windows.Forms.Button()
        Me.BtnCTR20 = New System.Windows.Forms.Button()
        Me.LblCorreccionTempRed = New System.Windows.Forms.Label()
        Me.LblCorreccionTempGas = New System.Windows.Forms.Label()
        Me.BtnCTR25 = New System.Windows.Forms.Button()
        Me.BtnCTR30 = New System.Windows.Forms.Button()
        Me.BtnCTR35 = New System.Windows.Forms.Button()
        Me.BtnCTR40 = New System.Windows.Forms.Button()
        Me.BtnCTR50 = New System.Windows.Forms.Button()
        Me.BtnCTR60 = New System.Windows.Forms.Button()
        Me.BtnCTR70 = New System.Windows.Forms.Button()
        Me.BtnCTG0 = New System.Windows.Forms.Button()
        Me.BtnCTG20 = New System.Windows.Forms.Button()
        Me.BtnCTG30 = New System.Windows.Forms.Button()
        Me.BtnCTG40 = New System.Windows.Forms.Button()
        Me.BtnCTG50 = New System.Windows.Forms.Button()
        Me.BtnCTG60 = New System.Windows.Forms.Button()
        Me.BtnCTG70 = New System.Windows.Forms.Button()
        Me.LblCTR20 = New System.Windows.Forms.Label()
        Me.LblCTR25 = New System.Windows.Forms.Label()
        Me.BtnCTG10 = New System.Windows.Forms.Button()
        Me.LblCTR30 = New System.Windows.Forms.Label()
        Me.LblCTR35 = New System.Windows.Forms.Label()
        Me.LblCTR40 = New System.Windows.Forms.Label()
        Me.LblCTR50 = New System.Windows.Forms.Label()
        Me.LblCTR60 = New System.Windows.Forms.Label()
        Me.LblCTR70 = New System.Windows.Forms.Label()
        Me.LblCTG0 = New System.Windows.Forms.Label()
        Me.LblCTG10 = New System.Windows.Forms.Label()
        Me.LblCTG20 = New System.Windows.Forms.Label()
        Me.LblCTG30 = New System.Windows.Forms.Label()
        Me.LblCTG40 = New System.Windows.Forms.Label()
        Me.LblCTG50 = New System.Windows.Forms.Label()
        Me.LblCTG60 = New System.Windows.Forms.Label()
        Me.LblCTG70 = New System.Windows.Forms.Label()
        Me.TLPCTRSimbolos = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCTRMenos = New System.Windows.Forms.Button()
        Me.BtnCTRMas = New System.Windows.Forms.Button()
        Me.LblCorreccionTemp = New System.Windows.Forms.Label()
        Me.GrpSensores = New System.Windows.Forms.GroupBox()
        Me.LblSensores = New System.Windows.Forms.Label()
        Me.CkBSensoresTempGas = New System.Windows.Forms.CheckBox()
        Me.GBLambda = New System.Windows.Forms.GroupBox()
        Me.LblGrpLambda = New System.Windows.Forms.Label()
        Me.TLPLambda = New System.Windows.Forms.TableLayoutPanel()
        Me.CBLambda2 = New System.Windows.Forms.ComboBox()
        Me.CBTipoLambda = New System.Windows.Forms.ComboBox()
        Me.LblTipoLambdaN = New System.Windows.Forms.Label()
        Me.LblCorrectorLambda2 = New System.Windows.Forms.Label()
        Me.LblLambda2 = New System.Windows.Forms.Label()
        Me.MTBCorrecLambda2 = New System.Windows.Forms.MaskedTextBox()
        Me.GrpOBD = New System.Windows.Forms.GroupBox()
        Me.LblGrpOBD = New System.Windows.Forms.Label()
        Me.TLPOBD = New System.Windows.Forms.TableLayoutPanel()
        Me.LblTipoOBDN = New System.Windows.Forms.Label()
        Me.LblCorrectorOBDN = New System.Windows.Forms.Label()
        Me.CBTipoOBD = New System.Windows.Forms.ComboBox()
        Me.CBCorrectorOBD = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TLPMostrar.SuspendLayout()
        Me.GrBTecla.SuspendLayout()
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrBMotor.SuspendLayout()
        Me.TLPMotor.SuspendLayout()
        Me.GrpOpciones.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TLPPresionGas.SuspendLayout()
        Me.TLPValoresManometro.SuspendLayout()
        Me.GrBCambio.SuspendLayout()
        Me.TLPCambio.SuspendLayout()
        Me.TLPPagina.SuspendLayout()
        Me.TLPBotones.SuspendLayout()
        Me.TLPCentral.SuspendLayout()
        Me.TLPMotorPresionOpc.SuspendLayout()
        Me.TLPCambioLambdaSensOBD.SuspendLayout()
        Me.GrpCorreccionTemp.SuspendLayout()
        Me.TLPCorreccionTemp.SuspendLayout()
        Me.TLPCTGSimbolos.SuspendLayout()
        Me.TLPCTRSimbolos.SuspendLayout()
        Me.GrpSensores.SuspendLayout()
        Me.GBLambda.SuspendLayout()
        Me.TLPLambda.SuspendLayout()
        Me.GrpOBD.SuspendLayout()
        Me.TLPOBD.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnMapa
        '
        Me.BtnMapa.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnMapa.BackColor = System.Drawing.Color.Black
        Me.BtnMapa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMapa.Location = New System.Drawing.Point(5, 88)
        Me.BtnMapa.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnMapa.Name = "BtnMapa"
        Me.BtnMapa.Size = New System.Drawing.Size(155, 40)
        Me.BtnMapa.TabIndex = 1
        Me.BtnMapa.Text = "Mapa (M)"
        Me.BtnMapa.UseVisualStyleBackColor = False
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
        Me.BtnSalir.TabIndex = 3
        Me.BtnSalir.Text = "Salir (Esc)"
        Me.BtnSalir.UseVisualStyleBackColor = False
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
        Me.TLPMostrar.Controls.Add(Me.LblRPMN, 0, 0)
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
        Me.TLPMostrar.Size = New System.Drawing.Size(672, 91)
        Me.TLPMostrar.TabIndex = 5
        '
        'LblOx2
        '
        Me.LblOx2.Anchor = System.Windows.Forms.AnchorStyles.Left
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
        Me.LblLambda2N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblLambda2N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda2N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda2N.Location = New System.Drawing.Point(523, 30)
        Me.LblLambda2N.Name = "LblLambda2N"
        Me.LblLambda2N.Size = New System.Drawing.Size(98, 30)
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
        Me.LblMAPN.Location = New System.Drawing.Point(361, 30)
        Me.LblMAPN.Name = "LblMAPN"
        Me.LblMAPN.Size = New System.Drawing.Size(104, 30)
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
        Me.LblOx1.Anchor = System.Windows.Forms.AnchorStyles.Left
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
        Me.LblLambda1N.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblLambda1N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda1N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda1N.Location = New System.Drawing.Point(523, 0)
        Me.LblLambda1N.Name = "LblLambda1N"
        Me.LblLambda1N.Size = New System.Drawing.Size(98, 30)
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
        'LblRPMN
        '
        Me.LblRPMN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblRPMN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRPMN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblRPMN.Location = New System.Drawing.Point(3, 0)
        Me.LblRPMN.Name = "LblRPMN"
        Me.LblRPMN.Size = New System.Drawing.Size(111, 30)
        Me.LblRPMN.TabIndex = 11
        Me.LblRPMN.Text = "Vueltas [rpm]"
        Me.LblRPMN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOBDNombre
        '
        Me.LblOBDNombre.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblOBDNombre.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOBDNombre.ForeColor = System.Drawing.Color.DarkGray
        Me.LblOBDNombre.Location = New System.Drawing.Point(569, 60)
        Me.LblOBDNombre.Name = "LblOBDNombre"
        Me.LblOBDNombre.Size = New System.Drawing.Size(52, 31)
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
        Me.GrBTecla.TabIndex = 6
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
        Me.BtnTecla.TabIndex = 28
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Location = New System.Drawing.Point(109, 445)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(677, 116)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'GrBMotor
        '
        Me.GrBMotor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrBMotor.Controls.Add(Me.LblGrpInyectoresDeNafta)
        Me.GrBMotor.Controls.Add(Me.TLPMotor)
        Me.GrBMotor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrBMotor.Location = New System.Drawing.Point(1, 1)
        Me.GrBMotor.Margin = New System.Windows.Forms.Padding(1)
        Me.GrBMotor.Name = "GrBMotor"
        Me.GrBMotor.Padding = New System.Windows.Forms.Padding(2)
        Me.GrBMotor.Size = New System.Drawing.Size(301, 131)
        Me.GrBMotor.TabIndex = 8
        Me.GrBMotor.TabStop = False
        '
        'LblGrpInyectoresDeNafta
        '
        Me.LblGrpInyectoresDeNafta.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpInyectoresDeNafta.Location = New System.Drawing.Point(5, 0)
        Me.LblGrpInyectoresDeNafta.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpInyectoresDeNafta.Name = "LblGrpInyectoresDeNafta"
        Me.LblGrpInyectoresDeNafta.Size = New System.Drawing.Size(71, 20)
        Me.LblGrpInyectoresDeNafta.TabIndex = 37
        Me.LblGrpInyectoresDeNafta.Text = "Motor"
        '
        'TLPMotor
        '
        Me.TLPMotor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPMotor.ColumnCount = 2
        Me.TLPMotor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.54546!))
        Me.TLPMotor.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.45454!))
        Me.TLPMotor.Controls.Add(Me.CBTipoRPM, 1, 4)
        Me.TLPMotor.Controls.Add(Me.CBPulsos, 1, 3)
        Me.TLPMotor.Controls.Add(Me.CBInyectores, 1, 2)
        Me.TLPMotor.Controls.Add(Me.CBInyeccion, 1, 1)
        Me.TLPMotor.Controls.Add(Me.CkBPulsosBobina, 0, 3)
        Me.TLPMotor.Controls.Add(Me.CBCombustible, 1, 0)
        Me.TLPMotor.Controls.Add(Me.LblTipoSenalRpmN, 0, 4)
        Me.TLPMotor.Controls.Add(Me.LblCombustible, 0, 0)
        Me.TLPMotor.Controls.Add(Me.LblInyeccion, 0, 1)
        Me.TLPMotor.Controls.Add(Me.LblInyectores, 0, 2)
        Me.TLPMotor.Location = New System.Drawing.Point(4, 18)
        Me.TLPMotor.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPMotor.Name = "TLPMotor"
        Me.TLPMotor.RowCount = 5
        Me.TLPMotor.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.861635!))
        Me.TLPMotor.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.861635!))
        Me.TLPMotor.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.07727!))
        Me.TLPMotor.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.07727!))
        Me.TLPMotor.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.12219!))
        Me.TLPMotor.Size = New System.Drawing.Size(296, 101)
        Me.TLPMotor.TabIndex = 36
        '
        'CBTipoRPM
        '
        Me.CBTipoRPM.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CBTipoRPM.BackColor = System.Drawing.Color.Black
        Me.CBTipoRPM.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTipoRPM.ForeColor = System.Drawing.Color.White
        Me.CBTipoRPM.FormattingEnabled = True
        Me.CBTipoRPM.Items.AddRange(New Object() {"Fuerte", "Débil"})
        Me.CBTipoRPM.Location = New System.Drawing.Point(164, 73)
        Me.CBTipoRPM.Name = "CBTipoRPM"
        Me.CBTipoRPM.Size = New System.Drawing.Size(120, 26)
        Me.CBTipoRPM.TabIndex = 9
        '
        'CBPulsos
        '
        Me.CBPulsos.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CBPulsos.BackColor = System.Drawing.Color.Black
        Me.CBPulsos.DropDownHeight = 57
        Me.CBPulsos.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBPulsos.ForeColor = System.Drawing.Color.White
        Me.CBPulsos.FormattingEnabled = True
        Me.CBPulsos.IntegralHeight = False
        Me.CBPulsos.Items.AddRange(New Object() {"0,5 x vuelta", "1 x vuelta", "2 x vuelta"})
        Me.CBPulsos.Location = New System.Drawing.Point(164, 45)
        Me.CBPulsos.Name = "CBPulsos"
        Me.CBPulsos.Size = New System.Drawing.Size(120, 26)
        Me.CBPulsos.TabIndex = 8
        '
        'CBInyectores
        '
        Me.CBInyectores.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CBInyectores.BackColor = System.Drawing.Color.Black
        Me.CBInyectores.DropDownHeight = 95
        Me.CBInyectores.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBInyectores.ForeColor = System.Drawing.Color.White
        Me.CBInyectores.FormattingEnabled = True
        Me.CBInyectores.IntegralHeight = False
        Me.CBInyectores.ItemHeight = 18
        Me.CBInyectores.Items.AddRange(New Object() {"Valtek", "I-PLUS", "Valtek34", "IG1 2ohm", "IG1 3ohm", "IG3 2ohm", "IG3 2,8ohm"})
        Me.CBInyectores.Location = New System.Drawing.Point(164, 17)
        Me.CBInyectores.Name = "CBInyectores"
        Me.CBInyectores.Size = New System.Drawing.Size(120, 26)
        Me.CBInyectores.TabIndex = 6
        '
        'CBInyeccion
        '
        Me.CBInyeccion.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CBInyeccion.BackColor = System.Drawing.Color.Black
        Me.CBInyeccion.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBInyeccion.ForeColor = System.Drawing.Color.White
        Me.CBInyeccion.FormattingEnabled = True
        Me.CBInyeccion.Items.AddRange(New Object() {"Secuencial", "Full Group"})
        Me.CBInyeccion.Location = New System.Drawing.Point(164, 10)
        Me.CBInyeccion.Name = "CBInyeccion"
        Me.CBInyeccion.Size = New System.Drawing.Size(120, 26)
        Me.CBInyeccion.TabIndex = 5
        '
        'CkBPulsosBobina
        '
        Me.CkBPulsosBobina.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CkBPulsosBobina.Checked = True
        Me.CkBPulsosBobina.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkBPulsosBobina.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBPulsosBobina.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBPulsosBobina.Location = New System.Drawing.Point(11, 45)
        Me.CkBPulsosBobina.Name = "CkBPulsosBobina"
        Me.CkBPulsosBobina.Size = New System.Drawing.Size(147, 22)
        Me.CkBPulsosBobina.TabIndex = 7
        Me.CkBPulsosBobina.Text = "Pulsos de bobina"
        Me.CkBPulsosBobina.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CkBPulsosBobina.UseVisualStyleBackColor = True
        '
        'CBCombustible
        '
        Me.CBCombustible.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CBCombustible.BackColor = System.Drawing.Color.Black
        Me.CBCombustible.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBCombustible.ForeColor = System.Drawing.Color.White
        Me.CBCombustible.FormattingEnabled = True
        Me.CBCombustible.Items.AddRange(New Object() {"GNC", "GLP"})
        Me.CBCombustible.Location = New System.Drawing.Point(164, 3)
        Me.CBCombustible.Name = "CBCombustible"
        Me.CBCombustible.Size = New System.Drawing.Size(120, 26)
        Me.CBCombustible.TabIndex = 4
        '
        'LblTipoSenalRpmN
        '
        Me.LblTipoSenalRpmN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTipoSenalRpmN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoSenalRpmN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTipoSenalRpmN.Location = New System.Drawing.Point(34, 75)
        Me.LblTipoSenalRpmN.Name = "LblTipoSenalRpmN"
        Me.LblTipoSenalRpmN.Size = New System.Drawing.Size(124, 20)
        Me.LblTipoSenalRpmN.TabIndex = 40
        Me.LblTipoSenalRpmN.Text = "Tipo de señal rpm"
        Me.LblTipoSenalRpmN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCombustible
        '
        Me.LblCombustible.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblCombustible.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCombustible.ForeColor = System.Drawing.Color.DarkGray
        Me.LblCombustible.Location = New System.Drawing.Point(34, 0)
        Me.LblCombustible.Name = "LblCombustible"
        Me.LblCombustible.Size = New System.Drawing.Size(124, 7)
        Me.LblCombustible.TabIndex = 36
        Me.LblCombustible.Text = "Combustible"
        Me.LblCombustible.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyeccion
        '
        Me.LblInyeccion.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyeccion.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyeccion.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyeccion.Location = New System.Drawing.Point(34, 7)
        Me.LblInyeccion.Name = "LblInyeccion"
        Me.LblInyeccion.Size = New System.Drawing.Size(124, 7)
        Me.LblInyeccion.TabIndex = 37
        Me.LblInyeccion.Text = "Inyección"
        Me.LblInyeccion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyectores
        '
        Me.LblInyectores.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblInyectores.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyectores.ForeColor = System.Drawing.Color.DarkGray
        Me.LblInyectores.Location = New System.Drawing.Point(34, 18)
        Me.LblInyectores.Name = "LblInyectores"
        Me.LblInyectores.Size = New System.Drawing.Size(124, 20)
        Me.LblInyectores.TabIndex = 38
        Me.LblInyectores.Text = "Inyectores"
        Me.LblInyectores.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrpOpciones
        '
        Me.GrpOpciones.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.GrpOpciones.Controls.Add(Me.CBSalidaEV2)
        Me.GrpOpciones.Controls.Add(Me.LblSalidaEV2)
        Me.GrpOpciones.Controls.Add(Me.LblGrpOpciones)
        Me.GrpOpciones.Controls.Add(Me.CkBOpcionesAdelantarSecuencia)
        Me.GrpOpciones.Controls.Add(Me.CkBOpcionesCambioSecuencial)
        Me.GrpOpciones.Controls.Add(Me.CkBEVConAntelacion)
        Me.GrpOpciones.Controls.Add(Me.CkBArranqueCaliente)
        Me.GrpOpciones.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpOpciones.Location = New System.Drawing.Point(1, 297)
        Me.GrpOpciones.Margin = New System.Windows.Forms.Padding(1)
        Me.GrpOpciones.Name = "GrpOpciones"
        Me.GrpOpciones.Size = New System.Drawing.Size(301, 146)
        Me.GrpOpciones.TabIndex = 9
        Me.GrpOpciones.TabStop = False
        '
        'CBSalidaEV2
        '
        Me.CBSalidaEV2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBSalidaEV2.BackColor = System.Drawing.Color.Black
        Me.CBSalidaEV2.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBSalidaEV2.ForeColor = System.Drawing.Color.White
        Me.CBSalidaEV2.FormattingEnabled = True
        Me.CBSalidaEV2.Items.AddRange(New Object() {"No conectado", "EV Posterior", "Variador de avance"})
        Me.CBSalidaEV2.Location = New System.Drawing.Point(128, 106)
        Me.CBSalidaEV2.Name = "CBSalidaEV2"
        Me.CBSalidaEV2.Size = New System.Drawing.Size(166, 26)
        Me.CBSalidaEV2.TabIndex = 39
        '
        'LblSalidaEV2
        '
        Me.LblSalidaEV2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblSalidaEV2.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSalidaEV2.ForeColor = System.Drawing.Color.DarkGray
        Me.LblSalidaEV2.Location = New System.Drawing.Point(15, 107)
        Me.LblSalidaEV2.Name = "LblSalidaEV2"
        Me.LblSalidaEV2.Size = New System.Drawing.Size(107, 26)
        Me.LblSalidaEV2.TabIndex = 38
        Me.LblSalidaEV2.Text = "Salida EV#2"
        Me.LblSalidaEV2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblGrpOpciones
        '
        Me.LblGrpOpciones.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpOpciones.Location = New System.Drawing.Point(5, 0)
        Me.LblGrpOpciones.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpOpciones.Name = "LblGrpOpciones"
        Me.LblGrpOpciones.Size = New System.Drawing.Size(97, 20)
        Me.LblGrpOpciones.TabIndex = 28
        Me.LblGrpOpciones.Text = "Opciones"
        '
        'CkBOpcionesAdelantarSecuencia
        '
        Me.CkBOpcionesAdelantarSecuencia.AutoSize = True
        Me.CkBOpcionesAdelantarSecuencia.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBOpcionesAdelantarSecuencia.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBOpcionesAdelantarSecuencia.Location = New System.Drawing.Point(9, 65)
        Me.CkBOpcionesAdelantarSecuencia.Name = "CkBOpcionesAdelantarSecuencia"
        Me.CkBOpcionesAdelantarSecuencia.Size = New System.Drawing.Size(162, 21)
        Me.CkBOpcionesAdelantarSecuencia.TabIndex = 25
        Me.CkBOpcionesAdelantarSecuencia.Text = "Adelantar secuencia"
        Me.CkBOpcionesAdelantarSecuencia.UseVisualStyleBackColor = True
        '
        'CkBOpcionesCambioSecuencial
        '
        Me.CkBOpcionesCambioSecuencial.AutoSize = True
        Me.CkBOpcionesCambioSecuencial.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBOpcionesCambioSecuencial.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBOpcionesCambioSecuencial.Location = New System.Drawing.Point(9, 45)
        Me.CkBOpcionesCambioSecuencial.MaximumSize = New System.Drawing.Size(200, 25)
        Me.CkBOpcionesCambioSecuencial.Name = "CkBOpcionesCambioSecuencial"
        Me.CkBOpcionesCambioSecuencial.Size = New System.Drawing.Size(151, 21)
        Me.CkBOpcionesCambioSecuencial.TabIndex = 24
        Me.CkBOpcionesCambioSecuencial.Text = "Cambio secuencial"
        Me.CkBOpcionesCambioSecuencial.UseVisualStyleBackColor = True
        '
        'CkBEVConAntelacion
        '
        Me.CkBEVConAntelacion.AutoSize = True
        Me.CkBEVConAntelacion.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBEVConAntelacion.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBEVConAntelacion.Location = New System.Drawing.Point(9, 85)
        Me.CkBEVConAntelacion.Name = "CkBEVConAntelacion"
        Me.CkBEVConAntelacion.Size = New System.Drawing.Size(287, 21)
        Me.CkBEVConAntelacion.TabIndex = 27
        Me.CkBEVConAntelacion.Text = "Electroválvulas abiertas con antelación"
        Me.CkBEVConAntelacion.UseVisualStyleBackColor = True
        '
        'CkBArranqueCaliente
        '
        Me.CkBArranqueCaliente.AutoSize = True
        Me.CkBArranqueCaliente.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBArranqueCaliente.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBArranqueCaliente.Location = New System.Drawing.Point(9, 25)
        Me.CkBArranqueCaliente.Name = "CkBArranqueCaliente"
        Me.CkBArranqueCaliente.Size = New System.Drawing.Size(255, 21)
        Me.CkBArranqueCaliente.TabIndex = 23
        Me.CkBArranqueCaliente.Text = "Arranque a gas con motor caliente"
        Me.CkBArranqueCaliente.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox5.Controls.Add(Me.LblGrpPresionDeGas)
        Me.GroupBox5.Controls.Add(Me.TLPPresionGas)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox5.Location = New System.Drawing.Point(1, 134)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(301, 156)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        '
        'LblGrpPresionDeGas
        '
        Me.LblGrpPresionDeGas.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpPresionDeGas.Location = New System.Drawing.Point(5, 0)
        Me.LblGrpPresionDeGas.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpPresionDeGas.Name = "LblGrpPresionDeGas"
        Me.LblGrpPresionDeGas.Size = New System.Drawing.Size(146, 20)
        Me.LblGrpPresionDeGas.TabIndex = 39
        Me.LblGrpPresionDeGas.Text = "Presión de Gas"
        '
        'TLPPresionGas
        '
        Me.TLPPresionGas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPPresionGas.ColumnCount = 2
        Me.TLPPresionGas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.66667!))
        Me.TLPPresionGas.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.33333!))
        Me.TLPPresionGas.Controls.Add(Me.CBTipoNivel, 1, 1)
        Me.TLPPresionGas.Controls.Add(Me.CBTipoMAP, 1, 0)
        Me.TLPPresionGas.Controls.Add(Me.LblTipoMAP, 0, 0)
        Me.TLPPresionGas.Controls.Add(Me.LblTipoNivel, 0, 1)
        Me.TLPPresionGas.Controls.Add(Me.TLPValoresManometro, 1, 2)
        Me.TLPPresionGas.Controls.Add(Me.LblValorNivel, 0, 2)
        Me.TLPPresionGas.Location = New System.Drawing.Point(3, 32)
        Me.TLPPresionGas.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPPresionGas.Name = "TLPPresionGas"
        Me.TLPPresionGas.RowCount = 3
        Me.TLPPresionGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TLPPresionGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.66667!))
        Me.TLPPresionGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.16667!))
        Me.TLPPresionGas.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPPresionGas.Size = New System.Drawing.Size(294, 120)
        Me.TLPPresionGas.TabIndex = 38
        '
        'CBTipoNivel
        '
        Me.CBTipoNivel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBTipoNivel.BackColor = System.Drawing.Color.Black
        Me.CBTipoNivel.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTipoNivel.ForeColor = System.Drawing.Color.White
        Me.CBTipoNivel.FormattingEnabled = True
        Me.CBTipoNivel.Items.AddRange(New Object() {"Estándar", "No estándar", "No estándar invertido"})
        Me.CBTipoNivel.Location = New System.Drawing.Point(125, 58)
        Me.CBTipoNivel.Name = "CBTipoNivel"
        Me.CBTipoNivel.Size = New System.Drawing.Size(166, 26)
        Me.CBTipoNivel.TabIndex = 16
        '
        'CBTipoMAP
        '
        Me.CBTipoMAP.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBTipoMAP.BackColor = System.Drawing.Color.Black
        Me.CBTipoMAP.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTipoMAP.ForeColor = System.Drawing.Color.White
        Me.CBTipoMAP.FormattingEnabled = True
        Me.CBTipoMAP.Items.AddRange(New Object() {"No instalado", "M025"})
        Me.CBTipoMAP.Location = New System.Drawing.Point(125, 10)
        Me.CBTipoMAP.Name = "CBTipoMAP"
        Me.CBTipoMAP.Size = New System.Drawing.Size(166, 26)
        Me.CBTipoMAP.TabIndex = 15
        '
        'LblTipoMAP
        '
        Me.LblTipoMAP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTipoMAP.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoMAP.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTipoMAP.Location = New System.Drawing.Point(3, 0)
        Me.LblTipoMAP.Name = "LblTipoMAP"
        Me.LblTipoMAP.Size = New System.Drawing.Size(116, 47)
        Me.LblTipoMAP.TabIndex = 36
        Me.LblTipoMAP.Text = "Tipo de sensor MAP"
        Me.LblTipoMAP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTipoNivel
        '
        Me.LblTipoNivel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTipoNivel.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoNivel.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTipoNivel.Location = New System.Drawing.Point(3, 47)
        Me.LblTipoNivel.Name = "LblTipoNivel"
        Me.LblTipoNivel.Size = New System.Drawing.Size(116, 49)
        Me.LblTipoNivel.TabIndex = 37
        Me.LblTipoNivel.Text = "Tipo de sensor Nivel"
        Me.LblTipoNivel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TLPValoresManometro
        '
        Me.TLPValoresManometro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPValoresManometro.ColumnCount = 4
        Me.TLPValoresManometro.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPValoresManometro.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPValoresManometro.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPValoresManometro.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPValoresManometro.Controls.Add(Me.MTBRes, 0, 1)
        Me.TLPValoresManometro.Controls.Add(Me.MTB1_4, 0, 1)
        Me.TLPValoresManometro.Controls.Add(Me.MTB2_4, 0, 1)
        Me.TLPValoresManometro.Controls.Add(Me.MTB3_4, 0, 1)
        Me.TLPValoresManometro.Controls.Add(Me.Lbl3_4, 3, 0)
        Me.TLPValoresManometro.Controls.Add(Me.Lbl2_4, 2, 0)
        Me.TLPValoresManometro.Controls.Add(Me.Lbl1_4, 1, 0)
        Me.TLPValoresManometro.Controls.Add(Me.LblRes, 0, 0)
        Me.TLPValoresManometro.Location = New System.Drawing.Point(123, 97)
        Me.TLPValoresManometro.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPValoresManometro.Name = "TLPValoresManometro"
        Me.TLPValoresManometro.RowCount = 2
        Me.TLPValoresManometro.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 42.59259!))
        Me.TLPValoresManometro.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 57.40741!))
        Me.TLPValoresManometro.Size = New System.Drawing.Size(170, 22)
        Me.TLPValoresManometro.TabIndex = 48
        '
        'MTBRes
        '
        Me.MTBRes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTBRes.AsciiOnly = True
        Me.MTBRes.BackColor = System.Drawing.Color.Black
        Me.MTBRes.BeepOnError = True
        Me.MTBRes.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBRes.ForeColor = System.Drawing.Color.White
        Me.MTBRes.Location = New System.Drawing.Point(3, 12)
        Me.MTBRes.Mask = "000"
        Me.MTBRes.MaximumSize = New System.Drawing.Size(40, 25)
        Me.MTBRes.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBRes.Name = "MTBRes"
        Me.MTBRes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBRes.Size = New System.Drawing.Size(36, 25)
        Me.MTBRes.TabIndex = 17
        Me.MTBRes.Text = "0"
        Me.MTBRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBRes.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB1_4
        '
        Me.MTB1_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTB1_4.AsciiOnly = True
        Me.MTB1_4.BackColor = System.Drawing.Color.Black
        Me.MTB1_4.BeepOnError = True
        Me.MTB1_4.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB1_4.ForeColor = System.Drawing.Color.White
        Me.MTB1_4.Location = New System.Drawing.Point(45, 12)
        Me.MTB1_4.Mask = "000"
        Me.MTB1_4.MaximumSize = New System.Drawing.Size(40, 25)
        Me.MTB1_4.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB1_4.Name = "MTB1_4"
        Me.MTB1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB1_4.Size = New System.Drawing.Size(36, 25)
        Me.MTB1_4.TabIndex = 18
        Me.MTB1_4.Text = "0"
        Me.MTB1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB1_4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB2_4
        '
        Me.MTB2_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTB2_4.AsciiOnly = True
        Me.MTB2_4.BackColor = System.Drawing.Color.Black
        Me.MTB2_4.BeepOnError = True
        Me.MTB2_4.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB2_4.ForeColor = System.Drawing.Color.White
        Me.MTB2_4.Location = New System.Drawing.Point(87, 12)
        Me.MTB2_4.Mask = "000"
        Me.MTB2_4.MaximumSize = New System.Drawing.Size(40, 25)
        Me.MTB2_4.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB2_4.Name = "MTB2_4"
        Me.MTB2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB2_4.Size = New System.Drawing.Size(36, 25)
        Me.MTB2_4.TabIndex = 19
        Me.MTB2_4.Text = "0"
        Me.MTB2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB2_4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB3_4
        '
        Me.MTB3_4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTB3_4.AsciiOnly = True
        Me.MTB3_4.BackColor = System.Drawing.Color.Black
        Me.MTB3_4.BeepOnError = True
        Me.MTB3_4.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB3_4.ForeColor = System.Drawing.Color.White
        Me.MTB3_4.Location = New System.Drawing.Point(129, 12)
        Me.MTB3_4.Mask = "000"
        Me.MTB3_4.MaximumSize = New System.Drawing.Size(40, 25)
        Me.MTB3_4.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB3_4.Name = "MTB3_4"
        Me.MTB3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB3_4.Size = New System.Drawing.Size(38, 25)
        Me.MTB3_4.TabIndex = 20
        Me.MTB3_4.Text = "0"
        Me.MTB3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB3_4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl3_4
        '
        Me.Lbl3_4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl3_4.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3_4.ForeColor = System.Drawing.Color.Green
        Me.Lbl3_4.Location = New System.Drawing.Point(129, 1)
        Me.Lbl3_4.Name = "Lbl3_4"
        Me.Lbl3_4.Size = New System.Drawing.Size(38, 7)
        Me.Lbl3_4.TabIndex = 52
        Me.Lbl3_4.Text = "3/4"
        Me.Lbl3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2_4
        '
        Me.Lbl2_4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl2_4.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2_4.ForeColor = System.Drawing.Color.LightGreen
        Me.Lbl2_4.Location = New System.Drawing.Point(87, 1)
        Me.Lbl2_4.Name = "Lbl2_4"
        Me.Lbl2_4.Size = New System.Drawing.Size(36, 7)
        Me.Lbl2_4.TabIndex = 51
        Me.Lbl2_4.Text = "2/4"
        Me.Lbl2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1_4
        '
        Me.Lbl1_4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl1_4.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1_4.ForeColor = System.Drawing.Color.YellowGreen
        Me.Lbl1_4.Location = New System.Drawing.Point(45, 1)
        Me.Lbl1_4.Name = "Lbl1_4"
        Me.Lbl1_4.Size = New System.Drawing.Size(36, 7)
        Me.Lbl1_4.TabIndex = 50
        Me.Lbl1_4.Text = "1/4"
        Me.Lbl1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRes
        '
        Me.LblRes.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblRes.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRes.ForeColor = System.Drawing.Color.Red
        Me.LblRes.Location = New System.Drawing.Point(3, 1)
        Me.LblRes.Name = "LblRes"
        Me.LblRes.Size = New System.Drawing.Size(36, 7)
        Me.LblRes.TabIndex = 49
        Me.LblRes.Text = "Res."
        Me.LblRes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValorNivel
        '
        Me.LblValorNivel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblValorNivel.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValorNivel.ForeColor = System.Drawing.Color.DarkGray
        Me.LblValorNivel.Location = New System.Drawing.Point(3, 100)
        Me.LblValorNivel.Name = "LblValorNivel"
        Me.LblValorNivel.Size = New System.Drawing.Size(116, 20)
        Me.LblValorNivel.TabIndex = 49
        Me.LblValorNivel.Text = "Valor [0-255]"
        Me.LblValorNivel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrBCambio
        '
        Me.GrBCambio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrBCambio.Controls.Add(Me.LblGrpCambio)
        Me.GrBCambio.Controls.Add(Me.TLPCambio)
        Me.GrBCambio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrBCambio.Location = New System.Drawing.Point(1, 1)
        Me.GrBCambio.Margin = New System.Windows.Forms.Padding(1)
        Me.GrBCambio.Name = "GrBCambio"
        Me.GrBCambio.Padding = New System.Windows.Forms.Padding(2)
        Me.GrBCambio.Size = New System.Drawing.Size(293, 140)
        Me.GrBCambio.TabIndex = 10
        Me.GrBCambio.TabStop = False
        '
        'LblGrpCambio
        '
        Me.LblGrpCambio.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpCambio.Location = New System.Drawing.Point(5, 0)
        Me.LblGrpCambio.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpCambio.Name = "LblGrpCambio"
        Me.LblGrpCambio.Size = New System.Drawing.Size(79, 20)
        Me.LblGrpCambio.TabIndex = 47
        Me.LblGrpCambio.Text = "Cambio"
        '
        'TLPCambio
        '
        Me.TLPCambio.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPCambio.ColumnCount = 2
        Me.TLPCambio.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.6787!))
        Me.TLPCambio.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.3213!))
        Me.TLPCambio.Controls.Add(Me.CBRpmCambio, 1, 1)
        Me.TLPCambio.Controls.Add(Me.CBTipoCambio, 1, 0)
        Me.TLPCambio.Controls.Add(Me.MTBPresion, 1, 2)
        Me.TLPCambio.Controls.Add(Me.MTBRetraso, 1, 4)
        Me.TLPCambio.Controls.Add(Me.MTBTemperatura, 1, 3)
        Me.TLPCambio.Controls.Add(Me.LblRetrasoN, 0, 4)
        Me.TLPCambio.Controls.Add(Me.LblTipoCambioN, 0, 0)
        Me.TLPCambio.Controls.Add(Me.LblTempMinCambioN, 0, 3)
        Me.TLPCambio.Controls.Add(Me.LblRpmCambioN, 0, 1)
        Me.TLPCambio.Controls.Add(Me.LblPresMinCambioN, 0, 2)
        Me.TLPCambio.Location = New System.Drawing.Point(5, 12)
        Me.TLPCambio.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPCambio.Name = "TLPCambio"
        Me.TLPCambio.RowCount = 5
        Me.TLPCambio.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TLPCambio.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCambio.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCambio.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCambio.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCambio.Size = New System.Drawing.Size(285, 125)
        Me.TLPCambio.TabIndex = 46
        '
        'CBRpmCambio
        '
        Me.CBRpmCambio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CBRpmCambio.BackColor = System.Drawing.Color.Black
        Me.CBRpmCambio.DropDownHeight = 90
        Me.CBRpmCambio.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBRpmCambio.ForeColor = System.Drawing.Color.White
        Me.CBRpmCambio.FormattingEnabled = True
        Me.CBRpmCambio.IntegralHeight = False
        Me.CBRpmCambio.Items.AddRange(New Object() {"1000", "1200", "1400", "1600", "1800", "2000", "2200", "2400", "2600", "2800", "3000"})
        Me.CBRpmCambio.Location = New System.Drawing.Point(164, 8)
        Me.CBRpmCambio.Name = "CBRpmCambio"
        Me.CBRpmCambio.Size = New System.Drawing.Size(102, 26)
        Me.CBRpmCambio.TabIndex = 11
        '
        'CBTipoCambio
        '
        Me.CBTipoCambio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CBTipoCambio.BackColor = System.Drawing.Color.Black
        Me.CBTipoCambio.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTipoCambio.ForeColor = System.Drawing.Color.White
        Me.CBTipoCambio.FormattingEnabled = True
        Me.CBTipoCambio.Items.AddRange(New Object() {"Desaceleración", "Cut Off"})
        Me.CBTipoCambio.Location = New System.Drawing.Point(164, 3)
        Me.CBTipoCambio.Name = "CBTipoCambio"
        Me.CBTipoCambio.Size = New System.Drawing.Size(115, 26)
        Me.CBTipoCambio.TabIndex = 10
        '
        'MTBPresion
        '
        Me.MTBPresion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTBPresion.AsciiOnly = True
        Me.MTBPresion.BackColor = System.Drawing.Color.Black
        Me.MTBPresion.BeepOnError = True
        Me.MTBPresion.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBPresion.ForeColor = System.Drawing.Color.White
        Me.MTBPresion.Location = New System.Drawing.Point(164, 38)
        Me.MTBPresion.Mask = "9.99"
        Me.MTBPresion.MaximumSize = New System.Drawing.Size(60, 25)
        Me.MTBPresion.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBPresion.Name = "MTBPresion"
        Me.MTBPresion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBPresion.Size = New System.Drawing.Size(60, 25)
        Me.MTBPresion.TabIndex = 12
        Me.MTBPresion.Text = "0"
        Me.MTBPresion.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTBRetraso
        '
        Me.MTBRetraso.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTBRetraso.AsciiOnly = True
        Me.MTBRetraso.BackColor = System.Drawing.Color.Black
        Me.MTBRetraso.BeepOnError = True
        Me.MTBRetraso.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBRetraso.ForeColor = System.Drawing.Color.White
        Me.MTBRetraso.Location = New System.Drawing.Point(164, 98)
        Me.MTBRetraso.Mask = "000"
        Me.MTBRetraso.MaximumSize = New System.Drawing.Size(60, 25)
        Me.MTBRetraso.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBRetraso.Name = "MTBRetraso"
        Me.MTBRetraso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBRetraso.Size = New System.Drawing.Size(60, 25)
        Me.MTBRetraso.TabIndex = 14
        Me.MTBRetraso.Text = "0"
        Me.MTBRetraso.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTBTemperatura
        '
        Me.MTBTemperatura.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTBTemperatura.AsciiOnly = True
        Me.MTBTemperatura.BackColor = System.Drawing.Color.Black
        Me.MTBTemperatura.BeepOnError = True
        Me.MTBTemperatura.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBTemperatura.ForeColor = System.Drawing.Color.White
        Me.MTBTemperatura.Location = New System.Drawing.Point(164, 68)
        Me.MTBTemperatura.Mask = "00"
        Me.MTBTemperatura.MaximumSize = New System.Drawing.Size(60, 25)
        Me.MTBTemperatura.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBTemperatura.Name = "MTBTemperatura"
        Me.MTBTemperatura.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBTemperatura.Size = New System.Drawing.Size(60, 25)
        Me.MTBTemperatura.TabIndex = 13
        Me.MTBTemperatura.Text = "0"
        Me.MTBTemperatura.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LblRetrasoN
        '
        Me.LblRetrasoN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblRetrasoN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRetrasoN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblRetrasoN.Location = New System.Drawing.Point(33, 100)
        Me.LblRetrasoN.Name = "LblRetrasoN"
        Me.LblRetrasoN.Size = New System.Drawing.Size(125, 20)
        Me.LblRetrasoN.TabIndex = 40
        Me.LblRetrasoN.Text = "Retraso [s]"
        Me.LblRetrasoN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTipoCambioN
        '
        Me.LblTipoCambioN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTipoCambioN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoCambioN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTipoCambioN.Location = New System.Drawing.Point(33, 0)
        Me.LblTipoCambioN.Name = "LblTipoCambioN"
        Me.LblTipoCambioN.Size = New System.Drawing.Size(125, 5)
        Me.LblTipoCambioN.TabIndex = 36
        Me.LblTipoCambioN.Text = "Tipo"
        Me.LblTipoCambioN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTempMinCambioN
        '
        Me.LblTempMinCambioN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTempMinCambioN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempMinCambioN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTempMinCambioN.Location = New System.Drawing.Point(0, 70)
        Me.LblTempMinCambioN.Margin = New System.Windows.Forms.Padding(0)
        Me.LblTempMinCambioN.Name = "LblTempMinCambioN"
        Me.LblTempMinCambioN.Size = New System.Drawing.Size(161, 20)
        Me.LblTempMinCambioN.TabIndex = 39
        Me.LblTempMinCambioN.Text = "Temp. Red. mín. [ºC]"
        Me.LblTempMinCambioN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRpmCambioN
        '
        Me.LblRpmCambioN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblRpmCambioN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRpmCambioN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblRpmCambioN.Location = New System.Drawing.Point(33, 10)
        Me.LblRpmCambioN.Name = "LblRpmCambioN"
        Me.LblRpmCambioN.Size = New System.Drawing.Size(125, 20)
        Me.LblRpmCambioN.TabIndex = 37
        Me.LblRpmCambioN.Text = "Rpm"
        Me.LblRpmCambioN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPresMinCambioN
        '
        Me.LblPresMinCambioN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblPresMinCambioN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPresMinCambioN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPresMinCambioN.Location = New System.Drawing.Point(23, 40)
        Me.LblPresMinCambioN.Name = "LblPresMinCambioN"
        Me.LblPresMinCambioN.Size = New System.Drawing.Size(135, 20)
        Me.LblPresMinCambioN.TabIndex = 38
        Me.LblPresMinCambioN.Text = "Presión mín. [bar]"
        Me.LblPresMinCambioN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TLPPagina
        '
        Me.TLPPagina.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPPagina.ColumnCount = 2
        Me.TLPPagina.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TLPPagina.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPPagina.Controls.Add(Me.TLPBotones, 0, 0)
        Me.TLPPagina.Controls.Add(Me.TLPCentral, 1, 0)
        Me.TLPPagina.Location = New System.Drawing.Point(10, 10)
        Me.TLPPagina.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPPagina.Name = "TLPPagina"
        Me.TLPPagina.RowCount = 1
        Me.TLPPagina.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPPagina.Size = New System.Drawing.Size(775, 450)
        Me.TLPPagina.TabIndex = 11
        '
        'TLPBotones
        '
        Me.TLPBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLPBotones.ColumnCount = 1
        Me.TLPBotones.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBotones.Controls.Add(Me.BtnMapa, 0, 1)
        Me.TLPBotones.Controls.Add(Me.BtnSalir, 0, 6)
        Me.TLPBotones.Controls.Add(Me.BtnReset, 0, 2)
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
        Me.TLPBotones.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPBotones.Size = New System.Drawing.Size(165, 450)
        Me.TLPBotones.TabIndex = 0
        '
        'BtnReset
        '
        Me.BtnReset.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnReset.BackColor = System.Drawing.Color.Black
        Me.BtnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReset.Location = New System.Drawing.Point(5, 152)
        Me.BtnReset.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(155, 40)
        Me.BtnReset.TabIndex = 2
        Me.BtnReset.Text = "Reset (Z)"
        Me.BtnReset.UseVisualStyleBackColor = False
        '
        'TLPCentral
        '
        Me.TLPCentral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPCentral.ColumnCount = 2
        Me.TLPCentral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPCentral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 301.0!))
        Me.TLPCentral.Controls.Add(Me.TLPMotorPresionOpc, 0, 0)
        Me.TLPCentral.Controls.Add(Me.TLPCambioLambdaSensOBD, 1, 0)
        Me.TLPCentral.Location = New System.Drawing.Point(165, 0)
        Me.TLPCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPCentral.Name = "TLPCentral"
        Me.TLPCentral.RowCount = 1
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.66667!))
        Me.TLPCentral.Size = New System.Drawing.Size(610, 450)
        Me.TLPCentral.TabIndex = 1
        '
        'TLPMotorPresionOpc
        '
        Me.TLPMotorPresionOpc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPMotorPresionOpc.ColumnCount = 1
        Me.TLPMotorPresionOpc.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPMotorPresionOpc.Controls.Add(Me.GrpOpciones, 0, 2)
        Me.TLPMotorPresionOpc.Controls.Add(Me.GroupBox5, 0, 1)
        Me.TLPMotorPresionOpc.Controls.Add(Me.GrBMotor, 0, 0)
        Me.TLPMotorPresionOpc.Location = New System.Drawing.Point(3, 3)
        Me.TLPMotorPresionOpc.Name = "TLPMotorPresionOpc"
        Me.TLPMotorPresionOpc.RowCount = 3
        Me.TLPMotorPresionOpc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 44.93243!))
        Me.TLPMotorPresionOpc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.06757!))
        Me.TLPMotorPresionOpc.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 147.0!))
        Me.TLPMotorPresionOpc.Size = New System.Drawing.Size(303, 444)
        Me.TLPMotorPresionOpc.TabIndex = 12
        '
        'TLPCambioLambdaSensOBD
        '
        Me.TLPCambioLambdaSensOBD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPCambioLambdaSensOBD.ColumnCount = 1
        Me.TLPCambioLambdaSensOBD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPCambioLambdaSensOBD.Controls.Add(Me.GrpCorreccionTemp, 0, 3)
        Me.TLPCambioLambdaSensOBD.Controls.Add(Me.GrBCambio, 0, 0)
        Me.TLPCambioLambdaSensOBD.Controls.Add(Me.GrpSensores, 0, 2)
        Me.TLPCambioLambdaSensOBD.Controls.Add(Me.GBLambda, 0, 1)
        Me.TLPCambioLambdaSensOBD.Controls.Add(Me.GrpOBD, 0, 4)
        Me.TLPCambioLambdaSensOBD.Location = New System.Drawing.Point(312, 3)
        Me.TLPCambioLambdaSensOBD.Name = "TLPCambioLambdaSensOBD"
        Me.TLPCambioLambdaSensOBD.RowCount = 5
        Me.TLPCambioLambdaSensOBD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TLPCambioLambdaSensOBD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TLPCambioLambdaSensOBD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TLPCambioLambdaSensOBD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.TLPCambioLambdaSensOBD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPCambioLambdaSensOBD.Size = New System.Drawing.Size(295, 444)
        Me.TLPCambioLambdaSensOBD.TabIndex = 13
        '
        'GrpCorreccionTemp
        '
        Me.GrpCorreccionTemp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCorreccionTemp.Controls.Add(Me.TLPCorreccionTemp)
        Me.GrpCorreccionTemp.Controls.Add(Me.LblCorreccionTemp)
        Me.GrpCorreccionTemp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpCorreccionTemp.Location = New System.Drawing.Point(1, 276)
        Me.GrpCorreccionTemp.Margin = New System.Windows.Forms.Padding(1)
        Me.GrpCorreccionTemp.Name = "GrpCorreccionTemp"
        Me.GrpCorreccionTemp.Size = New System.Drawing.Size(293, 115)
        Me.GrpCorreccionTemp.TabIndex = 12
        Me.GrpCorreccionTemp.TabStop = False
        '
        'TLPCorreccionTemp
        '
        Me.TLPCorreccionTemp.ColumnCount = 9
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TLPCorreccionTemp.Controls.Add(Me.TLPCTGSimbolos, 0, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR20, 1, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCorreccionTempRed, 0, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCorreccionTempGas, 0, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR25, 2, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR30, 3, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR35, 4, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR40, 5, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR50, 6, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR60, 7, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTR70, 8, 0)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG0, 1, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG20, 3, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG30, 4, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG40, 5, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG50, 6, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG60, 7, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG70, 8, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR20, 1, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR25, 2, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.BtnCTG10, 2, 2)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR30, 3, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR35, 4, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR40, 5, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR50, 6, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR60, 7, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTR70, 8, 1)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG0, 1, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG10, 2, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG20, 3, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG30, 4, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG40, 5, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG50, 6, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG60, 7, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.LblCTG70, 8, 3)
        Me.TLPCorreccionTemp.Controls.Add(Me.TLPCTRSimbolos, 0, 1)
        Me.TLPCorreccionTemp.Location = New System.Drawing.Point(3, 23)
        Me.TLPCorreccionTemp.Name = "TLPCorreccionTemp"
        Me.TLPCorreccionTemp.RowCount = 4
        Me.TLPCorreccionTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCorreccionTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCorreccionTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCorreccionTemp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TLPCorreccionTemp.Size = New System.Drawing.Size(288, 90)
        Me.TLPCorreccionTemp.TabIndex = 39
        '
        'TLPCTGSimbolos
        '
        Me.TLPCTGSimbolos.ColumnCount = 2
        Me.TLPCTGSimbolos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPCTGSimbolos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPCTGSimbolos.Controls.Add(Me.BtnCTGMenos, 1, 0)
        Me.TLPCTGSimbolos.Controls.Add(Me.BtnCTGMas, 0, 0)
        Me.TLPCTGSimbolos.Location = New System.Drawing.Point(0, 66)
        Me.TLPCTGSimbolos.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPCTGSimbolos.Name = "TLPCTGSimbolos"
        Me.TLPCTGSimbolos.RowCount = 1
        Me.TLPCTGSimbolos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPCTGSimbolos.Size = New System.Drawing.Size(40, 22)
        Me.TLPCTGSimbolos.TabIndex = 72
        '
        'BtnCTGMenos
        '
        Me.BtnCTGMenos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTGMenos.BackColor = System.Drawing.Color.Navy
        Me.BtnCTGMenos.BackgroundImage = My.Resources.Resources.Menos
        Me.BtnCTGMenos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCTGMenos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTGMenos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTGMenos.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTGMenos.Location = New System.Drawing.Point(20, 0)
        Me.BtnCTGMenos.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTGMenos.Name = "BtnCTGMenos"
        Me.BtnCTGMenos.Size = New System.Drawing.Size(20, 20)
        Me.BtnCTGMenos.TabIndex = 43
        Me.BtnCTGMenos.UseVisualStyleBackColor = False
        '
        'BtnCTGMas
        '
        Me.BtnCTGMas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTGMas.BackColor = System.Drawing.Color.Navy
        Me.BtnCTGMas.BackgroundImage = My.Resources.Resources.Mas
        Me.BtnCTGMas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCTGMas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTGMas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTGMas.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTGMas.Location = New System.Drawing.Point(0, 0)
        Me.BtnCTGMas.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTGMas.Name = "BtnCTGMas"
        Me.BtnCTGMas.Size = New System.Drawing.Size(20, 20)
        Me.BtnCTGMas.TabIndex = 42
        Me.BtnCTGMas.UseVisualStyleBackColor = False
        '
        'BtnCTR20
        '
        Me.BtnCTR20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR20.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR20.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR20.Location = New System.Drawing.Point(40, 0)
        Me.BtnCTR20.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR20.Name = "BtnCTR20"
        Me.BtnCTR20.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR20.TabIndex = 39
        Me.BtnCTR20.Text = "20"
        Me.BtnCTR20.UseVisualStyleBackColor = False
        '
        'LblCorreccionTempRed
        '
        Me.LblCorreccionTempRed.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCorreccionTempRed.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCorreccionTempRed.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorreccionTempRed.ForeColor = System.Drawing.Color.DarkGray
        Me.LblCorreccionTempRed.Location = New System.Drawing.Point(1, 1)
        Me.LblCorreccionTempRed.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LblCorreccionTempRed.Name = "LblCorreccionTempRed"
        Me.LblCorreccionTempRed.Size = New System.Drawing.Size(38, 20)
        Me.LblCorreccionTempRed.TabIndex = 38
        Me.LblCorreccionTempRed.Text = "Red."
        Me.LblCorreccionTempRed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCorreccionTempGas
        '
        Me.LblCorreccionTempGas.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCorreccionTempGas.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCorreccionTempGas.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorreccionTempGas.ForeColor = System.Drawing.Color.DarkGray
        Me.LblCorreccionTempGas.Location = New System.Drawing.Point(1, 45)
        Me.LblCorreccionTempGas.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LblCorreccionTempGas.Name = "LblCorreccionTempGas"
        Me.LblCorreccionTempGas.Size = New System.Drawing.Size(38, 20)
        Me.LblCorreccionTempGas.TabIndex = 37
        Me.LblCorreccionTempGas.Text = "Gas"
        Me.LblCorreccionTempGas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnCTR25
        '
        Me.BtnCTR25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR25.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR25.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR25.Location = New System.Drawing.Point(71, 0)
        Me.BtnCTR25.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR25.Name = "BtnCTR25"
        Me.BtnCTR25.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR25.TabIndex = 40
        Me.BtnCTR25.Text = "25"
        Me.BtnCTR25.UseVisualStyleBackColor = False
        '
        'BtnCTR30
        '
        Me.BtnCTR30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR30.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR30.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR30.Location = New System.Drawing.Point(102, 0)
        Me.BtnCTR30.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR30.Name = "BtnCTR30"
        Me.BtnCTR30.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR30.TabIndex = 41
        Me.BtnCTR30.Text = "30"
        Me.BtnCTR30.UseVisualStyleBackColor = False
        '
        'BtnCTR35
        '
        Me.BtnCTR35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR35.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR35.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR35.Location = New System.Drawing.Point(133, 0)
        Me.BtnCTR35.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR35.Name = "BtnCTR35"
        Me.BtnCTR35.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR35.TabIndex = 42
        Me.BtnCTR35.Text = "35"
        Me.BtnCTR35.UseVisualStyleBackColor = False
        '
        'BtnCTR40
        '
        Me.BtnCTR40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR40.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR40.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR40.Location = New System.Drawing.Point(164, 0)
        Me.BtnCTR40.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR40.Name = "BtnCTR40"
        Me.BtnCTR40.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR40.TabIndex = 43
        Me.BtnCTR40.Text = "40"
        Me.BtnCTR40.UseVisualStyleBackColor = False
        '
        'BtnCTR50
        '
        Me.BtnCTR50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR50.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR50.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR50.Location = New System.Drawing.Point(195, 0)
        Me.BtnCTR50.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR50.Name = "BtnCTR50"
        Me.BtnCTR50.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR50.TabIndex = 44
        Me.BtnCTR50.Text = "50"
        Me.BtnCTR50.UseVisualStyleBackColor = False
        '
        'BtnCTR60
        '
        Me.BtnCTR60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR60.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR60.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR60.Location = New System.Drawing.Point(226, 0)
        Me.BtnCTR60.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR60.Name = "BtnCTR60"
        Me.BtnCTR60.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR60.TabIndex = 45
        Me.BtnCTR60.Text = "60"
        Me.BtnCTR60.UseVisualStyleBackColor = False
        '
        'BtnCTR70
        '
        Me.BtnCTR70.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTR70.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTR70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTR70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTR70.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTR70.Location = New System.Drawing.Point(257, 0)
        Me.BtnCTR70.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTR70.Name = "BtnCTR70"
        Me.BtnCTR70.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTR70.TabIndex = 46
        Me.BtnCTR70.Text = "70"
        Me.BtnCTR70.UseVisualStyleBackColor = False
        '
        'BtnCTG0
        '
        Me.BtnCTG0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG0.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG0.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG0.Location = New System.Drawing.Point(40, 44)
        Me.BtnCTG0.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG0.Name = "BtnCTG0"
        Me.BtnCTG0.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG0.TabIndex = 47
        Me.BtnCTG0.Text = "0"
        Me.BtnCTG0.UseVisualStyleBackColor = False
        '
        'BtnCTG20
        '
        Me.BtnCTG20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG20.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG20.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG20.Location = New System.Drawing.Point(102, 44)
        Me.BtnCTG20.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG20.Name = "BtnCTG20"
        Me.BtnCTG20.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG20.TabIndex = 49
        Me.BtnCTG20.Text = "20"
        Me.BtnCTG20.UseVisualStyleBackColor = False
        '
        'BtnCTG30
        '
        Me.BtnCTG30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG30.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG30.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG30.Location = New System.Drawing.Point(133, 44)
        Me.BtnCTG30.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG30.Name = "BtnCTG30"
        Me.BtnCTG30.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG30.TabIndex = 50
        Me.BtnCTG30.Text = "30"
        Me.BtnCTG30.UseVisualStyleBackColor = False
        '
        'BtnCTG40
        '
        Me.BtnCTG40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG40.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG40.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG40.Location = New System.Drawing.Point(164, 44)
        Me.BtnCTG40.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG40.Name = "BtnCTG40"
        Me.BtnCTG40.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG40.TabIndex = 51
        Me.BtnCTG40.Text = "40"
        Me.BtnCTG40.UseVisualStyleBackColor = False
        '
        'BtnCTG50
        '
        Me.BtnCTG50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG50.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG50.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG50.Location = New System.Drawing.Point(195, 44)
        Me.BtnCTG50.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG50.Name = "BtnCTG50"
        Me.BtnCTG50.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG50.TabIndex = 52
        Me.BtnCTG50.Text = "50"
        Me.BtnCTG50.UseVisualStyleBackColor = False
        '
        'BtnCTG60
        '
        Me.BtnCTG60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG60.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG60.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG60.Location = New System.Drawing.Point(226, 44)
        Me.BtnCTG60.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG60.Name = "BtnCTG60"
        Me.BtnCTG60.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG60.TabIndex = 53
        Me.BtnCTG60.Text = "60"
        Me.BtnCTG60.UseVisualStyleBackColor = False
        '
        'BtnCTG70
        '
        Me.BtnCTG70.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG70.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG70.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG70.Location = New System.Drawing.Point(257, 44)
        Me.BtnCTG70.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG70.Name = "BtnCTG70"
        Me.BtnCTG70.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG70.TabIndex = 54
        Me.BtnCTG70.Text = "70"
        Me.BtnCTG70.UseVisualStyleBackColor = False
        '
        'LblCTR20
        '
        Me.LblCTR20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR20.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR20.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR20.ForeColor = System.Drawing.Color.White
        Me.LblCTR20.Location = New System.Drawing.Point(40, 22)
        Me.LblCTR20.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR20.Name = "LblCTR20"
        Me.LblCTR20.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR20.TabIndex = 55
        Me.LblCTR20.Text = "0"
        Me.LblCTR20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTR25
        '
        Me.LblCTR25.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR25.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR25.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR25.ForeColor = System.Drawing.Color.White
        Me.LblCTR25.Location = New System.Drawing.Point(71, 22)
        Me.LblCTR25.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR25.Name = "LblCTR25"
        Me.LblCTR25.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR25.TabIndex = 56
        Me.LblCTR25.Text = "0"
        Me.LblCTR25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCTG10
        '
        Me.BtnCTG10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTG10.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.BtnCTG10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTG10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTG10.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTG10.Location = New System.Drawing.Point(71, 44)
        Me.BtnCTG10.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTG10.Name = "BtnCTG10"
        Me.BtnCTG10.Size = New System.Drawing.Size(31, 22)
        Me.BtnCTG10.TabIndex = 48
        Me.BtnCTG10.Text = "10"
        Me.BtnCTG10.UseVisualStyleBackColor = False
        '
        'LblCTR30
        '
        Me.LblCTR30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR30.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR30.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR30.ForeColor = System.Drawing.Color.White
        Me.LblCTR30.Location = New System.Drawing.Point(102, 22)
        Me.LblCTR30.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR30.Name = "LblCTR30"
        Me.LblCTR30.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR30.TabIndex = 57
        Me.LblCTR30.Text = "0"
        Me.LblCTR30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTR35
        '
        Me.LblCTR35.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR35.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR35.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR35.ForeColor = System.Drawing.Color.White
        Me.LblCTR35.Location = New System.Drawing.Point(133, 22)
        Me.LblCTR35.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR35.Name = "LblCTR35"
        Me.LblCTR35.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR35.TabIndex = 58
        Me.LblCTR35.Text = "0"
        Me.LblCTR35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTR40
        '
        Me.LblCTR40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR40.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR40.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR40.ForeColor = System.Drawing.Color.White
        Me.LblCTR40.Location = New System.Drawing.Point(164, 22)
        Me.LblCTR40.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR40.Name = "LblCTR40"
        Me.LblCTR40.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR40.TabIndex = 59
        Me.LblCTR40.Text = "-50"
        Me.LblCTR40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTR50
        '
        Me.LblCTR50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR50.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR50.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR50.ForeColor = System.Drawing.Color.White
        Me.LblCTR50.Location = New System.Drawing.Point(195, 22)
        Me.LblCTR50.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR50.Name = "LblCTR50"
        Me.LblCTR50.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR50.TabIndex = 60
        Me.LblCTR50.Text = "0"
        Me.LblCTR50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTR60
        '
        Me.LblCTR60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR60.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR60.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR60.ForeColor = System.Drawing.Color.White
        Me.LblCTR60.Location = New System.Drawing.Point(226, 22)
        Me.LblCTR60.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR60.Name = "LblCTR60"
        Me.LblCTR60.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR60.TabIndex = 61
        Me.LblCTR60.Text = "0"
        Me.LblCTR60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTR70
        '
        Me.LblCTR70.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTR70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTR70.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTR70.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTR70.ForeColor = System.Drawing.Color.White
        Me.LblCTR70.Location = New System.Drawing.Point(257, 22)
        Me.LblCTR70.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTR70.Name = "LblCTR70"
        Me.LblCTR70.Size = New System.Drawing.Size(31, 22)
        Me.LblCTR70.TabIndex = 62
        Me.LblCTR70.Text = "0"
        Me.LblCTR70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG0
        '
        Me.LblCTG0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG0.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG0.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG0.ForeColor = System.Drawing.Color.White
        Me.LblCTG0.Location = New System.Drawing.Point(40, 66)
        Me.LblCTG0.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG0.Name = "LblCTG0"
        Me.LblCTG0.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG0.TabIndex = 63
        Me.LblCTG0.Text = "0"
        Me.LblCTG0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG10
        '
        Me.LblCTG10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG10.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG10.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG10.ForeColor = System.Drawing.Color.White
        Me.LblCTG10.Location = New System.Drawing.Point(71, 66)
        Me.LblCTG10.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG10.Name = "LblCTG10"
        Me.LblCTG10.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG10.TabIndex = 64
        Me.LblCTG10.Text = "0"
        Me.LblCTG10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG20
        '
        Me.LblCTG20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG20.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG20.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG20.ForeColor = System.Drawing.Color.White
        Me.LblCTG20.Location = New System.Drawing.Point(102, 66)
        Me.LblCTG20.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG20.Name = "LblCTG20"
        Me.LblCTG20.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG20.TabIndex = 65
        Me.LblCTG20.Text = "0"
        Me.LblCTG20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG30
        '
        Me.LblCTG30.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG30.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG30.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG30.ForeColor = System.Drawing.Color.White
        Me.LblCTG30.Location = New System.Drawing.Point(133, 66)
        Me.LblCTG30.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG30.Name = "LblCTG30"
        Me.LblCTG30.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG30.TabIndex = 66
        Me.LblCTG30.Text = "0"
        Me.LblCTG30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG40
        '
        Me.LblCTG40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG40.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG40.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG40.ForeColor = System.Drawing.Color.White
        Me.LblCTG40.Location = New System.Drawing.Point(164, 66)
        Me.LblCTG40.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG40.Name = "LblCTG40"
        Me.LblCTG40.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG40.TabIndex = 67
        Me.LblCTG40.Text = "0"
        Me.LblCTG40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG50
        '
        Me.LblCTG50.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG50.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG50.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG50.ForeColor = System.Drawing.Color.White
        Me.LblCTG50.Location = New System.Drawing.Point(195, 66)
        Me.LblCTG50.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG50.Name = "LblCTG50"
        Me.LblCTG50.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG50.TabIndex = 68
        Me.LblCTG50.Text = "0"
        Me.LblCTG50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG60
        '
        Me.LblCTG60.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG60.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG60.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG60.ForeColor = System.Drawing.Color.White
        Me.LblCTG60.Location = New System.Drawing.Point(226, 66)
        Me.LblCTG60.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG60.Name = "LblCTG60"
        Me.LblCTG60.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG60.TabIndex = 69
        Me.LblCTG60.Text = "0"
        Me.LblCTG60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCTG70
        '
        Me.LblCTG70.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCTG70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCTG70.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCTG70.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCTG70.ForeColor = System.Drawing.Color.White
        Me.LblCTG70.Location = New System.Drawing.Point(257, 66)
        Me.LblCTG70.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCTG70.Name = "LblCTG70"
        Me.LblCTG70.Size = New System.Drawing.Size(31, 24)
        Me.LblCTG70.TabIndex = 70
        Me.LblCTG70.Text = "0"
        Me.LblCTG70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TLPCTRSimbolos
        '
        Me.TLPCTRSimbolos.ColumnCount = 2
        Me.TLPCTRSimbolos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPCTRSimbolos.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPCTRSimbolos.Controls.Add(Me.BtnCTRMenos, 1, 0)
        Me.TLPCTRSimbolos.Controls.Add(Me.BtnCTRMas, 0, 0)
        Me.TLPCTRSimbolos.Location = New System.Drawing.Point(0, 22)
        Me.TLPCTRSimbolos.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPCTRSimbolos.Name = "TLPCTRSimbolos"
        Me.TLPCTRSimbolos.RowCount = 1
        Me.TLPCTRSimbolos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPCTRSimbolos.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPCTRSimbolos.Size = New System.Drawing.Size(40, 22)
        Me.TLPCTRSimbolos.TabIndex = 71
        '
        'BtnCTRMenos
        '
        Me.BtnCTRMenos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTRMenos.BackColor = System.Drawing.Color.Navy
        Me.BtnCTRMenos.BackgroundImage = My.Resources.Resources.Menos
        Me.BtnCTRMenos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCTRMenos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTRMenos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTRMenos.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTRMenos.Location = New System.Drawing.Point(20, 0)
        Me.BtnCTRMenos.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTRMenos.Name = "BtnCTRMenos"
        Me.BtnCTRMenos.Size = New System.Drawing.Size(20, 20)
        Me.BtnCTRMenos.TabIndex = 41
        Me.BtnCTRMenos.UseVisualStyleBackColor = False
        '
        'BtnCTRMas
        '
        Me.BtnCTRMas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCTRMas.BackColor = System.Drawing.Color.Navy
        Me.BtnCTRMas.BackgroundImage = My.Resources.Resources.Mas
        Me.BtnCTRMas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCTRMas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCTRMas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCTRMas.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCTRMas.Location = New System.Drawing.Point(0, 0)
        Me.BtnCTRMas.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCTRMas.Name = "BtnCTRMas"
        Me.BtnCTRMas.Size = New System.Drawing.Size(20, 20)
        Me.BtnCTRMas.TabIndex = 40
        Me.BtnCTRMas.UseVisualStyleBackColor = False
        '
        'LblCorreccionTemp
        '
        Me.LblCorreccionTemp.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblCorreccionTemp.Location = New System.Drawing.Point(5, 0)
        Me.LblCorreccionTemp.Margin = New System.Windows.Forms.Padding(0)
        Me.LblCorreccionTemp.Name = "LblCorreccionTemp"
        Me.LblCorreccionTemp.Size = New System.Drawing.Size(245, 20)
        Me.LblCorreccionTemp.TabIndex = 38
        Me.LblCorreccionTemp.Text = "Corrección por Temp. [ºC/%]"
        '
        'GrpSensores
        '
        Me.GrpSensores.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpSensores.Controls.Add(Me.LblSensores)
        Me.GrpSensores.Controls.Add(Me.CkBSensoresTempGas)
        Me.GrpSensores.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpSensores.Location = New System.Drawing.Point(1, 228)
        Me.GrpSensores.Margin = New System.Windows.Forms.Padding(1)
        Me.GrpSensores.Name = "GrpSensores"
        Me.GrpSensores.Size = New System.Drawing.Size(293, 46)
        Me.GrpSensores.TabIndex = 11
        Me.GrpSensores.TabStop = False
        '
        'LblSensores
        '
        Me.LblSensores.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblSensores.Location = New System.Drawing.Point(5, 0)
        Me.LblSensores.Margin = New System.Windows.Forms.Padding(0)
        Me.LblSensores.Name = "LblSensores"
        Me.LblSensores.Size = New System.Drawing.Size(91, 20)
        Me.LblSensores.TabIndex = 38
        Me.LblSensores.Text = "Sensores"
        '
        'CkBSensoresTempGas
        '
        Me.CkBSensoresTempGas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CkBSensoresTempGas.AutoSize = True
        Me.CkBSensoresTempGas.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBSensoresTempGas.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBSensoresTempGas.Location = New System.Drawing.Point(6, 20)
        Me.CkBSensoresTempGas.MaximumSize = New System.Drawing.Size(200, 25)
        Me.CkBSensoresTempGas.Name = "CkBSensoresTempGas"
        Me.CkBSensoresTempGas.Size = New System.Drawing.Size(190, 21)
        Me.CkBSensoresTempGas.TabIndex = 29
        Me.CkBSensoresTempGas.Text = "Temp. de Gas conectado"
        Me.CkBSensoresTempGas.UseVisualStyleBackColor = True
        '
        'GBLambda
        '
        Me.GBLambda.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GBLambda.Controls.Add(Me.LblGrpLambda)
        Me.GBLambda.Controls.Add(Me.TLPLambda)
        Me.GBLambda.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GBLambda.Location = New System.Drawing.Point(1, 143)
        Me.GBLambda.Margin = New System.Windows.Forms.Padding(1)
        Me.GBLambda.Name = "GBLambda"
        Me.GBLambda.Size = New System.Drawing.Size(293, 83)
        Me.GBLambda.TabIndex = 10
        Me.GBLambda.TabStop = False
        '
        'LblGrpLambda
        '
        Me.LblGrpLambda.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpLambda.Location = New System.Drawing.Point(5, 0)
        Me.LblGrpLambda.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpLambda.Name = "LblGrpLambda"
        Me.LblGrpLambda.Size = New System.Drawing.Size(81, 20)
        Me.LblGrpLambda.TabIndex = 38
        Me.LblGrpLambda.Text = "Lambda"
        '
        'TLPLambda
        '
        Me.TLPLambda.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPLambda.ColumnCount = 2
        Me.TLPLambda.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.31776!))
        Me.TLPLambda.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.68224!))
        Me.TLPLambda.Controls.Add(Me.CBLambda2, 1, 1)
        Me.TLPLambda.Controls.Add(Me.CBTipoLambda, 1, 0)
        Me.TLPLambda.Controls.Add(Me.LblTipoLambdaN, 0, 0)
        Me.TLPLambda.Controls.Add(Me.LblCorrectorLambda2, 0, 2)
        Me.TLPLambda.Controls.Add(Me.LblLambda2, 0, 1)
        Me.TLPLambda.Controls.Add(Me.MTBCorrecLambda2, 1, 2)
        Me.TLPLambda.Location = New System.Drawing.Point(3, 15)
        Me.TLPLambda.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPLambda.Name = "TLPLambda"
        Me.TLPLambda.RowCount = 3
        Me.TLPLambda.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.42169!))
        Me.TLPLambda.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 44.57831!))
        Me.TLPLambda.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TLPLambda.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPLambda.Size = New System.Drawing.Size(288, 64)
        Me.TLPLambda.TabIndex = 37
        '
        'CBLambda2
        '
        Me.CBLambda2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBLambda2.BackColor = System.Drawing.Color.Black
        Me.CBLambda2.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBLambda2.ForeColor = System.Drawing.Color.White
        Me.CBLambda2.FormattingEnabled = True
        Me.CBLambda2.Items.AddRange(New Object() {"No conectada", "Conectada"})
        Me.CBLambda2.Location = New System.Drawing.Point(113, 34)
        Me.CBLambda2.Name = "CBLambda2"
        Me.CBLambda2.Size = New System.Drawing.Size(172, 26)
        Me.CBLambda2.TabIndex = 39
        '
        'CBTipoLambda
        '
        Me.CBTipoLambda.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBTipoLambda.BackColor = System.Drawing.Color.Black
        Me.CBTipoLambda.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTipoLambda.ForeColor = System.Drawing.Color.White
        Me.CBTipoLambda.FormattingEnabled = True
        Me.CBTipoLambda.Items.AddRange(New Object() {"0-1V", "0-5V"})
        Me.CBTipoLambda.Location = New System.Drawing.Point(113, 3)
        Me.CBTipoLambda.Name = "CBTipoLambda"
        Me.CBTipoLambda.Size = New System.Drawing.Size(172, 26)
        Me.CBTipoLambda.TabIndex = 21
        '
        'LblTipoLambdaN
        '
        Me.LblTipoLambdaN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTipoLambdaN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoLambdaN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTipoLambdaN.Location = New System.Drawing.Point(1, 5)
        Me.LblTipoLambdaN.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LblTipoLambdaN.Name = "LblTipoLambdaN"
        Me.LblTipoLambdaN.Size = New System.Drawing.Size(108, 20)
        Me.LblTipoLambdaN.TabIndex = 36
        Me.LblTipoLambdaN.Text = "Tipo"
        Me.LblTipoLambdaN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCorrectorLambda2
        '
        Me.LblCorrectorLambda2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblCorrectorLambda2.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrectorLambda2.ForeColor = System.Drawing.Color.DarkGray
        Me.LblCorrectorLambda2.Location = New System.Drawing.Point(32, 55)
        Me.LblCorrectorLambda2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LblCorrectorLambda2.Name = "LblCorrectorLambda2"
        Me.LblCorrectorLambda2.Size = New System.Drawing.Size(77, 9)
        Me.LblCorrectorLambda2.TabIndex = 37
        Me.LblCorrectorLambda2.Text = "Corrector Lambda 2"
        Me.LblCorrectorLambda2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblLambda2
        '
        Me.LblLambda2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLambda2.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda2.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda2.Location = New System.Drawing.Point(1, 31)
        Me.LblLambda2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LblLambda2.Name = "LblLambda2"
        Me.LblLambda2.Size = New System.Drawing.Size(108, 24)
        Me.LblLambda2.TabIndex = 38
        Me.LblLambda2.Text = "Lambda 2"
        Me.LblLambda2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MTBCorrecLambda2
        '
        Me.MTBCorrecLambda2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MTBCorrecLambda2.AsciiOnly = True
        Me.MTBCorrecLambda2.BackColor = System.Drawing.Color.Black
        Me.MTBCorrecLambda2.BeepOnError = True
        Me.MTBCorrecLambda2.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBCorrecLambda2.ForeColor = System.Drawing.Color.White
        Me.MTBCorrecLambda2.Location = New System.Drawing.Point(113, 58)
        Me.MTBCorrecLambda2.Mask = "00"
        Me.MTBCorrecLambda2.MaximumSize = New System.Drawing.Size(60, 25)
        Me.MTBCorrecLambda2.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBCorrecLambda2.Name = "MTBCorrecLambda2"
        Me.MTBCorrecLambda2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBCorrecLambda2.Size = New System.Drawing.Size(60, 25)
        Me.MTBCorrecLambda2.TabIndex = 22
        Me.MTBCorrecLambda2.Text = "0"
        Me.MTBCorrecLambda2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'GrpOBD
        '
        Me.GrpOBD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpOBD.Controls.Add(Me.LblGrpOBD)
        Me.GrpOBD.Controls.Add(Me.TLPOBD)
        Me.GrpOBD.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpOBD.Location = New System.Drawing.Point(1, 393)
        Me.GrpOBD.Margin = New System.Windows.Forms.Padding(1)
        Me.GrpOBD.Name = "GrpOBD"
        Me.GrpOBD.Size = New System.Drawing.Size(293, 50)
        Me.GrpOBD.TabIndex = 11
        Me.GrpOBD.TabStop = False
        Me.GrpOBD.Text = "OBD"
        '
        'LblGrpOBD
        '
        Me.LblGrpOBD.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpOBD.Location = New System.Drawing.Point(5, 0)
        Me.LblGrpOBD.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpOBD.Name = "LblGrpOBD"
        Me.LblGrpOBD.Size = New System.Drawing.Size(50, 20)
        Me.LblGrpOBD.TabIndex = 38
        Me.LblGrpOBD.Text = "OBD"
        '
        'TLPOBD
        '
        Me.TLPOBD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPOBD.ColumnCount = 2
        Me.TLPOBD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.90476!))
        Me.TLPOBD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 68.09524!))
        Me.TLPOBD.Controls.Add(Me.LblTipoOBDN, 0, 0)
        Me.TLPOBD.Controls.Add(Me.LblCorrectorOBDN, 0, 1)
        Me.TLPOBD.Controls.Add(Me.CBTipoOBD, 1, 0)
        Me.TLPOBD.Controls.Add(Me.CBCorrectorOBD, 1, 1)
        Me.TLPOBD.Location = New System.Drawing.Point(5, 16)
        Me.TLPOBD.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPOBD.Name = "TLPOBD"
        Me.TLPOBD.RowCount = 2
        Me.TLPOBD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 78.18182!))
        Me.TLPOBD.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.81818!))
        Me.TLPOBD.Size = New System.Drawing.Size(285, 31)
        Me.TLPOBD.TabIndex = 37
        '
        'LblTipoOBDN
        '
        Me.LblTipoOBDN.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblTipoOBDN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipoOBDN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTipoOBDN.Location = New System.Drawing.Point(25, 2)
        Me.LblTipoOBDN.Margin = New System.Windows.Forms.Padding(1)
        Me.LblTipoOBDN.Name = "LblTipoOBDN"
        Me.LblTipoOBDN.Size = New System.Drawing.Size(64, 20)
        Me.LblTipoOBDN.TabIndex = 36
        Me.LblTipoOBDN.Text = "Tipo"
        Me.LblTipoOBDN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCorrectorOBDN
        '
        Me.LblCorrectorOBDN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCorrectorOBDN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrectorOBDN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblCorrectorOBDN.Location = New System.Drawing.Point(1, 25)
        Me.LblCorrectorOBDN.Margin = New System.Windows.Forms.Padding(1)
        Me.LblCorrectorOBDN.Name = "LblCorrectorOBDN"
        Me.LblCorrectorOBDN.Size = New System.Drawing.Size(88, 5)
        Me.LblCorrectorOBDN.TabIndex = 37
        Me.LblCorrectorOBDN.Text = "Corrector"
        Me.LblCorrectorOBDN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBTipoOBD
        '
        Me.CBTipoOBD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBTipoOBD.BackColor = System.Drawing.Color.Black
        Me.CBTipoOBD.DropDownHeight = 150
        Me.CBTipoOBD.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBTipoOBD.ForeColor = System.Drawing.Color.White
        Me.CBTipoOBD.FormattingEnabled = True
        Me.CBTipoOBD.IntegralHeight = False
        Me.CBTipoOBD.Items.AddRange(New Object() {"Ninguno", "ISO9141", "KWP2000 Slow", "KWP2000 Fast", "CAN 250", "CAN Ext 250", "CAN 500", "CAN Ext 500", "Auto"})
        Me.CBTipoOBD.Location = New System.Drawing.Point(91, 1)
        Me.CBTipoOBD.Margin = New System.Windows.Forms.Padding(1)
        Me.CBTipoOBD.Name = "CBTipoOBD"
        Me.CBTipoOBD.Size = New System.Drawing.Size(193, 26)
        Me.CBTipoOBD.TabIndex = 26
        '
        'CBCorrectorOBD
        '
        Me.CBCorrectorOBD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CBCorrectorOBD.BackColor = System.Drawing.Color.Black
        Me.CBCorrectorOBD.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBCorrectorOBD.ForeColor = System.Drawing.Color.White
        Me.CBCorrectorOBD.FormattingEnabled = True
        Me.CBCorrectorOBD.Items.AddRange(New Object() {"Directo", "Invertido"})
        Me.CBCorrectorOBD.Location = New System.Drawing.Point(91, 25)
        Me.CBCorrectorOBD.Margin = New System.Windows.Forms.Padding(1)
        Me.CBCorrectorOBD.Name = "CBCorrectorOBD"
        Me.CBCorrectorOBD.Size = New System.Drawing.Size(193, 26)
        Me.CBCorrectorOBD.TabIndex = 27
        '
        'Timer1
        '
        Me.Timer1.Interval = 80
        '
        'Timer2
        '
        Me.Timer2.Interval = 3000
        '
        'FrmInstalacion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TLPPagina)
        Me.Controls.Add(Me.TLPMostrar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GrBTecla)
        Me.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FrmInstalacion"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Instalación"
        Me.TLPMostrar.ResumeLayout(False)
        Me.GrBTecla.ResumeLayout(False)
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrBMotor.ResumeLayout(False)
        Me.TLPMotor.ResumeLayout(False)
        Me.GrpOpciones.ResumeLayout(False)
        Me.GrpOpciones.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.TLPPresionGas.ResumeLayout(False)
        Me.TLPValoresManometro.ResumeLayout(False)
        Me.TLPValoresManometro.PerformLayout()
        Me.GrBCambio.ResumeLayout(False)
        Me.TLPCambio.ResumeLayout(False)
        Me.TLPCambio.PerformLayout()
        Me.TLPPagina.ResumeLayout(False)
        Me.TLPBotones.ResumeLayout(False)
        Me.TLPCentral.ResumeLayout(False)
        Me.TLPMotorPresionOpc.ResumeLayout(False)
        Me.TLPCambioLambdaSensOBD.ResumeLayout(False)
        Me.GrpCorreccionTemp.ResumeLayout(False)
        Me.TLPCorreccionTemp.ResumeLayout(False)
        Me.TLPCTGSimbolos.ResumeLayout(False)
        Me.TLPCTRSimbolos.ResumeLayout(False)
        Me.GrpSensores.ResumeLayout(False)
        Me.GrpSensores.PerformLayout()
        Me.GBLambda.ResumeLayout(False)
        Me.TLPLambda.ResumeLayout(False)
        Me.TLPLambda.PerformLayout()
        Me.GrpOBD.ResumeLayout(False)
        Me.TLPOBD.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
