<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAuto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAuto))
        Me.GrBTecla = New System.Windows.Forms.GroupBox
        Me.PBGas = New System.Windows.Forms.PictureBox
        Me.PB4_4 = New System.Windows.Forms.PictureBox
        Me.PBNafta = New System.Windows.Forms.PictureBox
        Me.BtnTecla = New System.Windows.Forms.Button
        Me.PB3_4 = New System.Windows.Forms.PictureBox
        Me.PBRes = New System.Windows.Forms.PictureBox
        Me.PB2_4 = New System.Windows.Forms.PictureBox
        Me.PB1_4 = New System.Windows.Forms.PictureBox
        Me.TLPMostrar = New System.Windows.Forms.TableLayoutPanel
        Me.LblOx2 = New System.Windows.Forms.Label
        Me.LblLambda2N = New System.Windows.Forms.Label
        Me.LblMAP = New System.Windows.Forms.Label
        Me.LblMAPN = New System.Windows.Forms.Label
        Me.LblInyNafta = New System.Windows.Forms.Label
        Me.LblPulsoNaftaN = New System.Windows.Forms.Label
        Me.LblOx1 = New System.Windows.Forms.Label
        Me.LblLambda1N = New System.Windows.Forms.Label
        Me.LblPress = New System.Windows.Forms.Label
        Me.LblPresGasN = New System.Windows.Forms.Label
        Me.LblInyGas = New System.Windows.Forms.Label
        Me.LblPulsoGasN = New System.Windows.Forms.Label
        Me.LblRPM = New System.Windows.Forms.Label
        Me.LblRPMN = New System.Windows.Forms.Label
        Me.LblOBDNombre = New System.Windows.Forms.Label
        Me.LblOBD = New System.Windows.Forms.Label
        Me.LblStatus = New System.Windows.Forms.Label
        Me.LblTempRedN = New System.Windows.Forms.Label
        Me.LblTempGasN = New System.Windows.Forms.Label
        Me.LblTempRed = New System.Windows.Forms.Label
        Me.LblTempGas = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.GrpPasos = New System.Windows.Forms.GroupBox
        Me.LblPorcentajeRico = New System.Windows.Forms.Label
        Me.LblTIny = New System.Windows.Forms.Label
        Me.LblND = New System.Windows.Forms.Label
        Me.LblNC = New System.Windows.Forms.Label
        Me.LblNB = New System.Windows.Forms.Label
        Me.LblNA = New System.Windows.Forms.Label
        Me.PnlBaseTiempo = New System.Windows.Forms.Panel
        Me.PnlTiempo = New System.Windows.Forms.Panel
        Me.LblD = New System.Windows.Forms.Label
        Me.CkbD = New System.Windows.Forms.CheckBox
        Me.LblC = New System.Windows.Forms.Label
        Me.CkbC = New System.Windows.Forms.CheckBox
        Me.LblB = New System.Windows.Forms.Label
        Me.CkbB = New System.Windows.Forms.CheckBox
        Me.LblA = New System.Windows.Forms.Label
        Me.CkbA = New System.Windows.Forms.CheckBox
        Me.LblDescripcionPaso = New System.Windows.Forms.Label
        Me.LblGrpPasos = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BtnIniciar = New System.Windows.Forms.Button
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.GrBTecla.SuspendLayout()
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPMostrar.SuspendLayout()
        Me.GrpPasos.SuspendLayout()
        Me.PnlBaseTiempo.SuspendLayout()
        Me.SuspendLayout()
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
        Me.GrBTecla.TabIndex = 10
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
        'TLPMostrar
        '
        Me.TLPMostrar.Anchor = System.Windows.Forms.AnchorStyles.None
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
        Me.TLPMostrar.TabIndex = 11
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Location = New System.Drawing.Point(109, 445)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(677, 116)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnSalir.BackColor = System.Drawing.Color.Black
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Location = New System.Drawing.Point(15, 417)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(155, 40)
        Me.BtnSalir.TabIndex = 13
        Me.BtnSalir.Text = "Salir (Esc)"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'GrpPasos
        '
        Me.GrpPasos.Controls.Add(Me.LblPorcentajeRico)
        Me.GrpPasos.Controls.Add(Me.LblTIny)
        Me.GrpPasos.Controls.Add(Me.LblND)
        Me.GrpPasos.Controls.Add(Me.LblNC)
        Me.GrpPasos.Controls.Add(Me.LblNB)
        Me.GrpPasos.Controls.Add(Me.LblNA)
        Me.GrpPasos.Controls.Add(Me.PnlBaseTiempo)
        Me.GrpPasos.Controls.Add(Me.LblD)
        Me.GrpPasos.Controls.Add(Me.CkbD)
        Me.GrpPasos.Controls.Add(Me.LblC)
        Me.GrpPasos.Controls.Add(Me.CkbC)
        Me.GrpPasos.Controls.Add(Me.LblB)
        Me.GrpPasos.Controls.Add(Me.CkbB)
        Me.GrpPasos.Controls.Add(Me.LblA)
        Me.GrpPasos.Controls.Add(Me.CkbA)
        Me.GrpPasos.Controls.Add(Me.LblDescripcionPaso)
        Me.GrpPasos.Controls.Add(Me.LblGrpPasos)
        Me.GrpPasos.Location = New System.Drawing.Point(219, 99)
        Me.GrpPasos.Name = "GrpPasos"
        Me.GrpPasos.Size = New System.Drawing.Size(350, 230)
        Me.GrpPasos.TabIndex = 14
        Me.GrpPasos.TabStop = False
        '
        'LblPorcentajeRico
        '
        Me.LblPorcentajeRico.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPorcentajeRico.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPorcentajeRico.ForeColor = System.Drawing.Color.Red
        Me.LblPorcentajeRico.Location = New System.Drawing.Point(280, 196)
        Me.LblPorcentajeRico.Name = "LblPorcentajeRico"
        Me.LblPorcentajeRico.Size = New System.Drawing.Size(64, 12)
        Me.LblPorcentajeRico.TabIndex = 518
        Me.LblPorcentajeRico.Text = "99%"
        Me.LblPorcentajeRico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTIny
        '
        Me.LblTIny.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTIny.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTIny.ForeColor = System.Drawing.Color.Red
        Me.LblTIny.Location = New System.Drawing.Point(6, 196)
        Me.LblTIny.Name = "LblTIny"
        Me.LblTIny.Size = New System.Drawing.Size(62, 12)
        Me.LblTIny.TabIndex = 517
        Me.LblTIny.Text = "4,00ms"
        Me.LblTIny.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblND
        '
        Me.LblND.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblND.AutoSize = True
        Me.LblND.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblND.ForeColor = System.Drawing.Color.DimGray
        Me.LblND.Location = New System.Drawing.Point(250, 164)
        Me.LblND.Name = "LblND"
        Me.LblND.Size = New System.Drawing.Size(48, 18)
        Me.LblND.TabIndex = 516
        Me.LblND.Text = "9999"
        Me.LblND.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNC
        '
        Me.LblNC.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblNC.AutoSize = True
        Me.LblNC.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNC.ForeColor = System.Drawing.Color.DimGray
        Me.LblNC.Location = New System.Drawing.Point(250, 134)
        Me.LblNC.Name = "LblNC"
        Me.LblNC.Size = New System.Drawing.Size(48, 18)
        Me.LblNC.TabIndex = 515
        Me.LblNC.Text = "9999"
        Me.LblNC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNB
        '
        Me.LblNB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblNB.AutoSize = True
        Me.LblNB.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNB.ForeColor = System.Drawing.Color.DimGray
        Me.LblNB.Location = New System.Drawing.Point(250, 104)
        Me.LblNB.Name = "LblNB"
        Me.LblNB.Size = New System.Drawing.Size(48, 18)
        Me.LblNB.TabIndex = 514
        Me.LblNB.Text = "9999"
        Me.LblNB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNA
        '
        Me.LblNA.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblNA.AutoSize = True
        Me.LblNA.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNA.ForeColor = System.Drawing.Color.DimGray
        Me.LblNA.Location = New System.Drawing.Point(250, 74)
        Me.LblNA.Name = "LblNA"
        Me.LblNA.Size = New System.Drawing.Size(48, 18)
        Me.LblNA.TabIndex = 513
        Me.LblNA.Text = "9999"
        Me.LblNA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlBaseTiempo
        '
        Me.PnlBaseTiempo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PnlBaseTiempo.BackgroundImage = My.Resources.Resources.Barra_Temp
        Me.PnlBaseTiempo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBaseTiempo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlBaseTiempo.Controls.Add(Me.PnlTiempo)
        Me.PnlBaseTiempo.Location = New System.Drawing.Point(74, 194)
        Me.PnlBaseTiempo.Name = "PnlBaseTiempo"
        Me.PnlBaseTiempo.Size = New System.Drawing.Size(200, 20)
        Me.PnlBaseTiempo.TabIndex = 512
        '
        'PnlTiempo
        '
        Me.PnlTiempo.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlTiempo.Location = New System.Drawing.Point(177, 0)
        Me.PnlTiempo.Name = "PnlTiempo"
        Me.PnlTiempo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlTiempo.Size = New System.Drawing.Size(19, 16)
        Me.PnlTiempo.TabIndex = 510
        '
        'LblD
        '
        Me.LblD.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblD.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblD.Location = New System.Drawing.Point(180, 155)
        Me.LblD.Name = "LblD"
        Me.LblD.Size = New System.Drawing.Size(64, 30)
        Me.LblD.TabIndex = 24
        Me.LblD.Text = "9999"
        Me.LblD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CkbD
        '
        Me.CkbD.AutoSize = True
        Me.CkbD.Location = New System.Drawing.Point(35, 160)
        Me.CkbD.Name = "CkbD"
        Me.CkbD.Size = New System.Drawing.Size(126, 25)
        Me.CkbD.TabIndex = 23
        Me.CkbD.Text = "CheckBoxD"
        Me.CkbD.UseVisualStyleBackColor = True
        '
        'LblC
        '
        Me.LblC.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblC.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC.Location = New System.Drawing.Point(180, 125)
        Me.LblC.Name = "LblC"
        Me.LblC.Size = New System.Drawing.Size(64, 30)
        Me.LblC.TabIndex = 22
        Me.LblC.Text = "9999"
        Me.LblC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CkbC
        '
        Me.CkbC.AutoSize = True
        Me.CkbC.Location = New System.Drawing.Point(35, 130)
        Me.CkbC.Name = "CkbC"
        Me.CkbC.Size = New System.Drawing.Size(125, 25)
        Me.CkbC.TabIndex = 21
        Me.CkbC.Text = "CheckBoxC"
        Me.CkbC.UseVisualStyleBackColor = True
        '
        'LblB
        '
        Me.LblB.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblB.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblB.Location = New System.Drawing.Point(180, 95)
        Me.LblB.Name = "LblB"
        Me.LblB.Size = New System.Drawing.Size(64, 30)
        Me.LblB.TabIndex = 20
        Me.LblB.Text = "9999"
        Me.LblB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CkbB
        '
        Me.CkbB.AutoSize = True
        Me.CkbB.Location = New System.Drawing.Point(35, 100)
        Me.CkbB.Name = "CkbB"
        Me.CkbB.Size = New System.Drawing.Size(126, 25)
        Me.CkbB.TabIndex = 19
        Me.CkbB.Text = "CheckBoxB"
        Me.CkbB.UseVisualStyleBackColor = True
        '
        'LblA
        '
        Me.LblA.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblA.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblA.Location = New System.Drawing.Point(180, 65)
        Me.LblA.Name = "LblA"
        Me.LblA.Size = New System.Drawing.Size(64, 30)
        Me.LblA.TabIndex = 18
        Me.LblA.Text = "9999"
        Me.LblA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CkbA
        '
        Me.CkbA.Location = New System.Drawing.Point(35, 70)
        Me.CkbA.Name = "CkbA"
        Me.CkbA.Size = New System.Drawing.Size(126, 25)
        Me.CkbA.TabIndex = 17
        Me.CkbA.Text = "CheckBoxA"
        Me.CkbA.UseVisualStyleBackColor = True
        '
        'LblDescripcionPaso
        '
        Me.LblDescripcionPaso.Location = New System.Drawing.Point(10, 34)
        Me.LblDescripcionPaso.Name = "LblDescripcionPaso"
        Me.LblDescripcionPaso.Size = New System.Drawing.Size(334, 20)
        Me.LblDescripcionPaso.TabIndex = 16
        Me.LblDescripcionPaso.Text = "Descripción Paso"
        Me.LblDescripcionPaso.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblGrpPasos
        '
        Me.LblGrpPasos.AutoSize = True
        Me.LblGrpPasos.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpPasos.Location = New System.Drawing.Point(6, 10)
        Me.LblGrpPasos.Name = "LblGrpPasos"
        Me.LblGrpPasos.Size = New System.Drawing.Size(0, 21)
        Me.LblGrpPasos.TabIndex = 15
        '
        'Timer2
        '
        Me.Timer2.Interval = 250
        '
        'BtnIniciar
        '
        Me.BtnIniciar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnIniciar.BackColor = System.Drawing.Color.Black
        Me.BtnIniciar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIniciar.Location = New System.Drawing.Point(15, 353)
        Me.BtnIniciar.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.BtnIniciar.Name = "BtnIniciar"
        Me.BtnIniciar.Size = New System.Drawing.Size(155, 40)
        Me.BtnIniciar.TabIndex = 15
        Me.BtnIniciar.Text = "Iniciar (I)"
        Me.BtnIniciar.UseVisualStyleBackColor = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 3000
        '
        'FrmAuto
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.BtnIniciar)
        Me.Controls.Add(Me.GrpPasos)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TLPMostrar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GrBTecla)
        Me.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FrmAuto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Auto Calibración"
        Me.GrBTecla.ResumeLayout(False)
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPMostrar.ResumeLayout(False)
        Me.GrpPasos.ResumeLayout(False)
        Me.GrpPasos.PerformLayout()
        Me.PnlBaseTiempo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GrBTecla As System.Windows.Forms.GroupBox
    Friend WithEvents PBGas As System.Windows.Forms.PictureBox
    Friend WithEvents PB4_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBNafta As System.Windows.Forms.PictureBox
    Friend WithEvents BtnTecla As System.Windows.Forms.Button
    Friend WithEvents PB3_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBRes As System.Windows.Forms.PictureBox
    Friend WithEvents PB2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB1_4 As System.Windows.Forms.PictureBox
    Friend WithEvents TLPMostrar As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblOx2 As System.Windows.Forms.Label
    Friend WithEvents LblLambda2N As System.Windows.Forms.Label
    Friend WithEvents LblMAP As System.Windows.Forms.Label
    Friend WithEvents LblMAPN As System.Windows.Forms.Label
    Friend WithEvents LblInyNafta As System.Windows.Forms.Label
    Friend WithEvents LblPulsoNaftaN As System.Windows.Forms.Label
    Friend WithEvents LblOx1 As System.Windows.Forms.Label
    Friend WithEvents LblLambda1N As System.Windows.Forms.Label
    Friend WithEvents LblPress As System.Windows.Forms.Label
    Friend WithEvents LblPresGasN As System.Windows.Forms.Label
    Friend WithEvents LblInyGas As System.Windows.Forms.Label
    Friend WithEvents LblPulsoGasN As System.Windows.Forms.Label
    Friend WithEvents LblRPM As System.Windows.Forms.Label
    Friend WithEvents LblRPMN As System.Windows.Forms.Label
    Friend WithEvents LblOBDNombre As System.Windows.Forms.Label
    Friend WithEvents LblOBD As System.Windows.Forms.Label
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents LblTempRedN As System.Windows.Forms.Label
    Friend WithEvents LblTempGasN As System.Windows.Forms.Label
    Friend WithEvents LblTempRed As System.Windows.Forms.Label
    Friend WithEvents LblTempGas As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents GrpPasos As System.Windows.Forms.GroupBox
    Friend WithEvents LblGrpPasos As System.Windows.Forms.Label
    Friend WithEvents LblDescripcionPaso As System.Windows.Forms.Label
    Friend WithEvents CkbA As System.Windows.Forms.CheckBox
    Friend WithEvents LblB As System.Windows.Forms.Label
    Friend WithEvents CkbB As System.Windows.Forms.CheckBox
    Friend WithEvents LblA As System.Windows.Forms.Label
    Friend WithEvents LblD As System.Windows.Forms.Label
    Friend WithEvents CkbD As System.Windows.Forms.CheckBox
    Friend WithEvents LblC As System.Windows.Forms.Label
    Friend WithEvents CkbC As System.Windows.Forms.CheckBox
    Friend WithEvents PnlBaseTiempo As System.Windows.Forms.Panel
    Friend WithEvents PnlTiempo As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents BtnIniciar As System.Windows.Forms.Button
    Friend WithEvents LblND As System.Windows.Forms.Label
    Friend WithEvents LblNC As System.Windows.Forms.Label
    Friend WithEvents LblNB As System.Windows.Forms.Label
    Friend WithEvents LblNA As System.Windows.Forms.Label
    Friend WithEvents LblPorcentajeRico As System.Windows.Forms.Label
    Friend WithEvents LblTIny As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
End Class
