Partial Class FrmMapa
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TLPMostrar = New System.Windows.Forms.TableLayoutPanel()
        Me.LblOx2 = New System.Windows.Forms.Label()
        Me.LblLambda2N = New System.Windows.Forms.Label()
        Me.LblMAP = New System.Windows.Forms.Label()
        Me.LblMAPN = New System.Windows.Forms.Label()
        Me.LblInyNafta = New System.Windows.Forms.Label()
        Me.LblPulsoNafta = New System.Windows.Forms.Label()
        Me.LblOx1 = New System.Windows.Forms.Label()
        Me.LblLambda1N = New System.Windows.Forms.Label()
        Me.LblPress = New System.Windows.Forms.Label()
        Me.LblPresGasN = New System.Windows.Forms.Label()
        Me.LblInyGas = New System.Windows.Forms.Label()
        Me.LblPulsoGas = New System.Windows.Forms.Label()
        Me.LblRPM = New System.Windows.Forms.Label()
        Me.LblVueltas = New System.Windows.Forms.Label()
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
        Me.TLPMapa = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.TextBox181 = New System.Windows.Forms.TextBox()
        Me.TextBox182 = New System.Windows.Forms.TextBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.TextBox189 = New System.Windows.Forms.TextBox()
        Me.TextBox190 = New System.Windows.Forms.TextBox()
        Me.TextBox191 = New System.Windows.Forms.TextBox()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.TextBox195 = New System.Windows.Forms.TextBox()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.LblReferencia = New System.Windows.Forms.Label()
        Me.BtnRT = New System.Windows.Forms.Button()
        Me.Btn2 = New System.Windows.Forms.Button()
        Me.Btn3 = New System.Windows.Forms.Button()
        Me.Btn4 = New System.Windows.Forms.Button()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Btn5 = New System.Windows.Forms.Button()
        Me.Btn6 = New System.Windows.Forms.Button()
        Me.Btn7 = New System.Windows.Forms.Button()
        Me.Btn8 = New System.Windows.Forms.Button()
        Me.Btn9 = New System.Windows.Forms.Button()
        Me.Btn10 = New System.Windows.Forms.Button()
        Me.Btn11 = New System.Windows.Forms.Button()
        Me.Btn12 = New System.Windows.Forms.Button()
        Me.Btn13 = New System.Windows.Forms.Button()
        Me.Btn14 = New System.Windows.Forms.Button()
        Me.Btn15 = New System.Windows.Forms.Button()
        Me.Btn16 = New System.Windows.Forms.Button()
        Me.Btn17 = New System.Windows.Forms.Button()
        Me.Btn18 = New System.Windows.Forms.Button()
        Me.Btn19 = New System.Windows.Forms.Button()
        Me.Btn20 = New System.Windows.Forms.Button()
        Me.Btn500 = New System.Windows.Forms.Button()
        Me.Btn1000 = New System.Windows.Forms.Button()
        Me.Btn1500 = New System.Windows.Forms.Button()
        Me.Btn2000 = New System.Windows.Forms.Button()
        Me.Btn2500 = New System.Windows.Forms.Button()
        Me.Btn3000 = New System.Windows.Forms.Button()
        Me.Btn4000 = New System.Windows.Forms.Button()
        Me.Btn5000 = New System.Windows.Forms.Button()
        Me.Btn6000 = New System.Windows.Forms.Button()
        Me.Btn7000 = New System.Windows.Forms.Button()
        Me.TLPAjustes = New System.Windows.Forms.TableLayoutPanel()
        Me.GrpAlta_Sensibilidad = New System.Windows.Forms.GroupBox()
        Me.MTBSensibilidadIgnorarPorDebajo = New System.Windows.Forms.MaskedTextBox()
        Me.CkbSensibilidadIgnorarPorDebajo = New System.Windows.Forms.CheckBox()
        Me.CkBSensibilidadForzarExtraPulsos = New System.Windows.Forms.CheckBox()
        Me.LblAlta_Sensibilidad = New System.Windows.Forms.Label()
        Me.CBAlta = New System.Windows.Forms.ComboBox()
        Me.MTBSensibilidadExtraPulsos = New System.Windows.Forms.MaskedTextBox()
        Me.MTBAltaRpmFin = New System.Windows.Forms.MaskedTextBox()
        Me.CkBSensibilidadIgnorar = New System.Windows.Forms.CheckBox()
        Me.MTBAltaPulso = New System.Windows.Forms.MaskedTextBox()
        Me.LblAltaPulso = New System.Windows.Forms.Label()
        Me.MTBAltaRpmInicio = New System.Windows.Forms.MaskedTextBox()
        Me.LblAltaRpmFin = New System.Windows.Forms.Label()
        Me.LblAltaRpmInicio = New System.Windows.Forms.Label()
        Me.GrpOpciones = New System.Windows.Forms.GroupBox()
        Me.BtnValoresPgDn = New System.Windows.Forms.Button()
        Me.BtnValoresPgUp = New System.Windows.Forms.Button()
        Me.CkBOpcionesVerPresion = New System.Windows.Forms.CheckBox()
        Me.CkBOpcionesVerLambdas = New System.Windows.Forms.CheckBox()
        Me.LblGrpInyectoresDeNafta = New System.Windows.Forms.Label()
        Me.BtnValoresEsc = New System.Windows.Forms.Button()
        Me.BtnValoresEnter = New System.Windows.Forms.Button()
        Me.BtnValoresMenos = New System.Windows.Forms.Button()
        Me.BtnValoresMas = New System.Windows.Forms.Button()
        Me.LblValoresLimpiar = New System.Windows.Forms.Label()
        Me.LblValoresPgUpPgDn = New System.Windows.Forms.Label()
        Me.LblValoresAceptar = New System.Windows.Forms.Label()
        Me.LblValores09 = New System.Windows.Forms.Label()
        Me.LblValores0255 = New System.Windows.Forms.Label()
        Me.LblValoresPorciento = New System.Windows.Forms.Label()
        Me.LblValores11 = New System.Windows.Forms.Label()
        Me.LblValoresBarra = New System.Windows.Forms.Label()
        Me.LblValoresFuncion = New System.Windows.Forms.Label()
        Me.LblValoresTecla = New System.Windows.Forms.Label()
        Me.CkBOpcionesVerCorrecciones = New System.Windows.Forms.CheckBox()
        Me.CkBOpcionesPerfil = New System.Windows.Forms.CheckBox()
        Me.GrpRalenti_Corrector = New System.Windows.Forms.GroupBox()
        Me.LblRalenti_Corrector = New System.Windows.Forms.Label()
        Me.MTBRalentiTiempo = New System.Windows.Forms.MaskedTextBox()
        Me.LblRalentiTiempo = New System.Windows.Forms.Label()
        Me.CBRalenti = New System.Windows.Forms.ComboBox()
        Me.CkBCorrectorActivar = New System.Windows.Forms.CheckBox()
        Me.LblCorrectorRapido = New System.Windows.Forms.Label()
        Me.LblCorrectorRapidoN = New System.Windows.Forms.Label()
        Me.LblCorrectorLento = New System.Windows.Forms.Label()
        Me.LblRalentiRpm = New System.Windows.Forms.Label()
        Me.LblCorrectorLentoN = New System.Windows.Forms.Label()
        Me.MTBRalentiRpm = New System.Windows.Forms.MaskedTextBox()
        Me.TLPBotones = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnAuto = New System.Windows.Forms.Button()
        Me.BtnInstalacion = New System.Windows.Forms.Button()
        Me.GrpLambdas = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PnlBaseLambda2 = New System.Windows.Forms.Panel()
        Me.PnlLambda2 = New System.Windows.Forms.Panel()
        Me.LblLambda2GN = New System.Windows.Forms.Label()
        Me.LblLambda2GV = New System.Windows.Forms.Label()
        Me.TLPLambda1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PnlBaseLambda1 = New System.Windows.Forms.Panel()
        Me.PnlLambda1 = New System.Windows.Forms.Panel()
        Me.LblLambda1GN = New System.Windows.Forms.Label()
        Me.LblLambda1GV = New System.Windows.Forms.Label()
        Me.LblGrpLambdas = New System.Windows.Forms.Label()
        Me.BtnReset = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.TLPMapa.SuspendLayout()
        Me.TLPAjustes.SuspendLayout()
        Me.GrpAlta_Sensibilidad.SuspendLayout()
        Me.GrpOpciones.SuspendLayout()
        Me.GrpRalenti_Corrector.SuspendLayout()
        Me.TLPBotones.SuspendLayout()
        Me.GrpLambdas.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.PnlBaseLambda2.SuspendLayout()
        Me.TLPLambda1.SuspendLayout()
        Me.PnlBaseLambda1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.TLPMostrar.Controls.Add(Me.LblPulsoNafta, 2, 1)
        Me.TLPMostrar.Controls.Add(Me.LblOx1, 7, 0)
        Me.TLPMostrar.Controls.Add(Me.LblLambda1N, 6, 0)
        Me.TLPMostrar.Controls.Add(Me.LblPress, 5, 0)
        Me.TLPMostrar.Controls.Add(Me.LblPresGasN, 4, 0)
        Me.TLPMostrar.Controls.Add(Me.LblInyGas, 3, 0)
        Me.TLPMostrar.Controls.Add(Me.LblPulsoGas, 2, 0)
        Me.TLPMostrar.Controls.Add(Me.LblRPM, 1, 0)
        Me.TLPMostrar.Controls.Add(Me.LblVueltas, 0, 0)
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
        Me.TLPMostrar.TabIndex = 8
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
        'LblPulsoNafta
        '
        Me.LblPulsoNafta.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblPulsoNafta.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPulsoNafta.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPulsoNafta.Location = New System.Drawing.Point(175, 30)
        Me.LblPulsoNafta.Name = "LblPulsoNafta"
        Me.LblPulsoNafta.Size = New System.Drawing.Size(118, 30)
        Me.LblPulsoNafta.TabIndex = 21
        Me.LblPulsoNafta.Text = "Pulso Nafta [ms]"
        Me.LblPulsoNafta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.LblPresGasN.Text = "Pres. Red. [bar]"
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
        'LblPulsoGas
        '
        Me.LblPulsoGas.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblPulsoGas.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPulsoGas.ForeColor = System.Drawing.Color.DarkGray
        Me.LblPulsoGas.Location = New System.Drawing.Point(175, 0)
        Me.LblPulsoGas.Name = "LblPulsoGas"
        Me.LblPulsoGas.Size = New System.Drawing.Size(118, 30)
        Me.LblPulsoGas.TabIndex = 13
        Me.LblPulsoGas.Text = "Pulso Gas [ms]"
        Me.LblPulsoGas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'LblVueltas
        '
        Me.LblVueltas.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblVueltas.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVueltas.ForeColor = System.Drawing.Color.DarkGray
        Me.LblVueltas.Location = New System.Drawing.Point(3, 0)
        Me.LblVueltas.Name = "LblVueltas"
        Me.LblVueltas.Size = New System.Drawing.Size(111, 30)
        Me.LblVueltas.TabIndex = 11
        Me.LblVueltas.Text = "Vueltas [rpm]"
        Me.LblVueltas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblOBDNombre
        '
        Me.LblOBDNombre.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblOBDNombre.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOBDNombre.ForeColor = System.Drawing.Color.DarkGray
        Me.LblOBDNombre.Location = New System.Drawing.Point(558, 60)
        Me.LblOBDNombre.Name = "LblOBDNombre"
        Me.LblOBDNombre.Size = New System.Drawing.Size(63, 31)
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
        Me.LblStatus.Location = New System.Drawing.Point(296, 60)
        Me.LblStatus.Margin = New System.Windows.Forms.Padding(0)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(172, 30)
        Me.LblStatus.TabIndex = 31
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
        Me.BtnTecla.TabIndex = 19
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
        Me.TLPCentral.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPCentral.ColumnCount = 1
        Me.TLPCentral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPCentral.Controls.Add(Me.TLPMapa, 0, 0)
        Me.TLPCentral.Controls.Add(Me.TLPAjustes, 0, 1)
        Me.TLPCentral.Location = New System.Drawing.Point(165, 0)
        Me.TLPCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPCentral.Name = "TLPCentral"
        Me.TLPCentral.RowCount = 2
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.2765!))
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.7235!))
        Me.TLPCentral.Size = New System.Drawing.Size(610, 450)
        Me.TLPCentral.TabIndex = 1
        '
        'TLPMapa
        '
        Me.TLPMapa.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPMapa.ColumnCount = 21
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.700419!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.962633!))
        Me.TLPMapa.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.009573438!))
        Me.TLPMapa.Controls.Add(Me.TextBox11, 1, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox12, 1, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox13, 1, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox14, 1, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox15, 1, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox16, 1, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox17, 1, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox18, 1, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox19, 1, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox20, 1, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox21, 2, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox23, 2, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox24, 2, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox25, 2, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox26, 2, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox27, 2, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox28, 2, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox29, 2, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox30, 2, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox31, 3, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox32, 3, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox33, 3, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox34, 3, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox35, 3, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox36, 3, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox37, 3, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox38, 3, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox39, 3, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox40, 3, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox41, 4, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox42, 4, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox43, 4, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox44, 4, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox45, 4, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox46, 4, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox47, 4, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox48, 4, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox49, 4, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox50, 4, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox51, 5, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox52, 5, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox53, 5, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox54, 5, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox55, 5, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox56, 5, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox57, 5, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox58, 5, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox59, 5, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox60, 5, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox61, 6, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox62, 6, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox63, 6, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox64, 6, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox65, 6, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox66, 6, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox67, 6, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox68, 6, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox69, 6, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox70, 6, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox71, 7, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox72, 7, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox73, 7, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox74, 7, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox75, 7, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox76, 7, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox77, 7, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox78, 7, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox79, 7, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox80, 7, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox81, 8, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox82, 8, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox83, 8, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox84, 8, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox85, 8, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox86, 8, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox87, 8, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox88, 8, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox89, 8, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox90, 8, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox91, 9, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox92, 9, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox93, 9, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox94, 9, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox95, 9, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox96, 9, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox97, 9, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox98, 9, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox99, 9, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox100, 9, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox101, 10, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox102, 10, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox103, 10, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox104, 10, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox105, 10, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox106, 10, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox107, 10, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox108, 10, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox109, 10, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox110, 10, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox111, 11, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox112, 11, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox113, 11, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox114, 11, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox115, 11, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox116, 11, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox117, 11, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox118, 11, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox119, 11, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox120, 11, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox121, 12, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox122, 12, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox123, 12, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox124, 12, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox125, 12, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox126, 12, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox127, 12, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox128, 12, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox129, 12, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox130, 12, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox131, 13, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox132, 13, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox133, 13, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox134, 13, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox135, 13, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox136, 13, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox137, 13, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox138, 13, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox139, 13, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox140, 13, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox141, 14, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox142, 14, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox143, 14, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox144, 14, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox145, 14, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox146, 14, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox147, 14, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox148, 14, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox149, 14, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox150, 14, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox151, 15, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox152, 15, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox153, 15, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox154, 15, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox155, 15, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox156, 15, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox157, 15, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox158, 15, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox159, 15, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox160, 15, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox161, 16, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox162, 16, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox163, 16, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox164, 16, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox165, 16, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox166, 16, 6)
        Me.TLPMapa.Controls.Add(Me.TextBox167, 16, 7)
        Me.TLPMapa.Controls.Add(Me.TextBox168, 16, 8)
        Me.TLPMapa.Controls.Add(Me.TextBox169, 16, 9)
        Me.TLPMapa.Controls.Add(Me.TextBox170, 16, 10)
        Me.TLPMapa.Controls.Add(Me.TextBox171, 17, 1)
        Me.TLPMapa.Controls.Add(Me.TextBox172, 17, 2)
        Me.TLPMapa.Controls.Add(Me.TextBox173, 17, 3)
        Me.TLPMapa.Controls.Add(Me.TextBox174, 17, 4)
        Me.TLPMapa.Controls.Add(Me.TextBox175, 17, 5)
        Me.TLPMapa.Controls.Add(Me.TextBox176, 17, 6)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
