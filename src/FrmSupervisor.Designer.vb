<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSupervisor
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Lbl01 = New System.Windows.Forms.Label()
        Me.MTB01 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl02 = New System.Windows.Forms.Label()
        Me.Lbl03 = New System.Windows.Forms.Label()
        Me.Lbl04 = New System.Windows.Forms.Label()
        Me.Lbl05 = New System.Windows.Forms.Label()
        Me.Lbl06 = New System.Windows.Forms.Label()
        Me.Lbl07 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Lbl08 = New System.Windows.Forms.Label()
        Me.Lbl09 = New System.Windows.Forms.Label()
        Me.Lbl10 = New System.Windows.Forms.Label()
        Me.Lbl11 = New System.Windows.Forms.Label()
        Me.Lbl12 = New System.Windows.Forms.Label()
        Me.Lbl13 = New System.Windows.Forms.Label()
        Me.Lbl14 = New System.Windows.Forms.Label()
        Me.Lbl15 = New System.Windows.Forms.Label()
        Me.Lbl16 = New System.Windows.Forms.Label()
        Me.GrBTecla = New System.Windows.Forms.GroupBox()
        Me.PBGas = New System.Windows.Forms.PictureBox()
        Me.PB4_4 = New System.Windows.Forms.PictureBox()
        Me.PBNafta = New System.Windows.Forms.PictureBox()
        Me.BtnTecla = New System.Windows.Forms.Button()
        Me.PB3_4 = New System.Windows.Forms.PictureBox()
        Me.PBRes = New System.Windows.Forms.PictureBox()
        Me.PB2_4 = New System.Windows.Forms.PictureBox()
        Me.PB1_4 = New System.Windows.Forms.PictureBox()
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
        Me.Lbl17 = New System.Windows.Forms.Label()
        Me.Lbl18 = New System.Windows.Forms.Label()
        Me.Lbl19 = New System.Windows.Forms.Label()
        Me.Lbl20 = New System.Windows.Forms.Label()
        Me.Lbl21 = New System.Windows.Forms.Label()
        Me.Lbl22 = New System.Windows.Forms.Label()
        Me.MTB02 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB03 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB04 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB05 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB06 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB12 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB11 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB10 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB09 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB08 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB07 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB18 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB17 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB16 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB15 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB14 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB13 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB22 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB21 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB20 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB19 = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MTB44 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB43 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB42 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB41 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB40 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB39 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB38 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB37 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB36 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB35 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB34 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB33 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB32 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB31 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB30 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB29 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB28 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB27 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB26 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB25 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB24 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl44 = New System.Windows.Forms.Label()
        Me.Lbl43 = New System.Windows.Forms.Label()
        Me.Lbl42 = New System.Windows.Forms.Label()
        Me.Lbl41 = New System.Windows.Forms.Label()
        Me.Lbl40 = New System.Windows.Forms.Label()
        Me.Lbl39 = New System.Windows.Forms.Label()
        Me.Lbl38 = New System.Windows.Forms.Label()
        Me.Lbl37 = New System.Windows.Forms.Label()
        Me.Lbl36 = New System.Windows.Forms.Label()
        Me.Lbl35 = New System.Windows.Forms.Label()
        Me.Lbl34 = New System.Windows.Forms.Label()
        Me.Lbl33 = New System.Windows.Forms.Label()
        Me.Lbl32 = New System.Windows.Forms.Label()
        Me.Lbl31 = New System.Windows.Forms.Label()
        Me.Lbl30 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Lbl29 = New System.Windows.Forms.Label()
        Me.Lbl28 = New System.Windows.Forms.Label()
        Me.Lbl27 = New System.Windows.Forms.Label()
        Me.Lbl26 = New System.Windows.Forms.Label()
        Me.Lbl25 = New System.Windows.Forms.Label()
        Me.Lbl24 = New System.Windows.Forms.Label()
        Me.MTB23 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl23 = New System.Windows.Forms.Label()
        Me.MTB66 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB65 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB64 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB63 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB62 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB61 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB60 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB59 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB58 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB57 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB56 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB55 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB54 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB53 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB52 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB51 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB50 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB49 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB48 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB47 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB46 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl66 = New System.Windows.Forms.Label()
        Me.Lbl65 = New System.Windows.Forms.Label()
        Me.Lbl64 = New System.Windows.Forms.Label()
        Me.Lbl63 = New System.Windows.Forms.Label()
        Me.Lbl62 = New System.Windows.Forms.Label()
        Me.Lbl61 = New System.Windows.Forms.Label()
        Me.Lbl60 = New System.Windows.Forms.Label()
        Me.Lbl59 = New System.Windows.Forms.Label()
        Me.Lbl58 = New System.Windows.Forms.Label()
        Me.Lbl57 = New System.Windows.Forms.Label()
        Me.Lbl56 = New System.Windows.Forms.Label()
        Me.Lbl55 = New System.Windows.Forms.Label()
        Me.Lbl54 = New System.Windows.Forms.Label()
        Me.Lbl53 = New System.Windows.Forms.Label()
        Me.Lbl52 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Lbl51 = New System.Windows.Forms.Label()
        Me.Lbl50 = New System.Windows.Forms.Label()
        Me.Lbl49 = New System.Windows.Forms.Label()
        Me.Lbl48 = New System.Windows.Forms.Label()
        Me.Lbl47 = New System.Windows.Forms.Label()
        Me.Lbl46 = New System.Windows.Forms.Label()
        Me.MTB45 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl45 = New System.Windows.Forms.Label()
        Me.MTB88 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB87 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB86 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB85 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB84 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB83 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB82 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB81 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB80 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB79 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB78 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB77 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB76 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB75 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB74 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB73 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB72 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB71 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB70 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB69 = New System.Windows.Forms.MaskedTextBox()
        Me.MTB68 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl88 = New System.Windows.Forms.Label()
        Me.Lbl87 = New System.Windows.Forms.Label()
        Me.Lbl86 = New System.Windows.Forms.Label()
        Me.Lbl85 = New System.Windows.Forms.Label()
        Me.Lbl84 = New System.Windows.Forms.Label()
        Me.Lbl83 = New System.Windows.Forms.Label()
        Me.Lbl82 = New System.Windows.Forms.Label()
        Me.Lbl81 = New System.Windows.Forms.Label()
        Me.Lbl80 = New System.Windows.Forms.Label()
        Me.Lbl79 = New System.Windows.Forms.Label()
        Me.Lbl78 = New System.Windows.Forms.Label()
        Me.Lbl77 = New System.Windows.Forms.Label()
        Me.Lbl76 = New System.Windows.Forms.Label()
        Me.Lbl75 = New System.Windows.Forms.Label()
        Me.Lbl74 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Lbl73 = New System.Windows.Forms.Label()
        Me.Lbl72 = New System.Windows.Forms.Label()
        Me.Lbl71 = New System.Windows.Forms.Label()
        Me.Lbl70 = New System.Windows.Forms.Label()
        Me.Lbl69 = New System.Windows.Forms.Label()
        Me.Lbl68 = New System.Windows.Forms.Label()
        Me.MTB67 = New System.Windows.Forms.MaskedTextBox()
        Me.Lbl67 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CKB7 = New System.Windows.Forms.CheckBox()
        Me.CKB6 = New System.Windows.Forms.CheckBox()
        Me.CKB5 = New System.Windows.Forms.CheckBox()
        Me.CKB4 = New System.Windows.Forms.CheckBox()
        Me.CKB3 = New System.Windows.Forms.CheckBox()
        Me.CKB2 = New System.Windows.Forms.CheckBox()
        Me.CKB1 = New System.Windows.Forms.CheckBox()
        Me.CKB0 = New System.Windows.Forms.CheckBox()
        Me.Lbl101 = New System.Windows.Forms.Label()
        Me.Lbl109 = New System.Windows.Forms.Label()
        Me.Lbl117 = New System.Windows.Forms.Label()
        Me.Lbl125 = New System.Windows.Forms.Label()
        Me.Lbl102 = New System.Windows.Forms.Label()
        Me.Lbl110 = New System.Windows.Forms.Label()
        Me.Lbl118 = New System.Windows.Forms.Label()
        Me.Lbl126 = New System.Windows.Forms.Label()
        Me.Lbl128 = New System.Windows.Forms.Label()
        Me.Lbl120 = New System.Windows.Forms.Label()
        Me.Lbl112 = New System.Windows.Forms.Label()
        Me.Lbl104 = New System.Windows.Forms.Label()
        Me.Lbl127 = New System.Windows.Forms.Label()
        Me.Lbl119 = New System.Windows.Forms.Label()
        Me.Lbl111 = New System.Windows.Forms.Label()
        Me.Lbl103 = New System.Windows.Forms.Label()
        Me.Lbl132 = New System.Windows.Forms.Label()
        Me.Lbl124 = New System.Windows.Forms.Label()
        Me.Lbl116 = New System.Windows.Forms.Label()
        Me.Lbl108 = New System.Windows.Forms.Label()
        Me.Lbl131 = New System.Windows.Forms.Label()
        Me.Lbl123 = New System.Windows.Forms.Label()
        Me.Lbl115 = New System.Windows.Forms.Label()
        Me.Lbl107 = New System.Windows.Forms.Label()
        Me.Lbl130 = New System.Windows.Forms.Label()
        Me.Lbl122 = New System.Windows.Forms.Label()
        Me.Lbl114 = New System.Windows.Forms.Label()
        Me.Lbl106 = New System.Windows.Forms.Label()
        Me.Lbl129 = New System.Windows.Forms.Label()
        Me.Lbl121 = New System.Windows.Forms.Label()
        Me.Lbl113 = New System.Windows.Forms.Label()
        Me.Lbl105 = New System.Windows.Forms.Label()
        Me.Lbl00 = New System.Windows.Forms.Label()
        Me.BtnPagina = New System.Windows.Forms.Button()
        Me.GrBTecla.SuspendLayout()
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPMostrar.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl01
        '
        Me.Lbl01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl01.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl01.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl01.Location = New System.Drawing.Point(8, 9)
        Me.Lbl01.Name = "Lbl01"
        Me.Lbl01.Size = New System.Drawing.Size(124, 20)
        Me.Lbl01.TabIndex = 39
        Me.Lbl01.Text = "01 Combustible"
        Me.Lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MTB01
        '
        Me.MTB01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB01.AsciiOnly = True
        Me.MTB01.BackColor = System.Drawing.Color.Black
        Me.MTB01.BeepOnError = True
        Me.MTB01.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB01.ForeColor = System.Drawing.Color.White
        Me.MTB01.Location = New System.Drawing.Point(128, 6)
        Me.MTB01.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB01.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB01.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB01.Name = "MTB01"
        Me.MTB01.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB01.Size = New System.Drawing.Size(43, 20)
        Me.MTB01.TabIndex = 40
        Me.MTB01.Text = "0"
        Me.MTB01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB01.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl02
        '
        Me.Lbl02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl02.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl02.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl02.Location = New System.Drawing.Point(8, 29)
        Me.Lbl02.Name = "Lbl02"
        Me.Lbl02.Size = New System.Drawing.Size(124, 20)
        Me.Lbl02.TabIndex = 41
        Me.Lbl02.Text = "02 Inyección"
        Me.Lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl03
        '
        Me.Lbl03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl03.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl03.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl03.Location = New System.Drawing.Point(8, 49)
        Me.Lbl03.Name = "Lbl03"
        Me.Lbl03.Size = New System.Drawing.Size(124, 20)
        Me.Lbl03.TabIndex = 42
        Me.Lbl03.Text = "03 Tipo Inyector"
        Me.Lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl04
        '
        Me.Lbl04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl04.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl04.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl04.Location = New System.Drawing.Point(8, 69)
        Me.Lbl04.Name = "Lbl04"
        Me.Lbl04.Size = New System.Drawing.Size(124, 20)
        Me.Lbl04.TabIndex = 43
        Me.Lbl04.Text = "04 Pulsos rpm"
        Me.Lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl05
        '
        Me.Lbl05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl05.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl05.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl05.Location = New System.Drawing.Point(8, 89)
        Me.Lbl05.Name = "Lbl05"
        Me.Lbl05.Size = New System.Drawing.Size(124, 20)
        Me.Lbl05.TabIndex = 44
        Me.Lbl05.Text = "05 Tipo señal rpm"
        Me.Lbl05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl06
        '
        Me.Lbl06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl06.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl06.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl06.Location = New System.Drawing.Point(8, 109)
        Me.Lbl06.Name = "Lbl06"
        Me.Lbl06.Size = New System.Drawing.Size(124, 20)
        Me.Lbl06.TabIndex = 45
        Me.Lbl06.Text = "06 Pulso min rpm"
        Me.Lbl06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl07
        '
        Me.Lbl07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl07.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl07.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl07.Location = New System.Drawing.Point(8, 129)
        Me.Lbl07.Name = "Lbl07"
        Me.Lbl07.Size = New System.Drawing.Size(124, 20)
        Me.Lbl07.TabIndex = 46
        Me.Lbl07.Text = "07 Min rpm"
        Me.Lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGray
        Me.Label7.Location = New System.Drawing.Point(8, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 20)
        Me.Label7.TabIndex = 47
        Me.Label7.Text = "1 Combustible"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl08
        '
        Me.Lbl08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl08.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl08.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl08.Location = New System.Drawing.Point(8, 149)
        Me.Lbl08.Name = "Lbl08"
        Me.Lbl08.Size = New System.Drawing.Size(124, 20)
        Me.Lbl08.TabIndex = 48
        Me.Lbl08.Text = "08 Max rpm"
        Me.Lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl09
        '
        Me.Lbl09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl09.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl09.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl09.Location = New System.Drawing.Point(8, 169)
        Me.Lbl09.Name = "Lbl09"
        Me.Lbl09.Size = New System.Drawing.Size(124, 20)
        Me.Lbl09.TabIndex = 49
        Me.Lbl09.Text = "09 Opc. motor"
        Me.Lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl10
        '
        Me.Lbl10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl10.Location = New System.Drawing.Point(8, 189)
        Me.Lbl10.Name = "Lbl10"
        Me.Lbl10.Size = New System.Drawing.Size(124, 20)
        Me.Lbl10.TabIndex = 50
        Me.Lbl10.Text = "10 Tipo cambio"
        Me.Lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl11
        '
        Me.Lbl11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl11.Location = New System.Drawing.Point(8, 209)
        Me.Lbl11.Name = "Lbl11"
        Me.Lbl11.Size = New System.Drawing.Size(124, 20)
        Me.Lbl11.TabIndex = 51
        Me.Lbl11.Text = "11 Rpm cambio"
        Me.Lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl12
        '
        Me.Lbl12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl12.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl12.Location = New System.Drawing.Point(8, 229)
        Me.Lbl12.Name = "Lbl12"
        Me.Lbl12.Size = New System.Drawing.Size(124, 20)
        Me.Lbl12.TabIndex = 52
        Me.Lbl12.Text = "12 Pres min cambio"
        Me.Lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl13
        '
        Me.Lbl13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl13.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl13.Location = New System.Drawing.Point(8, 249)
        Me.Lbl13.Name = "Lbl13"
        Me.Lbl13.Size = New System.Drawing.Size(124, 20)
        Me.Lbl13.TabIndex = 53
        Me.Lbl13.Text = "13 Temp min cambio"
        Me.Lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl14
        '
        Me.Lbl14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl14.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl14.Location = New System.Drawing.Point(8, 269)
        Me.Lbl14.Name = "Lbl14"
        Me.Lbl14.Size = New System.Drawing.Size(124, 20)
        Me.Lbl14.TabIndex = 54
        Me.Lbl14.Text = "14 Retraso"
        Me.Lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl15
        '
        Me.Lbl15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl15.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl15.Location = New System.Drawing.Point(8, 289)
        Me.Lbl15.Name = "Lbl15"
        Me.Lbl15.Size = New System.Drawing.Size(173, 20)
        Me.Lbl15.TabIndex = 55
        Me.Lbl15.Text = "15 Opc. Funcionamiento"
        Me.Lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl16
        '
        Me.Lbl16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl16.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl16.Location = New System.Drawing.Point(8, 309)
        Me.Lbl16.Name = "Lbl16"
        Me.Lbl16.Size = New System.Drawing.Size(124, 20)
        Me.Lbl16.TabIndex = 56
        Me.Lbl16.Text = "16 Tipo MAP"
        Me.Lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.GrBTecla.Location = New System.Drawing.Point(4, 460)
        Me.GrBTecla.Margin = New System.Windows.Forms.Padding(1)
        Me.GrBTecla.Name = "GrBTecla"
        Me.GrBTecla.Size = New System.Drawing.Size(88, 104)
        Me.GrBTecla.TabIndex = 57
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
        Me.PB4_4.Location = New System.Drawing.Point(67, 15)
        Me.PB4_4.Name = "PB4_4"
        Me.PB4_4.Size = New System.Drawing.Size(12, 12)
        Me.PB4_4.TabIndex = 16
        Me.PB4_4.TabStop = False
        '
        'PBNafta
        '
        Me.PBNafta.BackColor = System.Drawing.Color.Gold
        Me.PBNafta.Location = New System.Drawing.Point(69, 89)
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
        Me.BtnTecla.Location = New System.Drawing.Point(32, 48)
        Me.BtnTecla.Name = "BtnTecla"
        Me.BtnTecla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnTecla.Size = New System.Drawing.Size(30, 30)
        Me.BtnTecla.TabIndex = 28
        Me.BtnTecla.UseVisualStyleBackColor = True
        '
        'PB3_4
        '
        Me.PB3_4.BackColor = System.Drawing.Color.Green
        Me.PB3_4.Location = New System.Drawing.Point(49, 20)
        Me.PB3_4.Name = "PB3_4"
        Me.PB3_4.Size = New System.Drawing.Size(11, 12)
        Me.PB3_4.TabIndex = 15
        Me.PB3_4.TabStop = False
        '
        'PBRes
        '
        Me.PBRes.BackColor = System.Drawing.Color.Red
        Me.PBRes.Location = New System.Drawing.Point(5, 59)
        Me.PBRes.Name = "PBRes"
        Me.PBRes.Size = New System.Drawing.Size(12, 12)
        Me.PBRes.TabIndex = 12
        Me.PBRes.TabStop = False
        '
        'PB2_4
        '
        Me.PB2_4.BackColor = System.Drawing.Color.Green
        Me.PB2_4.Location = New System.Drawing.Point(31, 27)
        Me.PB2_4.Name = "PB2_4"
        Me.PB2_4.Size = New System.Drawing.Size(11, 12)
        Me.PB2_4.TabIndex = 14
        Me.PB2_4.TabStop = False
        '
        'PB1_4
        '
        Me.PB1_4.BackColor = System.Drawing.Color.Green
        Me.PB1_4.Location = New System.Drawing.Point(15, 41)
        Me.PB1_4.Name = "PB1_4"
        Me.PB1_4.Size = New System.Drawing.Size(11, 12)
        Me.PB1_4.TabIndex = 13
        Me.PB1_4.TabStop = False
        '
        'TLPMostrar
        '
        Me.TLPMostrar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPMostrar.ColumnCount = 8
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.73252!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.1684!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.64709!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.82153!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.05201!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.57845!))
        Me.TLPMostrar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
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
        Me.TLPMostrar.Location = New System.Drawing.Point(4, 23)
        Me.TLPMostrar.Margin = New System.Windows.Forms.Padding(1)
        Me.TLPMostrar.Name = "TLPMostrar"
        Me.TLPMostrar.RowCount = 3
        Me.TLPMostrar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPMostrar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPMostrar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLPMostrar.Size = New System.Drawing.Size(430, 91)
        Me.TLPMostrar.TabIndex = 58
        '
        'LblOx2
        '
        Me.LblOx2.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblOx2.BackColor = System.Drawing.Color.Green
        Me.LblOx2.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOx2.ForeColor = System.Drawing.Color.Black
        Me.LblOx2.Location = New System.Drawing.Point(373, 30)
        Me.LblOx2.Name = "LblOx2"
        Me.LblOx2.Size = New System.Drawing.Size(54, 30)
        Me.LblOx2.TabIndex = 26
        Me.LblOx2.Text = "0,00"
        Me.LblOx2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblLambda2N
        '
        Me.LblLambda2N.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLambda2N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda2N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda2N.Location = New System.Drawing.Point(329, 30)
        Me.LblLambda2N.Name = "LblLambda2N"
        Me.LblLambda2N.Size = New System.Drawing.Size(38, 30)
        Me.LblLambda2N.TabIndex = 25
        Me.LblLambda2N.Text = "Ox2"
        Me.LblLambda2N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMAP
        '
        Me.LblMAP.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblMAP.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAP.Location = New System.Drawing.Point(273, 30)
        Me.LblMAP.Name = "LblMAP"
        Me.LblMAP.Size = New System.Drawing.Size(50, 30)
        Me.LblMAP.TabIndex = 24
        Me.LblMAP.Text = "2,00"
        Me.LblMAP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMAPN
        '
        Me.LblMAPN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblMAPN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMAPN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblMAPN.Location = New System.Drawing.Point(221, 30)
        Me.LblMAPN.Name = "LblMAPN"
        Me.LblMAPN.Size = New System.Drawing.Size(46, 30)
        Me.LblMAPN.TabIndex = 23
        Me.LblMAPN.Text = "MAP"
        Me.LblMAPN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyNafta
        '
        Me.LblInyNafta.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblInyNafta.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyNafta.Location = New System.Drawing.Point(163, 30)
        Me.LblInyNafta.Name = "LblInyNafta"
        Me.LblInyNafta.Size = New System.Drawing.Size(52, 30)
        Me.LblInyNafta.TabIndex = 22
        Me.LblInyNafta.Text = "29,99"
        Me.LblInyNafta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPulsoNaftaN
        '
        Me.LblPulsoNaftaN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPulsoNaftaN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPulsoNaftaN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPulsoNaftaN.Location = New System.Drawing.Point(100, 30)
        Me.LblPulsoNaftaN.Name = "LblPulsoNaftaN"
        Me.LblPulsoNaftaN.Size = New System.Drawing.Size(57, 30)
        Me.LblPulsoNaftaN.TabIndex = 21
        Me.LblPulsoNaftaN.Text = "P Nafta"
        Me.LblPulsoNaftaN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOx1
        '
        Me.LblOx1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblOx1.BackColor = System.Drawing.Color.Red
        Me.LblOx1.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOx1.ForeColor = System.Drawing.Color.Black
        Me.LblOx1.Location = New System.Drawing.Point(373, 0)
        Me.LblOx1.Name = "LblOx1"
        Me.LblOx1.Size = New System.Drawing.Size(54, 30)
        Me.LblOx1.TabIndex = 18
        Me.LblOx1.Text = "0,00"
        Me.LblOx1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblLambda1N
        '
        Me.LblLambda1N.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLambda1N.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda1N.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda1N.Location = New System.Drawing.Point(329, 0)
        Me.LblLambda1N.Name = "LblLambda1N"
        Me.LblLambda1N.Size = New System.Drawing.Size(38, 30)
        Me.LblLambda1N.TabIndex = 17
        Me.LblLambda1N.Text = "Ox1"
        Me.LblLambda1N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPress
        '
        Me.LblPress.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPress.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPress.Location = New System.Drawing.Point(273, 0)
        Me.LblPress.Name = "LblPress"
        Me.LblPress.Size = New System.Drawing.Size(50, 30)
        Me.LblPress.TabIndex = 16
        Me.LblPress.Text = "2,00"
        Me.LblPress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPresGasN
        '
        Me.LblPresGasN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPresGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPresGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPresGasN.Location = New System.Drawing.Point(221, 0)
        Me.LblPresGasN.Name = "LblPresGasN"
        Me.LblPresGasN.Size = New System.Drawing.Size(46, 30)
        Me.LblPresGasN.TabIndex = 15
        Me.LblPresGasN.Text = "Press"
        Me.LblPresGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblInyGas
        '
        Me.LblInyGas.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblInyGas.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInyGas.Location = New System.Drawing.Point(163, 0)
        Me.LblInyGas.Name = "LblInyGas"
        Me.LblInyGas.Size = New System.Drawing.Size(52, 30)
        Me.LblInyGas.TabIndex = 14
        Me.LblInyGas.Text = "29,99"
        Me.LblInyGas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblPulsoGasN
        '
        Me.LblPulsoGasN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblPulsoGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPulsoGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPulsoGasN.Location = New System.Drawing.Point(100, 0)
        Me.LblPulsoGasN.Name = "LblPulsoGasN"
        Me.LblPulsoGasN.Size = New System.Drawing.Size(57, 30)
        Me.LblPulsoGasN.TabIndex = 13
        Me.LblPulsoGasN.Text = "P Gas"
        Me.LblPulsoGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRPM
        '
        Me.LblRPM.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblRPM.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRPM.Location = New System.Drawing.Point(45, 0)
        Me.LblRPM.Name = "LblRPM"
        Me.LblRPM.Size = New System.Drawing.Size(49, 30)
        Me.LblRPM.TabIndex = 12
        Me.LblRPM.Text = "9999"
        Me.LblRPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRPMN
        '
        Me.LblRPMN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblRPMN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRPMN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblRPMN.Location = New System.Drawing.Point(1, 0)
        Me.LblRPMN.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LblRPMN.Name = "LblRPMN"
        Me.LblRPMN.Size = New System.Drawing.Size(40, 30)
        Me.LblRPMN.TabIndex = 11
        Me.LblRPMN.Text = "RPM"
        Me.LblRPMN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOBDNombre
        '
        Me.LblOBDNombre.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblOBDNombre.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOBDNombre.ForeColor = System.Drawing.Color.DarkGray
        Me.LblOBDNombre.Location = New System.Drawing.Point(329, 60)
        Me.LblOBDNombre.Name = "LblOBDNombre"
        Me.LblOBDNombre.Size = New System.Drawing.Size(38, 31)
        Me.LblOBDNombre.TabIndex = 29
        Me.LblOBDNombre.Text = "OBD"
        Me.LblOBDNombre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOBD
        '
        Me.LblOBD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblOBD.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOBD.Location = New System.Drawing.Point(373, 60)
        Me.LblOBD.Name = "LblOBD"
        Me.LblOBD.Size = New System.Drawing.Size(54, 31)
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
        Me.LblStatus.Location = New System.Drawing.Point(163, 60)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(104, 30)
        Me.LblStatus.TabIndex = 32
        Me.LblStatus.Text = "Status"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTempRedN
        '
        Me.LblTempRedN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTempRedN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempRedN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTempRedN.Location = New System.Drawing.Point(3, 30)
        Me.LblTempRedN.Name = "LblTempRedN"
        Me.LblTempRedN.Size = New System.Drawing.Size(36, 30)
        Me.LblTempRedN.TabIndex = 27
        Me.LblTempRedN.Text = "TR"
        Me.LblTempRedN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTempGasN
        '
        Me.LblTempGasN.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTempGasN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempGasN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblTempGasN.Location = New System.Drawing.Point(3, 62)
        Me.LblTempGasN.Name = "LblTempGasN"
        Me.LblTempGasN.Size = New System.Drawing.Size(36, 26)
        Me.LblTempGasN.TabIndex = 19
        Me.LblTempGasN.Text = "TG"
        Me.LblTempGasN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTempRed
        '
        Me.LblTempRed.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblTempRed.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTempRed.Location = New System.Drawing.Point(45, 30)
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
        Me.LblTempGas.Location = New System.Drawing.Point(45, 60)
        Me.LblTempGas.Name = "LblTempGas"
        Me.LblTempGas.Size = New System.Drawing.Size(46, 30)
        Me.LblTempGas.TabIndex = 20
        Me.LblTempGas.Text = "199"
        Me.LblTempGas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl17
        '
        Me.Lbl17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl17.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl17.Location = New System.Drawing.Point(8, 329)
        Me.Lbl17.Name = "Lbl17"
        Me.Lbl17.Size = New System.Drawing.Size(124, 20)
        Me.Lbl17.TabIndex = 60
        Me.Lbl17.Text = "17 Tipo manometro"
        Me.Lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl18
        '
        Me.Lbl18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl18.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl18.Location = New System.Drawing.Point(8, 349)
        Me.Lbl18.Name = "Lbl18"
        Me.Lbl18.Size = New System.Drawing.Size(124, 20)
        Me.Lbl18.TabIndex = 61
        Me.Lbl18.Text = "18 Nivel res"
        Me.Lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl19
        '
        Me.Lbl19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl19.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl19.Location = New System.Drawing.Point(8, 369)
        Me.Lbl19.Name = "Lbl19"
        Me.Lbl19.Size = New System.Drawing.Size(124, 20)
        Me.Lbl19.TabIndex = 62
        Me.Lbl19.Text = "19 Nivel 1/4"
        Me.Lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl20
        '
        Me.Lbl20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl20.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl20.Location = New System.Drawing.Point(8, 389)
        Me.Lbl20.Name = "Lbl20"
        Me.Lbl20.Size = New System.Drawing.Size(124, 20)
        Me.Lbl20.TabIndex = 63
        Me.Lbl20.Text = "20 Nivel 2/4"
        Me.Lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl21
        '
        Me.Lbl21.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl21.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl21.Location = New System.Drawing.Point(8, 409)
        Me.Lbl21.Name = "Lbl21"
        Me.Lbl21.Size = New System.Drawing.Size(124, 20)
        Me.Lbl21.TabIndex = 64
        Me.Lbl21.Text = "21 Nivel 3/4"
        Me.Lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl22
        '
        Me.Lbl22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl22.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl22.Location = New System.Drawing.Point(8, 429)
        Me.Lbl22.Name = "Lbl22"
        Me.Lbl22.Size = New System.Drawing.Size(124, 20)
        Me.Lbl22.TabIndex = 65
        Me.Lbl22.Text = "22 Opc. presión"
        Me.Lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MTB02
        '
        Me.MTB02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB02.AsciiOnly = True
        Me.MTB02.BackColor = System.Drawing.Color.Black
        Me.MTB02.BeepOnError = True
        Me.MTB02.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB02.ForeColor = System.Drawing.Color.White
        Me.MTB02.Location = New System.Drawing.Point(128, 26)
        Me.MTB02.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB02.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB02.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB02.Name = "MTB02"
        Me.MTB02.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB02.Size = New System.Drawing.Size(43, 20)
        Me.MTB02.TabIndex = 66
        Me.MTB02.Text = "0"
        Me.MTB02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB02.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB03
        '
        Me.MTB03.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB03.AsciiOnly = True
        Me.MTB03.BackColor = System.Drawing.Color.Black
        Me.MTB03.BeepOnError = True
        Me.MTB03.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB03.ForeColor = System.Drawing.Color.White
        Me.MTB03.Location = New System.Drawing.Point(128, 46)
        Me.MTB03.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB03.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB03.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB03.Name = "MTB03"
        Me.MTB03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB03.Size = New System.Drawing.Size(43, 20)
        Me.MTB03.TabIndex = 67
        Me.MTB03.Text = "0"
        Me.MTB03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB03.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB04
        '
        Me.MTB04.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB04.AsciiOnly = True
        Me.MTB04.BackColor = System.Drawing.Color.Black
        Me.MTB04.BeepOnError = True
        Me.MTB04.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB04.ForeColor = System.Drawing.Color.White
        Me.MTB04.Location = New System.Drawing.Point(128, 66)
        Me.MTB04.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB04.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB04.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB04.Name = "MTB04"
        Me.MTB04.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB04.Size = New System.Drawing.Size(43, 20)
        Me.MTB04.TabIndex = 68
        Me.MTB04.Text = "0"
        Me.MTB04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB04.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB05
        '
        Me.MTB05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB05.AsciiOnly = True
        Me.MTB05.BackColor = System.Drawing.Color.Black
        Me.MTB05.BeepOnError = True
        Me.MTB05.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB05.ForeColor = System.Drawing.Color.White
        Me.MTB05.Location = New System.Drawing.Point(128, 86)
        Me.MTB05.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB05.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB05.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB05.Name = "MTB05"
        Me.MTB05.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB05.Size = New System.Drawing.Size(43, 20)
        Me.MTB05.TabIndex = 69
        Me.MTB05.Text = "0"
        Me.MTB05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB05.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB06
        '
        Me.MTB06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB06.AsciiOnly = True
        Me.MTB06.BackColor = System.Drawing.Color.Black
        Me.MTB06.BeepOnError = True
        Me.MTB06.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB06.ForeColor = System.Drawing.Color.White
        Me.MTB06.Location = New System.Drawing.Point(128, 106)
        Me.MTB06.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB06.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB06.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB06.Name = "MTB06"
        Me.MTB06.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB06.Size = New System.Drawing.Size(43, 20)
        Me.MTB06.TabIndex = 70
        Me.MTB06.Text = "0"
        Me.MTB06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB06.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB12
        '
        Me.MTB12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB12.AsciiOnly = True
        Me.MTB12.BackColor = System.Drawing.Color.Black
        Me.MTB12.BeepOnError = True
        Me.MTB12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB12.ForeColor = System.Drawing.Color.White
        Me.MTB12.Location = New System.Drawing.Point(128, 226)
        Me.MTB12.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB12.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB12.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB12.Name = "MTB12"
        Me.MTB12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB12.Size = New System.Drawing.Size(43, 20)
        Me.MTB12.TabIndex = 76
        Me.MTB12.Text = "0"
        Me.MTB12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB12.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB11
        '
        Me.MTB11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB11.AsciiOnly = True
        Me.MTB11.BackColor = System.Drawing.Color.Black
        Me.MTB11.BeepOnError = True
        Me.MTB11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB11.ForeColor = System.Drawing.Color.White
        Me.MTB11.Location = New System.Drawing.Point(128, 206)
        Me.MTB11.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB11.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB11.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB11.Name = "MTB11"
        Me.MTB11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB11.Size = New System.Drawing.Size(43, 20)
        Me.MTB11.TabIndex = 75
        Me.MTB11.Text = "0"
        Me.MTB11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB11.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB10
        '
        Me.MTB10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB10.AsciiOnly = True
        Me.MTB10.BackColor = System.Drawing.Color.Black
        Me.MTB10.BeepOnError = True
        Me.MTB10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB10.ForeColor = System.Drawing.Color.White
        Me.MTB10.Location = New System.Drawing.Point(128, 186)
        Me.MTB10.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB10.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB10.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB10.Name = "MTB10"
        Me.MTB10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB10.Size = New System.Drawing.Size(43, 20)
        Me.MTB10.TabIndex = 74
        Me.MTB10.Text = "0"
        Me.MTB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()

    End Sub

    Friend WithEvents BtnPagina As System.Windows.Forms.Button
    Friend WithEvents CKB7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Lbl131 As System.Windows.Forms.Label
    Friend WithEvents Lbl132 As System.Windows.Forms.Label
    Friend WithEvents Lbl23 As System.Windows.Forms.Label
    Friend WithEvents Lbl24 As System.Windows.Forms.Label
    Friend WithEvents Lbl26 As System.Windows.Forms.Label
    Friend WithEvents Lbl27 As System.Windows.Forms.Label
    Friend WithEvents Lbl28 As System.Windows.Forms.Label
    Friend WithEvents Lbl30 As System.Windows.Forms.Label
    Friend WithEvents Lbl31 As System.Windows.Forms.Label
    Friend WithEvents Lbl32 As System.Windows.Forms.Label
    Friend WithEvents Lbl33 As System.Windows.Forms.Label
    Friend WithEvents Lbl34 As System.Windows.Forms.Label
    Friend WithEvents Lbl35 As System.Windows.Forms.Label
    Friend WithEvents Lbl36 As System.Windows.Forms.Label
    Friend WithEvents Lbl37 As System.Windows.Forms.Label
    Friend WithEvents Lbl38 As System.Windows.Forms.Label
    Friend WithEvents Lbl39 As System.Windows.Forms.Label
    Friend WithEvents Lbl40 As System.Windows.Forms.Label
    Friend WithEvents Lbl41 As System.Windows.Forms.Label
    Friend WithEvents Lbl42 As System.Windows.Forms.Label
    Friend WithEvents Lbl43 As System.Windows.Forms.Label
    Friend WithEvents Lbl44 As System.Windows.Forms.Label
    Friend WithEvents Lbl45 As System.Windows.Forms.Label
    Friend WithEvents Lbl46 As System.Windows.Forms.Label
    Friend WithEvents Lbl47 As System.Windows.Forms.Label
    Friend WithEvents Lbl48 As System.Windows.Forms.Label
    Friend WithEvents Lbl50 As System.Windows.Forms.Label
    Friend WithEvents Lbl51 As System.Windows.Forms.Label
    Friend WithEvents Lbl52 As System.Windows.Forms.Label
    Friend WithEvents Lbl53 As System.Windows.Forms.Label
    Friend WithEvents Lbl54 As System.Windows.Forms.Label
    Friend WithEvents Lbl55 As System.Windows.Forms.Label
    Friend WithEvents Lbl56 As System.Windows.Forms.Label
    Friend WithEvents Lbl57 As System.Windows.Forms.Label
    Friend WithEvents Lbl58 As System.Windows.Forms.Label
    Friend WithEvents Lbl59 As System.Windows.Forms.Label
    Friend WithEvents Lbl60 As System.Windows.Forms.Label
    Friend WithEvents Lbl62 As System.Windows.Forms.Label
    Friend WithEvents Lbl63 As System.Windows.Forms.Label
    Friend WithEvents Lbl64 As System.Windows.Forms.Label
    Friend WithEvents Lbl65 As System.Windows.Forms.Label
    Friend WithEvents Lbl66 As System.Windows.Forms.Label
    Friend WithEvents Lbl67 As System.Windows.Forms.Label
    Friend WithEvents Lbl68 As System.Windows.Forms.Label
    Friend WithEvents Lbl69 As System.Windows.Forms.Label
    Friend WithEvents Lbl70 As System.Windows.Forms.Label
    Friend WithEvents Lbl71 As System.Windows.Forms.Label
    Friend WithEvents Lbl72 As System.Windows.Forms.Label
    Friend WithEvents Lbl73 As System.Windows.Forms.Label
    Friend WithEvents Lbl74 As System.Windows.Forms.Label
    Friend WithEvents Lbl75 As System.Windows.Forms.Label
    Friend WithEvents Lbl76 As System.Windows.Forms.Label
    Friend WithEvents Lbl77 As System.Windows.Forms.Label
    Friend WithEvents Lbl78 As System.Windows.Forms.Label
    Friend WithEvents Lbl79 As System.Windows.Forms.Label
    Friend WithEvents Lbl80 As System.Windows.Forms.Label
    Friend WithEvents Lbl81 As System.Windows.Forms.Label
    Friend WithEvents Lbl82 As System.Windows.Forms.Label
    Friend WithEvents Lbl83 As System.Windows.Forms.Label
    Friend WithEvents Lbl84 As System.Windows.Forms.Label
    Friend WithEvents Lbl85 As System.Windows.Forms.Label
    Friend WithEvents Lbl86 As System.Windows.Forms.Label
    Friend WithEvents Lbl87 As System.Windows.Forms.Label
    Friend WithEvents Lbl88 As System.Windows.Forms.Label
    Friend WithEvents MTB23 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB25 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB45 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB46 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB47 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB48 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB49 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB50 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB51 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB52 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB53 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB54 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB55 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB56 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB57 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB58 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB59 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB60 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB61 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB62 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB63 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB64 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB65 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB66 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB67 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB68 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB69 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB70 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB71 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB72 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB73 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB74 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB75 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB76 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB77 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB78 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB79 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB80 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB81 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB82 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB83 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB84 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB85 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB86 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB87 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MTB88 As System.Windows.Forms.MaskedTextBox

End Class
