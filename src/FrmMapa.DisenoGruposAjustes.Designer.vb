Partial Public Class FrmMapa
    Inherits System.Windows.Forms.Form

#Region "Codigo Diseñador"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMapa))
        '
        'MTBSensibilidadIgnorarPorDebajo
        '
        Me.MTBSensibilidadIgnorarPorDebajo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MTBSensibilidadIgnorarPorDebajo.AsciiOnly = True
        Me.MTBSensibilidadIgnorarPorDebajo.BackColor = System.Drawing.Color.Black
        Me.MTBSensibilidadIgnorarPorDebajo.BeepOnError = True
        Me.MTBSensibilidadIgnorarPorDebajo.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBSensibilidadIgnorarPorDebajo.ForeColor = System.Drawing.Color.White
        Me.MTBSensibilidadIgnorarPorDebajo.Location = New System.Drawing.Point(205, 108)
        Me.MTBSensibilidadIgnorarPorDebajo.Mask = "0000"
        Me.MTBSensibilidadIgnorarPorDebajo.MaximumSize = New System.Drawing.Size(50, 23)
        Me.MTBSensibilidadIgnorarPorDebajo.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBSensibilidadIgnorarPorDebajo.Name = "MTBSensibilidadIgnorarPorDebajo"
        Me.MTBSensibilidadIgnorarPorDebajo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBSensibilidadIgnorarPorDebajo.Size = New System.Drawing.Size(50, 41)
        Me.MTBSensibilidadIgnorarPorDebajo.TabIndex = 58
        Me.MTBSensibilidadIgnorarPorDebajo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBSensibilidadIgnorarPorDebajo.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.MTBSensibilidadIgnorarPorDebajo.Visible = False
        '
        'CkbSensibilidadIgnorarPorDebajo
        '
        Me.CkbSensibilidadIgnorarPorDebajo.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CkbSensibilidadIgnorarPorDebajo.AutoSize = True
        Me.CkbSensibilidadIgnorarPorDebajo.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkbSensibilidadIgnorarPorDebajo.ForeColor = System.Drawing.Color.DarkGray
        Me.CkbSensibilidadIgnorarPorDebajo.Location = New System.Drawing.Point(6, 112)
        Me.CkbSensibilidadIgnorarPorDebajo.MaximumSize = New System.Drawing.Size(230, 25)
        Me.CkbSensibilidadIgnorarPorDebajo.Name = "CkbSensibilidadIgnorarPorDebajo"
        Me.CkbSensibilidadIgnorarPorDebajo.Size = New System.Drawing.Size(179, 21)
        Me.CkbSensibilidadIgnorarPorDebajo.TabIndex = 57
        Me.CkbSensibilidadIgnorarPorDebajo.Text = "Ignorar por debajo de :"
        Me.CkbSensibilidadIgnorarPorDebajo.UseVisualStyleBackColor = True
        Me.CkbSensibilidadIgnorarPorDebajo.Visible = False
        '
        'CkBSensibilidadForzarExtraPulsos
        '
        Me.CkBSensibilidadForzarExtraPulsos.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CkBSensibilidadForzarExtraPulsos.AutoSize = True
        Me.CkBSensibilidadForzarExtraPulsos.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBSensibilidadForzarExtraPulsos.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBSensibilidadForzarExtraPulsos.Location = New System.Drawing.Point(6, 95)
        Me.CkBSensibilidadForzarExtraPulsos.MaximumSize = New System.Drawing.Size(230, 25)
        Me.CkBSensibilidadForzarExtraPulsos.Name = "CkBSensibilidadForzarExtraPulsos"
        Me.CkBSensibilidadForzarExtraPulsos.Size = New System.Drawing.Size(226, 21)
        Me.CkBSensibilidadForzarExtraPulsos.TabIndex = 56
        Me.CkBSensibilidadForzarExtraPulsos.Text = "Forzar extra pulsos a un valor"
        Me.CkBSensibilidadForzarExtraPulsos.UseVisualStyleBackColor = True
        '
        'LblAlta_Sensibilidad
        '
        Me.LblAlta_Sensibilidad.AutoSize = True
        Me.LblAlta_Sensibilidad.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblAlta_Sensibilidad.Location = New System.Drawing.Point(5, 0)
        Me.LblAlta_Sensibilidad.Margin = New System.Windows.Forms.Padding(0)
        Me.LblAlta_Sensibilidad.Name = "LblAlta_Sensibilidad"
        Me.LblAlta_Sensibilidad.Size = New System.Drawing.Size(42, 21)
        Me.LblAlta_Sensibilidad.TabIndex = 55
        Me.LblAlta_Sensibilidad.Text = "Alta"
        '
        'CBAlta
        '
        Me.CBAlta.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CBAlta.BackColor = System.Drawing.Color.Black
        Me.CBAlta.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBAlta.ForeColor = System.Drawing.Color.White
        Me.CBAlta.FormattingEnabled = True
        Me.CBAlta.Items.AddRange(New Object() {"Gas", "Nafta", "Aporte Nafta"})
        Me.CBAlta.Location = New System.Drawing.Point(74, 11)
        Me.CBAlta.Name = "CBAlta"
        Me.CBAlta.Size = New System.Drawing.Size(113, 26)
        Me.CBAlta.TabIndex = 51
        Me.CBAlta.Text = "Gas"
        '
        'MTBSensibilidadExtraPulsos
        '
        Me.MTBSensibilidadExtraPulsos.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MTBSensibilidadExtraPulsos.AsciiOnly = True
        Me.MTBSensibilidadExtraPulsos.BackColor = System.Drawing.Color.Black
        Me.MTBSensibilidadExtraPulsos.BeepOnError = True
        Me.MTBSensibilidadExtraPulsos.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBSensibilidadExtraPulsos.ForeColor = System.Drawing.Color.White
        Me.MTBSensibilidadExtraPulsos.Location = New System.Drawing.Point(219, 90)
        Me.MTBSensibilidadExtraPulsos.Mask = "9.9"
        Me.MTBSensibilidadExtraPulsos.MaximumSize = New System.Drawing.Size(50, 23)
        Me.MTBSensibilidadExtraPulsos.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBSensibilidadExtraPulsos.Name = "MTBSensibilidadExtraPulsos"
        Me.MTBSensibilidadExtraPulsos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBSensibilidadExtraPulsos.Size = New System.Drawing.Size(50, 41)
        Me.MTBSensibilidadExtraPulsos.TabIndex = 51
        Me.MTBSensibilidadExtraPulsos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBSensibilidadExtraPulsos.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTBAltaRpmFin
        '
        Me.MTBAltaRpmFin.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MTBAltaRpmFin.AsciiOnly = True
        Me.MTBAltaRpmFin.BackColor = System.Drawing.Color.Black
        Me.MTBAltaRpmFin.BeepOnError = True
        Me.MTBAltaRpmFin.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBAltaRpmFin.ForeColor = System.Drawing.Color.White
        Me.MTBAltaRpmFin.Location = New System.Drawing.Point(204, 25)
        Me.MTBAltaRpmFin.Mask = "0000"
        Me.MTBAltaRpmFin.MaximumSize = New System.Drawing.Size(50, 23)
        Me.MTBAltaRpmFin.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBAltaRpmFin.Name = "MTBAltaRpmFin"
        Me.MTBAltaRpmFin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBAltaRpmFin.Size = New System.Drawing.Size(50, 41)
        Me.MTBAltaRpmFin.TabIndex = 53
        Me.MTBAltaRpmFin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBAltaRpmFin.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'CkBSensibilidadIgnorar
        '
        Me.CkBSensibilidadIgnorar.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CkBSensibilidadIgnorar.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBSensibilidadIgnorar.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBSensibilidadIgnorar.Location = New System.Drawing.Point(6, 79)
        Me.CkBSensibilidadIgnorar.MaximumSize = New System.Drawing.Size(200, 25)
        Me.CkBSensibilidadIgnorar.Name = "CkBSensibilidadIgnorar"
        Me.CkBSensibilidadIgnorar.Size = New System.Drawing.Size(190, 20)
        Me.CkBSensibilidadIgnorar.TabIndex = 52
        Me.CkBSensibilidadIgnorar.Text = "Ignorar extra pulsos"
        Me.CkBSensibilidadIgnorar.UseVisualStyleBackColor = True
        '
        'MTBAltaPulso
        '
        Me.MTBAltaPulso.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MTBAltaPulso.AsciiOnly = True
        Me.MTBAltaPulso.BackColor = System.Drawing.Color.Black
        Me.MTBAltaPulso.BeepOnError = True
        Me.MTBAltaPulso.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBAltaPulso.ForeColor = System.Drawing.Color.White
        Me.MTBAltaPulso.Location = New System.Drawing.Point(204, 46)
        Me.MTBAltaPulso.Mask = "00"
        Me.MTBAltaPulso.MaximumSize = New System.Drawing.Size(50, 23)
        Me.MTBAltaPulso.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBAltaPulso.Name = "MTBAltaPulso"
        Me.MTBAltaPulso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBAltaPulso.Size = New System.Drawing.Size(50, 41)
        Me.MTBAltaPulso.TabIndex = 51
        Me.MTBAltaPulso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBAltaPulso.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LblAltaPulso
        '
        Me.LblAltaPulso.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblAltaPulso.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAltaPulso.ForeColor = System.Drawing.Color.DarkGray
        Me.LblAltaPulso.Location = New System.Drawing.Point(83, 47)
        Me.LblAltaPulso.Margin = New System.Windows.Forms.Padding(0)
        Me.LblAltaPulso.Name = "LblAltaPulso"
        Me.LblAltaPulso.Size = New System.Drawing.Size(145, 20)
        Me.LblAltaPulso.TabIndex = 49
        Me.LblAltaPulso.Text = "Pulso Inicio [ms]"
        Me.LblAltaPulso.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MTBAltaRpmInicio
        '
        Me.MTBAltaRpmInicio.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MTBAltaRpmInicio.AsciiOnly = True
        Me.MTBAltaRpmInicio.BackColor = System.Drawing.Color.Black
        Me.MTBAltaRpmInicio.BeepOnError = True
        Me.MTBAltaRpmInicio.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBAltaRpmInicio.ForeColor = System.Drawing.Color.White
        Me.MTBAltaRpmInicio.Location = New System.Drawing.Point(83, 26)
        Me.MTBAltaRpmInicio.Mask = "0000"
        Me.MTBAltaRpmInicio.MaximumSize = New System.Drawing.Size(50, 23)
        Me.MTBAltaRpmInicio.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBAltaRpmInicio.Name = "MTBAltaRpmInicio"
        Me.MTBAltaRpmInicio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBAltaRpmInicio.Size = New System.Drawing.Size(50, 41)
        Me.MTBAltaRpmInicio.TabIndex = 47
        Me.MTBAltaRpmInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBAltaRpmInicio.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LblAltaRpmFin
        '
        Me.LblAltaRpmFin.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblAltaRpmFin.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAltaRpmFin.ForeColor = System.Drawing.Color.DarkGray
        Me.LblAltaRpmFin.Location = New System.Drawing.Point(164, 30)
        Me.LblAltaRpmFin.Name = "LblAltaRpmFin"
        Me.LblAltaRpmFin.Size = New System.Drawing.Size(64, 20)
        Me.LblAltaRpmFin.TabIndex = 54
        Me.LblAltaRpmFin.Text = "Rpm fin"
        Me.LblAltaRpmFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAltaRpmInicio
        '
        Me.LblAltaRpmInicio.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblAltaRpmInicio.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAltaRpmInicio.ForeColor = System.Drawing.Color.DarkGray
        Me.LblAltaRpmInicio.Location = New System.Drawing.Point(32, 30)
        Me.LblAltaRpmInicio.Margin = New System.Windows.Forms.Padding(0)
        Me.LblAltaRpmInicio.Name = "LblAltaRpmInicio"
        Me.LblAltaRpmInicio.Size = New System.Drawing.Size(77, 20)
        Me.LblAltaRpmInicio.TabIndex = 48
        Me.LblAltaRpmInicio.Text = "Rpm inicio"
        Me.LblAltaRpmInicio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrpOpciones
        '
        Me.GrpOpciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrpOpciones.Controls.Add(Me.BtnValoresPgDn)
        Me.GrpOpciones.Controls.Add(Me.BtnValoresPgUp)
        Me.GrpOpciones.Controls.Add(Me.CkBOpcionesVerPresion)
        Me.GrpOpciones.Controls.Add(Me.CkBOpcionesVerLambdas)
        Me.GrpOpciones.Controls.Add(Me.LblGrpInyectoresDeNafta)
        Me.GrpOpciones.Controls.Add(Me.BtnValoresEsc)
        Me.GrpOpciones.Controls.Add(Me.BtnValoresEnter)
        Me.GrpOpciones.Controls.Add(Me.BtnValoresMenos)
        Me.GrpOpciones.Controls.Add(Me.BtnValoresMas)
        Me.GrpOpciones.Controls.Add(Me.LblValoresLimpiar)
        Me.GrpOpciones.Controls.Add(Me.LblValoresPgUpPgDn)
        Me.GrpOpciones.Controls.Add(Me.LblValoresAceptar)
        Me.GrpOpciones.Controls.Add(Me.LblValores09)
        Me.GrpOpciones.Controls.Add(Me.LblValores0255)
        Me.GrpOpciones.Controls.Add(Me.LblValoresPorciento)
        Me.GrpOpciones.Controls.Add(Me.LblValores11)
        Me.GrpOpciones.Controls.Add(Me.LblValoresBarra)
        Me.GrpOpciones.Controls.Add(Me.LblValoresFuncion)
        Me.GrpOpciones.Controls.Add(Me.LblValoresTecla)
        Me.GrpOpciones.Controls.Add(Me.CkBOpcionesVerCorrecciones)
        Me.GrpOpciones.Controls.Add(Me.CkBOpcionesPerfil)
        Me.GrpOpciones.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpOpciones.Location = New System.Drawing.Point(0, 0)
        Me.GrpOpciones.Margin = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.GrpOpciones.Name = "GrpOpciones"
        Me.GrpOpciones.Size = New System.Drawing.Size(186, 134)
        Me.GrpOpciones.TabIndex = 12
        Me.GrpOpciones.TabStop = False
        Me.GrpOpciones.Text = "Opciones"
        '
        'BtnValoresPgDn
        '
        Me.BtnValoresPgDn.BackgroundImage = Global.Nova.My.Resources.Resources.PgDn
        Me.BtnValoresPgDn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValoresPgDn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValoresPgDn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValoresPgDn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValoresPgDn.Location = New System.Drawing.Point(70, 80)
        Me.BtnValoresPgDn.Name = "BtnValoresPgDn"
        Me.BtnValoresPgDn.Size = New System.Drawing.Size(30, 17)
        Me.BtnValoresPgDn.TabIndex = 43
        Me.BtnValoresPgDn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValoresPgDn.UseVisualStyleBackColor = True
        '
        'BtnValoresPgUp
        '
        Me.BtnValoresPgUp.BackgroundImage = Global.Nova.My.Resources.Resources.PgUp
        Me.BtnValoresPgUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValoresPgUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValoresPgUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValoresPgUp.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValoresPgUp.Location = New System.Drawing.Point(9, 80)
        Me.BtnValoresPgUp.Name = "BtnValoresPgUp"
        Me.BtnValoresPgUp.Size = New System.Drawing.Size(30, 17)
        Me.BtnValoresPgUp.TabIndex = 42
        Me.BtnValoresPgUp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValoresPgUp.UseVisualStyleBackColor = True
        '
        'CkBOpcionesVerPresion
        '
        Me.CkBOpcionesVerPresion.AutoSize = True
        Me.CkBOpcionesVerPresion.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBOpcionesVerPresion.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBOpcionesVerPresion.Location = New System.Drawing.Point(75, 30)
        Me.CkBOpcionesVerPresion.Name = "CkBOpcionesVerPresion"
        Me.CkBOpcionesVerPresion.Size = New System.Drawing.Size(150, 21)
        Me.CkBOpcionesVerPresion.TabIndex = 41
        Me.CkBOpcionesVerPresion.Text = "Ver Presión Iny. [R]"
        Me.CkBOpcionesVerPresion.UseVisualStyleBackColor = True
        '
        'CkBOpcionesVerLambdas
        '
        Me.CkBOpcionesVerLambdas.AutoSize = True
        Me.CkBOpcionesVerLambdas.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBOpcionesVerLambdas.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBOpcionesVerLambdas.Location = New System.Drawing.Point(75, 12)
        Me.CkBOpcionesVerLambdas.Name = "CkBOpcionesVerLambdas"
        Me.CkBOpcionesVerLambdas.Size = New System.Drawing.Size(134, 21)
        Me.CkBOpcionesVerLambdas.TabIndex = 40
        Me.CkBOpcionesVerLambdas.Text = "Ver Lambdas [L]"
        Me.CkBOpcionesVerLambdas.UseVisualStyleBackColor = True
        '
        'LblGrpInyectoresDeNafta
        '
        Me.LblGrpInyectoresDeNafta.AutoSize = True
        Me.LblGrpInyectoresDeNafta.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpInyectoresDeNafta.Location = New System.Drawing.Point(5, 0)
        Me.LblGrpInyectoresDeNafta.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpInyectoresDeNafta.Name = "LblGrpInyectoresDeNafta"
        Me.LblGrpInyectoresDeNafta.Size = New System.Drawing.Size(88, 21)
        Me.LblGrpInyectoresDeNafta.TabIndex = 39
        Me.LblGrpInyectoresDeNafta.Text = "Opciones"
        '
        'BtnValoresEsc
        '
        Me.BtnValoresEsc.BackgroundImage = Global.Nova.My.Resources.Resources.Escape
        Me.BtnValoresEsc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValoresEsc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValoresEsc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValoresEsc.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValoresEsc.Location = New System.Drawing.Point(40, 106)
        Me.BtnValoresEsc.Name = "BtnValoresEsc"
        Me.BtnValoresEsc.Size = New System.Drawing.Size(24, 17)
        Me.BtnValoresEsc.TabIndex = 38
        Me.BtnValoresEsc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValoresEsc.UseVisualStyleBackColor = True
        '
        'BtnValoresEnter
        '
        Me.BtnValoresEnter.BackgroundImage = CType(resources.GetObject("BtnValoresEnter.BackgroundImage"), System.Drawing.Image)
        Me.BtnValoresEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValoresEnter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValoresEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValoresEnter.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValoresEnter.Location = New System.Drawing.Point(70, 112)
        Me.BtnValoresEnter.Name = "BtnValoresEnter"
        Me.BtnValoresEnter.Size = New System.Drawing.Size(24, 17)
        Me.BtnValoresEnter.TabIndex = 37
        Me.BtnValoresEnter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValoresEnter.UseVisualStyleBackColor = True
        '
        'BtnValoresMenos
        '
        Me.BtnValoresMenos.BackgroundImage = Global.Nova.My.Resources.Resources.Menos
        Me.BtnValoresMenos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValoresMenos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValoresMenos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValoresMenos.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValoresMenos.Location = New System.Drawing.Point(70, 61)
        Me.BtnValoresMenos.Name = "BtnValoresMenos"
        Me.BtnValoresMenos.Size = New System.Drawing.Size(24, 17)
        Me.BtnValoresMenos.TabIndex = 36
        Me.BtnValoresMenos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValoresMenos.UseVisualStyleBackColor = True
        '
        'BtnValoresMas
        '
        Me.BtnValoresMas.BackgroundImage = Global.Nova.My.Resources.Resources.Mas
        Me.BtnValoresMas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValoresMas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValoresMas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValoresMas.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValoresMas.Location = New System.Drawing.Point(22, 60)
        Me.BtnValoresMas.Name = "BtnValoresMas"
        Me.BtnValoresMas.Size = New System.Drawing.Size(24, 17)
        Me.BtnValoresMas.TabIndex = 35
        Me.BtnValoresMas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValoresMas.UseVisualStyleBackColor = True
        '
        'LblValoresLimpiar
        '
        Me.LblValoresLimpiar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValoresLimpiar.ForeColor = System.Drawing.Color.DarkGray
        Me.LblValoresLimpiar.Location = New System.Drawing.Point(87, 98)
        Me.LblValoresLimpiar.Name = "LblValoresLimpiar"
        Me.LblValoresLimpiar.Size = New System.Drawing.Size(85, 20)
        Me.LblValoresLimpiar.TabIndex = 34
        Me.LblValoresLimpiar.Text = "Limpiar"
        Me.LblValoresLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValoresPgUpPgDn
        '
        Me.LblValoresPgUpPgDn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValoresPgUpPgDn.Location = New System.Drawing.Point(48, 76)
        Me.LblValoresPgUpPgDn.Name = "LblValoresPgUpPgDn"
        Me.LblValoresPgUpPgDn.Size = New System.Drawing.Size(18, 20)
        Me.LblValoresPgUpPgDn.TabIndex = 33
        Me.LblValoresPgUpPgDn.Text = "/"
        Me.LblValoresPgUpPgDn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValoresAceptar
        '
        Me.LblValoresAceptar.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValoresAceptar.ForeColor = System.Drawing.Color.DarkGray
        Me.LblValoresAceptar.Location = New System.Drawing.Point(104, 109)
        Me.LblValoresAceptar.Name = "LblValoresAceptar"
        Me.LblValoresAceptar.Size = New System.Drawing.Size(85, 20)
        Me.LblValoresAceptar.TabIndex = 32
        Me.LblValoresAceptar.Text = "Aceptar"
        Me.LblValoresAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValores09
        '
        Me.LblValores09.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValores09.Location = New System.Drawing.Point(20, 89)
        Me.LblValores09.Name = "LblValores09"
        Me.LblValores09.Size = New System.Drawing.Size(76, 20)
        Me.LblValores09.TabIndex = 31
        Me.LblValores09.Text = "0-9"
        Me.LblValores09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValores0255
        '
        Me.LblValores0255.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValores0255.ForeColor = System.Drawing.Color.DarkGray
        Me.LblValores0255.Location = New System.Drawing.Point(86, 85)
        Me.LblValores0255.Name = "LblValores0255"
        Me.LblValores0255.Size = New System.Drawing.Size(85, 20)
        Me.LblValores0255.TabIndex = 30
        Me.LblValores0255.Text = "100-255"
        Me.LblValores0255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValoresPorciento
        '
        Me.LblValoresPorciento.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValoresPorciento.ForeColor = System.Drawing.Color.DarkGray
        Me.LblValoresPorciento.Location = New System.Drawing.Point(86, 72)
        Me.LblValoresPorciento.Name = "LblValoresPorciento"
        Me.LblValoresPorciento.Size = New System.Drawing.Size(85, 20)
        Me.LblValoresPorciento.TabIndex = 29
        Me.LblValoresPorciento.Text = "+2%/-2%"
        Me.LblValoresPorciento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValores11
        '
        Me.LblValores11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValores11.ForeColor = System.Drawing.Color.DarkGray
        Me.LblValores11.Location = New System.Drawing.Point(86, 59)
        Me.LblValores11.Name = "LblValores11"
        Me.LblValores11.Size = New System.Drawing.Size(85, 20)
        Me.LblValores11.TabIndex = 28
        Me.LblValores11.Text = "+1/-1"
        Me.LblValores11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValoresBarra
        '
        Me.LblValoresBarra.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValoresBarra.Location = New System.Drawing.Point(45, 59)
        Me.LblValoresBarra.Name = "LblValoresBarra"
        Me.LblValoresBarra.Size = New System.Drawing.Size(24, 18)
        Me.LblValoresBarra.TabIndex = 27
        Me.LblValoresBarra.Text = "/"
        Me.LblValoresBarra.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValoresFuncion
        '
        Me.LblValoresFuncion.Font = New System.Drawing.Font("DicotMedium", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValoresFuncion.Location = New System.Drawing.Point(92, 43)
        Me.LblValoresFuncion.Name = "LblValoresFuncion"
        Me.LblValoresFuncion.Size = New System.Drawing.Size(85, 20)
        Me.LblValoresFuncion.TabIndex = 26
        Me.LblValoresFuncion.Text = "Función:"
        Me.LblValoresFuncion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValoresTecla
        '
        Me.LblValoresTecla.AutoSize = True
        Me.LblValoresTecla.Font = New System.Drawing.Font("DicotMedium", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblValoresTecla.Location = New System.Drawing.Point(33, 43)
        Me.LblValoresTecla.Name = "LblValoresTecla"
        Me.LblValoresTecla.Size = New System.Drawing.Size(51, 19)
        Me.LblValoresTecla.TabIndex = 25
        Me.LblValoresTecla.Text = "Tecla:"
        '
        'CkBOpcionesVerCorrecciones
        '
        Me.CkBOpcionesVerCorrecciones.AutoSize = True
        Me.CkBOpcionesVerCorrecciones.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBOpcionesVerCorrecciones.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBOpcionesVerCorrecciones.Location = New System.Drawing.Point(5, 14)
        Me.CkBOpcionesVerCorrecciones.Name = "CkBOpcionesVerCorrecciones"
        Me.CkBOpcionesVerCorrecciones.Size = New System.Drawing.Size(155, 21)
        Me.CkBOpcionesVerCorrecciones.TabIndex = 24
        Me.CkBOpcionesVerCorrecciones.Text = "Ver correcciones [V]"
        Me.CkBOpcionesVerCorrecciones.UseVisualStyleBackColor = True
        '
        'CkBOpcionesPerfil
        '
        Me.CkBOpcionesPerfil.AutoSize = True
        Me.CkBOpcionesPerfil.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBOpcionesPerfil.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBOpcionesPerfil.Location = New System.Drawing.Point(5, 29)
        Me.CkBOpcionesPerfil.Name = "CkBOpcionesPerfil"
        Me.CkBOpcionesPerfil.Size = New System.Drawing.Size(104, 21)
        Me.CkBOpcionesPerfil.TabIndex = 23
        Me.CkBOpcionesPerfil.Text = "Ver Perfil [P]"
        Me.CkBOpcionesPerfil.UseVisualStyleBackColor = True
        '
        'GrpRalenti_Corrector
        '
        Me.GrpRalenti_Corrector.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GrpRalenti_Corrector.Controls.Add(Me.LblRalenti_Corrector)
        Me.GrpRalenti_Corrector.Controls.Add(Me.MTBRalentiTiempo)
        Me.GrpRalenti_Corrector.Controls.Add(Me.LblRalentiTiempo)
        Me.GrpRalenti_Corrector.Controls.Add(Me.CBRalenti)
        Me.GrpRalenti_Corrector.Controls.Add(Me.CkBCorrectorActivar)
        Me.GrpRalenti_Corrector.Controls.Add(Me.LblCorrectorRapido)
        Me.GrpRalenti_Corrector.Controls.Add(Me.LblCorrectorRapidoN)
        Me.GrpRalenti_Corrector.Controls.Add(Me.LblCorrectorLento)
        Me.GrpRalenti_Corrector.Controls.Add(Me.LblRalentiRpm)
        Me.GrpRalenti_Corrector.Controls.Add(Me.LblCorrectorLentoN)
        Me.GrpRalenti_Corrector.Controls.Add(Me.MTBRalentiRpm)
        Me.GrpRalenti_Corrector.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GrpRalenti_Corrector.Location = New System.Drawing.Point(188, 0)
        Me.GrpRalenti_Corrector.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.GrpRalenti_Corrector.Name = "GrpRalenti_Corrector"
        Me.GrpRalenti_Corrector.Size = New System.Drawing.Size(132, 134)
        Me.GrpRalenti_Corrector.TabIndex = 13
        Me.GrpRalenti_Corrector.TabStop = False
        '
        'LblRalenti_Corrector
        '
        Me.LblRalenti_Corrector.AutoSize = True
        Me.LblRalenti_Corrector.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblRalenti_Corrector.Location = New System.Drawing.Point(5, 0)
        Me.LblRalenti_Corrector.Margin = New System.Windows.Forms.Padding(0)
        Me.LblRalenti_Corrector.Name = "LblRalenti_Corrector"
        Me.LblRalenti_Corrector.Size = New System.Drawing.Size(68, 21)
        Me.LblRalenti_Corrector.TabIndex = 56
        Me.LblRalenti_Corrector.Text = "Ralentí"
        '
        'MTBRalentiTiempo
        '
        Me.MTBRalentiTiempo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTBRalentiTiempo.AsciiOnly = True
        Me.MTBRalentiTiempo.BackColor = System.Drawing.Color.Black
        Me.MTBRalentiTiempo.BeepOnError = True
        Me.MTBRalentiTiempo.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBRalentiTiempo.ForeColor = System.Drawing.Color.White
        Me.MTBRalentiTiempo.Location = New System.Drawing.Point(88, 60)
        Me.MTBRalentiTiempo.Margin = New System.Windows.Forms.Padding(1)
        Me.MTBRalentiTiempo.Mask = "0"
        Me.MTBRalentiTiempo.MaximumSize = New System.Drawing.Size(50, 23)
        Me.MTBRalentiTiempo.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBRalentiTiempo.Name = "MTBRalentiTiempo"
        Me.MTBRalentiTiempo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBRalentiTiempo.Size = New System.Drawing.Size(30, 41)
        Me.MTBRalentiTiempo.TabIndex = 55
        Me.MTBRalentiTiempo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBRalentiTiempo.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'LblRalentiTiempo
        '
        Me.LblRalentiTiempo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblRalentiTiempo.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRalentiTiempo.ForeColor = System.Drawing.Color.DarkGray
        Me.LblRalentiTiempo.Location = New System.Drawing.Point(11, 59)
        Me.LblRalentiTiempo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.LblRalentiTiempo.Name = "LblRalentiTiempo"
        Me.LblRalentiTiempo.Size = New System.Drawing.Size(76, 21)
        Me.LblRalentiTiempo.TabIndex = 51
        Me.LblRalentiTiempo.Text = "Tiempo [s]"
        Me.LblRalentiTiempo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblRalentiTiempo.Visible = False
        '
        'CBRalenti
        '
        Me.CBRalenti.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CBRalenti.BackColor = System.Drawing.Color.Black
        Me.CBRalenti.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBRalenti.ForeColor = System.Drawing.Color.White
        Me.CBRalenti.FormattingEnabled = True
        Me.CBRalenti.Items.AddRange(New Object() {"Gas", "Nafta", "Ret. a Nafta"})
        Me.CBRalenti.Location = New System.Drawing.Point(10, 13)
        Me.CBRalenti.Name = "CBRalenti"
        Me.CBRalenti.Size = New System.Drawing.Size(113, 26)
        Me.CBRalenti.TabIndex = 50
        Me.CBRalenti.Text = "Gas"
        '
        'CkBCorrectorActivar
        '
        Me.CkBCorrectorActivar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CkBCorrectorActivar.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkBCorrectorActivar.ForeColor = System.Drawing.Color.DarkGray
        Me.CkBCorrectorActivar.Location = New System.Drawing.Point(10, 80)
        Me.CkBCorrectorActivar.Name = "CkBCorrectorActivar"
        Me.CkBCorrectorActivar.Size = New System.Drawing.Size(113, 21)
        Me.CkBCorrectorActivar.TabIndex = 49
        Me.CkBCorrectorActivar.Text = "Activar OBD"
        Me.CkBCorrectorActivar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkBCorrectorActivar.UseVisualStyleBackColor = True
        Me.CkBCorrectorActivar.Visible = False
        '
        'LblCorrectorRapido
        '
        Me.LblCorrectorRapido.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblCorrectorRapido.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrectorRapido.ForeColor = System.Drawing.Color.White
        Me.LblCorrectorRapido.Location = New System.Drawing.Point(66, 107)
        Me.LblCorrectorRapido.Name = "LblCorrectorRapido"
        Me.LblCorrectorRapido.Size = New System.Drawing.Size(51, 25)
        Me.LblCorrectorRapido.TabIndex = 39
        Me.LblCorrectorRapido.Text = "-00,0"
        Me.LblCorrectorRapido.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblCorrectorRapido.Visible = False
        '
        'LblCorrectorRapidoN
        '
        Me.LblCorrectorRapidoN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCorrectorRapidoN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrectorRapidoN.ForeColor = System.Drawing.Color.LightGray
        Me.LblCorrectorRapidoN.Location = New System.Drawing.Point(4, 107)
        Me.LblCorrectorRapidoN.Name = "LblCorrectorRapidoN"
        Me.LblCorrectorRapidoN.Size = New System.Drawing.Size(79, 25)
        Me.LblCorrectorRapidoN.TabIndex = 40
        Me.LblCorrectorRapidoN.Text = "Rápido [%]"
        Me.LblCorrectorRapidoN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblCorrectorRapidoN.Visible = False
        '
        'LblCorrectorLento
        '
        Me.LblCorrectorLento.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblCorrectorLento.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrectorLento.ForeColor = System.Drawing.Color.White
        Me.LblCorrectorLento.Location = New System.Drawing.Point(82, 94)
        Me.LblCorrectorLento.Name = "LblCorrectorLento"
        Me.LblCorrectorLento.Size = New System.Drawing.Size(50, 25)
        Me.LblCorrectorLento.TabIndex = 38
        Me.LblCorrectorLento.Text = "-00,0"
        Me.LblCorrectorLento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblCorrectorLento.Visible = False
        '
        'LblRalentiRpm
        '
        Me.LblRalentiRpm.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblRalentiRpm.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRalentiRpm.ForeColor = System.Drawing.Color.DarkGray
        Me.LblRalentiRpm.Location = New System.Drawing.Point(13, 38)
        Me.LblRalentiRpm.Name = "LblRalentiRpm"
        Me.LblRalentiRpm.Size = New System.Drawing.Size(54, 21)
        Me.LblRalentiRpm.TabIndex = 48
        Me.LblRalentiRpm.Text = "Rpm"
        Me.LblRalentiRpm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblRalentiRpm.Visible = False
        '
        'LblCorrectorLentoN
        '
        Me.LblCorrectorLentoN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCorrectorLentoN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCorrectorLentoN.ForeColor = System.Drawing.Color.LightGray
        Me.LblCorrectorLentoN.Location = New System.Drawing.Point(10, 93)
        Me.LblCorrectorLentoN.Name = "LblCorrectorLentoN"
        Me.LblCorrectorLentoN.Size = New System.Drawing.Size(80, 25)
        Me.LblCorrectorLentoN.TabIndex = 37
        Me.LblCorrectorLentoN.Text = "Lento [%]"
        Me.LblCorrectorLentoN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblCorrectorLentoN.Visible = False
        '
        'MTBRalentiRpm
        '
        Me.MTBRalentiRpm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTBRalentiRpm.AsciiOnly = True
        Me.MTBRalentiRpm.BackColor = System.Drawing.Color.Black
        Me.MTBRalentiRpm.BeepOnError = True
        Me.MTBRalentiRpm.Font = New System.Drawing.Font("DicotMedium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTBRalentiRpm.ForeColor = System.Drawing.Color.White
        Me.MTBRalentiRpm.Location = New System.Drawing.Point(65, 35)
        Me.MTBRalentiRpm.Mask = "0000"
        Me.MTBRalentiRpm.MaximumSize = New System.Drawing.Size(50, 23)
        Me.MTBRalentiRpm.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTBRalentiRpm.Name = "MTBRalentiRpm"
        Me.MTBRalentiRpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTBRalentiRpm.Size = New System.Drawing.Size(50, 41)
        Me.MTBRalentiRpm.TabIndex = 47
        Me.MTBRalentiRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTBRalentiRpm.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        Me.MTBRalentiRpm.Visible = False
        '
        'TLPBotones
        '
        Me.TLPBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLPBotones.ColumnCount = 1
        Me.TLPBotones.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBotones.Controls.Add(Me.BtnAuto, 0, 1)
        Me.TLPBotones.Controls.Add(Me.BtnInstalacion, 0, 0)
        Me.TLPBotones.Controls.Add(Me.GrpLambdas, 0, 3)
        Me.TLPBotones.Controls.Add(Me.BtnReset, 0, 2)
        Me.TLPBotones.Controls.Add(Me.BtnSalir, 0, 6)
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
        'BtnAuto
        '
        Me.BtnAuto.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnAuto.BackColor = System.Drawing.Color.Black
        Me.BtnAuto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAuto.Location = New System.Drawing.Point(5, 88)
        Me.BtnAuto.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnAuto.Name = "BtnAuto"
        Me.BtnAuto.Size = New System.Drawing.Size(155, 40)
        Me.BtnAuto.TabIndex = 19
        Me.BtnAuto.Text = "Auto (A)"
        Me.BtnAuto.UseVisualStyleBackColor = False
        '
        'BtnInstalacion
        '
        Me.BtnInstalacion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnInstalacion.BackColor = System.Drawing.Color.Black
        Me.BtnInstalacion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInstalacion.Location = New System.Drawing.Point(5, 24)
        Me.BtnInstalacion.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnInstalacion.Name = "BtnInstalacion"
        Me.BtnInstalacion.Size = New System.Drawing.Size(155, 40)
        Me.BtnInstalacion.TabIndex = 1
        Me.BtnInstalacion.Text = "Instalación (I)"
        Me.BtnInstalacion.UseVisualStyleBackColor = False
        '
        'GrpLambdas
        '
        Me.GrpLambdas.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GrpLambdas.Controls.Add(Me.TableLayoutPanel1)
        Me.GrpLambdas.Controls.Add(Me.LblGrpLambdas)
        Me.GrpLambdas.Location = New System.Drawing.Point(3, 202)
        Me.GrpLambdas.Name = "GrpLambdas"
        Me.TLPBotones.SetRowSpan(Me.GrpLambdas, 3)
        Me.GrpLambdas.Size = New System.Drawing.Size(159, 172)
        Me.GrpLambdas.TabIndex = 18
        Me.GrpLambdas.TabStop = False
        Me.GrpLambdas.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TLPLambda1, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 28)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(153, 141)
        Me.TableLayoutPanel1.TabIndex = 58
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.64417!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.35583!))
        Me.TableLayoutPanel3.Controls.Add(Me.PnlBaseLambda2, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LblLambda2GN, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LblLambda2GV, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 70)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(152, 64)
        Me.TableLayoutPanel3.TabIndex = 18
        '
        'PnlBaseLambda2
        '
        Me.PnlBaseLambda2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    End Sub
#End Region

End Class
