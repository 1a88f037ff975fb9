Partial Class FrmSupervisor
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'MTB58
        '
        Me.MTB58.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB58.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB58.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB58.Name = "MTB58"
        Me.MTB58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB58.Size = New System.Drawing.Size(43, 20)
        Me.MTB58.TabIndex = 168
        Me.MTB58.Text = "0"
        Me.MTB58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB58.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB57
        '
        Me.MTB57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB57.AsciiOnly = True
        Me.MTB57.BackColor = System.Drawing.Color.Black
        Me.MTB57.BeepOnError = True
        Me.MTB57.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB57.ForeColor = System.Drawing.Color.White
        Me.MTB57.Location = New System.Drawing.Point(501, 246)
        Me.MTB57.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB57.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB57.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB57.Name = "MTB57"
        Me.MTB57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB57.Size = New System.Drawing.Size(43, 20)
        Me.MTB57.TabIndex = 167
        Me.MTB57.Text = "0"
        Me.MTB57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB57.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB56
        '
        Me.MTB56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB56.AsciiOnly = True
        Me.MTB56.BackColor = System.Drawing.Color.Black
        Me.MTB56.BeepOnError = True
        Me.MTB56.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB56.ForeColor = System.Drawing.Color.White
        Me.MTB56.Location = New System.Drawing.Point(501, 226)
        Me.MTB56.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB56.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB56.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB56.Name = "MTB56"
        Me.MTB56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB56.Size = New System.Drawing.Size(43, 20)
        Me.MTB56.TabIndex = 166
        Me.MTB56.Text = "0"
        Me.MTB56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB56.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB55
        '
        Me.MTB55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB55.AsciiOnly = True
        Me.MTB55.BackColor = System.Drawing.Color.Black
        Me.MTB55.BeepOnError = True
        Me.MTB55.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB55.ForeColor = System.Drawing.Color.White
        Me.MTB55.Location = New System.Drawing.Point(501, 206)
        Me.MTB55.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB55.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB55.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB55.Name = "MTB55"
        Me.MTB55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB55.Size = New System.Drawing.Size(43, 20)
        Me.MTB55.TabIndex = 165
        Me.MTB55.Text = "0"
        Me.MTB55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB55.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB54
        '
        Me.MTB54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB54.AsciiOnly = True
        Me.MTB54.BackColor = System.Drawing.Color.Black
        Me.MTB54.BeepOnError = True
        Me.MTB54.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB54.ForeColor = System.Drawing.Color.White
        Me.MTB54.Location = New System.Drawing.Point(501, 186)
        Me.MTB54.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB54.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB54.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB54.Name = "MTB54"
        Me.MTB54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB54.Size = New System.Drawing.Size(43, 20)
        Me.MTB54.TabIndex = 164
        Me.MTB54.Text = "0"
        Me.MTB54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB54.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB53
        '
        Me.MTB53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB53.AsciiOnly = True
        Me.MTB53.BackColor = System.Drawing.Color.Black
        Me.MTB53.BeepOnError = True
        Me.MTB53.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB53.ForeColor = System.Drawing.Color.White
        Me.MTB53.Location = New System.Drawing.Point(501, 166)
        Me.MTB53.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB53.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB53.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB53.Name = "MTB53"
        Me.MTB53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB53.Size = New System.Drawing.Size(43, 20)
        Me.MTB53.TabIndex = 163
        Me.MTB53.Text = "0"
        Me.MTB53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB53.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB52
        '
        Me.MTB52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB52.AsciiOnly = True
        Me.MTB52.BackColor = System.Drawing.Color.Black
        Me.MTB52.BeepOnError = True
        Me.MTB52.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB52.ForeColor = System.Drawing.Color.White
        Me.MTB52.Location = New System.Drawing.Point(501, 146)
        Me.MTB52.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB52.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB52.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB52.Name = "MTB52"
        Me.MTB52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB52.Size = New System.Drawing.Size(43, 20)
        Me.MTB52.TabIndex = 162
        Me.MTB52.Text = "0"
        Me.MTB52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB52.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB51
        '
        Me.MTB51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB51.AsciiOnly = True
        Me.MTB51.BackColor = System.Drawing.Color.Black
        Me.MTB51.BeepOnError = True
        Me.MTB51.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB51.ForeColor = System.Drawing.Color.White
        Me.MTB51.Location = New System.Drawing.Point(501, 126)
        Me.MTB51.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB51.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB51.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB51.Name = "MTB51"
        Me.MTB51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB51.Size = New System.Drawing.Size(43, 20)
        Me.MTB51.TabIndex = 161
        Me.MTB51.Text = "0"
        Me.MTB51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB51.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB50
        '
        Me.MTB50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB50.AsciiOnly = True
        Me.MTB50.BackColor = System.Drawing.Color.Black
        Me.MTB50.BeepOnError = True
        Me.MTB50.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB50.ForeColor = System.Drawing.Color.White
        Me.MTB50.Location = New System.Drawing.Point(501, 106)
        Me.MTB50.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB50.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB50.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB50.Name = "MTB50"
        Me.MTB50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB50.Size = New System.Drawing.Size(43, 20)
        Me.MTB50.TabIndex = 160
        Me.MTB50.Text = "0"
        Me.MTB50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB50.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB49
        '
        Me.MTB49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB49.AsciiOnly = True
        Me.MTB49.BackColor = System.Drawing.Color.Black
        Me.MTB49.BeepOnError = True
        Me.MTB49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB49.ForeColor = System.Drawing.Color.White
        Me.MTB49.Location = New System.Drawing.Point(501, 86)
        Me.MTB49.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB49.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB49.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB49.Name = "MTB49"
        Me.MTB49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB49.Size = New System.Drawing.Size(43, 20)
        Me.MTB49.TabIndex = 159
        Me.MTB49.Text = "0"
        Me.MTB49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB49.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB48
        '
        Me.MTB48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB48.AsciiOnly = True
        Me.MTB48.BackColor = System.Drawing.Color.Black
        Me.MTB48.BeepOnError = True
        Me.MTB48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB48.ForeColor = System.Drawing.Color.White
        Me.MTB48.Location = New System.Drawing.Point(501, 66)
        Me.MTB48.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB48.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB48.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB48.Name = "MTB48"
        Me.MTB48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB48.Size = New System.Drawing.Size(43, 20)
        Me.MTB48.TabIndex = 158
        Me.MTB48.Text = "0"
        Me.MTB48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB48.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB47
        '
        Me.MTB47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB47.AsciiOnly = True
        Me.MTB47.BackColor = System.Drawing.Color.Black
        Me.MTB47.BeepOnError = True
        Me.MTB47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB47.ForeColor = System.Drawing.Color.White
        Me.MTB47.Location = New System.Drawing.Point(501, 46)
        Me.MTB47.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB47.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB47.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB47.Name = "MTB47"
        Me.MTB47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB47.Size = New System.Drawing.Size(43, 20)
        Me.MTB47.TabIndex = 157
        Me.MTB47.Text = "0"
        Me.MTB47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB47.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB46
        '
        Me.MTB46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB46.AsciiOnly = True
        Me.MTB46.BackColor = System.Drawing.Color.Black
        Me.MTB46.BeepOnError = True
        Me.MTB46.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB46.ForeColor = System.Drawing.Color.White
        Me.MTB46.Location = New System.Drawing.Point(501, 26)
        Me.MTB46.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB46.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB46.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB46.Name = "MTB46"
        Me.MTB46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB46.Size = New System.Drawing.Size(43, 20)
        Me.MTB46.TabIndex = 156
        Me.MTB46.Text = "0"
        Me.MTB46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB46.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl66
        '
        Me.Lbl66.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl66.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl66.Location = New System.Drawing.Point(370, 429)
        Me.Lbl66.Name = "Lbl66"
        Me.Lbl66.Size = New System.Drawing.Size(124, 20)
        Me.Lbl66.TabIndex = 155
        Me.Lbl66.Text = "66 Null"
        Me.Lbl66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl65
        '
        Me.Lbl65.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl65.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl65.Location = New System.Drawing.Point(370, 409)
        Me.Lbl65.Name = "Lbl65"
        Me.Lbl65.Size = New System.Drawing.Size(124, 20)
        Me.Lbl65.TabIndex = 154
        Me.Lbl65.Text = "65 Null"
        Me.Lbl65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl64
        '
        Me.Lbl64.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl64.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl64.Location = New System.Drawing.Point(370, 389)
        Me.Lbl64.Name = "Lbl64"
        Me.Lbl64.Size = New System.Drawing.Size(124, 20)
        Me.Lbl64.TabIndex = 153
        Me.Lbl64.Text = "64 Libre"
        Me.Lbl64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl63
        '
        Me.Lbl63.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl63.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl63.Location = New System.Drawing.Point(370, 369)
        Me.Lbl63.Name = "Lbl63"
        Me.Lbl63.Size = New System.Drawing.Size(124, 20)
        Me.Lbl63.TabIndex = 152
        Me.Lbl63.Text = "63 Trabajo hold"
        Me.Lbl63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl62
        '
        Me.Lbl62.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl62.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl62.Location = New System.Drawing.Point(370, 349)
        Me.Lbl62.Name = "Lbl62"
        Me.Lbl62.Size = New System.Drawing.Size(124, 20)
        Me.Lbl62.TabIndex = 151
        Me.Lbl62.Text = "62 Periodo hold"
        Me.Lbl62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl61
        '
        Me.Lbl61.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl61.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl61.Location = New System.Drawing.Point(370, 329)
        Me.Lbl61.Name = "Lbl61"
        Me.Lbl61.Size = New System.Drawing.Size(124, 20)
        Me.Lbl61.TabIndex = 150
        Me.Lbl61.Text = "61 Opc. sensores"
        Me.Lbl61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl60
        '
        Me.Lbl60.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl60.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl60.Location = New System.Drawing.Point(370, 309)
        Me.Lbl60.Name = "Lbl60"
        Me.Lbl60.Size = New System.Drawing.Size(124, 20)
        Me.Lbl60.TabIndex = 149
        Me.Lbl60.Text = "60 Cant Inyectores"
        Me.Lbl60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl59
        '
        Me.Lbl59.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl59.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl59.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl59.Location = New System.Drawing.Point(370, 289)
        Me.Lbl59.Name = "Lbl59"
        Me.Lbl59.Size = New System.Drawing.Size(131, 20)
        Me.Lbl59.TabIndex = 148
        Me.Lbl59.Text = "59 Pulso min nafta lo"
        Me.Lbl59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl58
        '
        Me.Lbl58.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl58.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl58.Location = New System.Drawing.Point(370, 269)
        Me.Lbl58.Name = "Lbl58"
        Me.Lbl58.Size = New System.Drawing.Size(141, 20)
        Me.Lbl58.TabIndex = 147
        Me.Lbl58.Text = "58 Pulso fisico min lo"
        Me.Lbl58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl57
        '
        Me.Lbl57.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl57.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl57.Location = New System.Drawing.Point(370, 249)
        Me.Lbl57.Name = "Lbl57"
        Me.Lbl57.Size = New System.Drawing.Size(141, 20)
        Me.Lbl57.TabIndex = 146
        Me.Lbl57.Text = "57 Pulso fisico min hi"
        Me.Lbl57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl56
        '
        Me.Lbl56.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl56.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl56.Location = New System.Drawing.Point(370, 229)
        Me.Lbl56.Name = "Lbl56"
        Me.Lbl56.Size = New System.Drawing.Size(124, 20)
        Me.Lbl56.TabIndex = 145
        Me.Lbl56.Text = "56 Sensibilidad"
        Me.Lbl56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl55
        '
        Me.Lbl55.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl55.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl55.Location = New System.Drawing.Point(370, 209)
        Me.Lbl55.Name = "Lbl55"
        Me.Lbl55.Size = New System.Drawing.Size(124, 20)
        Me.Lbl55.TabIndex = 144
        Me.Lbl55.Text = "55 Post peak lo"
        Me.Lbl55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl54
        '
        Me.Lbl54.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl54.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl54.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl54.Location = New System.Drawing.Point(370, 189)
        Me.Lbl54.Name = "Lbl54"
        Me.Lbl54.Size = New System.Drawing.Size(124, 20)
        Me.Lbl54.TabIndex = 143
        Me.Lbl54.Text = "54 Post peak hi"
        Me.Lbl54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl53
        '
        Me.Lbl53.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl53.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl53.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl53.Location = New System.Drawing.Point(370, 169)
        Me.Lbl53.Name = "Lbl53"
        Me.Lbl53.Size = New System.Drawing.Size(124, 20)
        Me.Lbl53.TabIndex = 142
        Me.Lbl53.Text = "53 Peak lo"
        Me.Lbl53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl52
        '
        Me.Lbl52.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl52.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl52.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl52.Location = New System.Drawing.Point(370, 149)
        Me.Lbl52.Name = "Lbl52"
        Me.Lbl52.Size = New System.Drawing.Size(124, 20)
        Me.Lbl52.TabIndex = 141
        Me.Lbl52.Text = "52 Peak hi"
        Me.Lbl52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkGray
        Me.Label40.Location = New System.Drawing.Point(370, 163)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(124, 20)
        Me.Label40.TabIndex = 140
        Me.Label40.Text = "1 Combustible"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl51
        '
        Me.Lbl51.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl51.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl51.Location = New System.Drawing.Point(370, 129)
        Me.Lbl51.Name = "Lbl51"
        Me.Lbl51.Size = New System.Drawing.Size(124, 20)
        Me.Lbl51.TabIndex = 139
        Me.Lbl51.Text = "51 Delay lo"
        Me.Lbl51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl50
        '
        Me.Lbl50.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl50.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl50.Location = New System.Drawing.Point(370, 109)
        Me.Lbl50.Name = "Lbl50"
        Me.Lbl50.Size = New System.Drawing.Size(124, 20)
        Me.Lbl50.TabIndex = 138
        Me.Lbl50.Text = "50 Delay hi"
        Me.Lbl50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl49
        '
        Me.Lbl49.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl49.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl49.Location = New System.Drawing.Point(370, 89)
        Me.Lbl49.Name = "Lbl49"
        Me.Lbl49.Size = New System.Drawing.Size(141, 20)
        Me.Lbl49.TabIndex = 137
        Me.Lbl49.Text = "49 Opc. sensibilidad"
        Me.Lbl49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl48
        '
        Me.Lbl48.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl48.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl48.Location = New System.Drawing.Point(370, 69)
        Me.Lbl48.Name = "Lbl48"
        Me.Lbl48.Size = New System.Drawing.Size(141, 20)
        Me.Lbl48.TabIndex = 136
        Me.Lbl48.Text = "48 Rpm Ign X-pulso lo"
        Me.Lbl48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl47
        '
        Me.Lbl47.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl47.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl47.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl47.Location = New System.Drawing.Point(370, 49)
        Me.Lbl47.Name = "Lbl47"
        Me.Lbl47.Size = New System.Drawing.Size(141, 20)
        Me.Lbl47.TabIndex = 135
        Me.Lbl47.Text = "47 Rpm Ign X-pulso hi"
        Me.Lbl47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl46
        '
        Me.Lbl46.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl46.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl46.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl46.Location = New System.Drawing.Point(370, 29)
        Me.Lbl46.Name = "Lbl46"
        Me.Lbl46.Size = New System.Drawing.Size(131, 20)
        Me.Lbl46.TabIndex = 134
        Me.Lbl46.Text = "46 X-pulso forzado lo"
        Me.Lbl46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MTB45
        '
        Me.MTB45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB45.AsciiOnly = True
        Me.MTB45.BackColor = System.Drawing.Color.Black
        Me.MTB45.BeepOnError = True
        Me.MTB45.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB45.ForeColor = System.Drawing.Color.White
        Me.MTB45.Location = New System.Drawing.Point(501, 6)
        Me.MTB45.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB45.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB45.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB45.Name = "MTB45"
        Me.MTB45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB45.Size = New System.Drawing.Size(43, 20)
        Me.MTB45.TabIndex = 133
        Me.MTB45.Text = "0"
        Me.MTB45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB45.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl45
        '
        Me.Lbl45.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl45.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl45.Location = New System.Drawing.Point(370, 9)
        Me.Lbl45.Name = "Lbl45"
        Me.Lbl45.Size = New System.Drawing.Size(131, 20)
        Me.Lbl45.TabIndex = 132
        Me.Lbl45.Text = "45 X-pulso forzado hi"
        Me.Lbl45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MTB88
        '
        Me.MTB88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB88.AsciiOnly = True
        Me.MTB88.BackColor = System.Drawing.Color.Black
        Me.MTB88.BeepOnError = True
        Me.MTB88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB88.ForeColor = System.Drawing.Color.White
        Me.MTB88.Location = New System.Drawing.Point(672, 426)
        Me.MTB88.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB88.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB88.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB88.Name = "MTB88"
        Me.MTB88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB88.Size = New System.Drawing.Size(43, 20)
        Me.MTB88.TabIndex = 221
        Me.MTB88.Text = "0"
        Me.MTB88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB88.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB87
        '
        Me.MTB87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB87.AsciiOnly = True
        Me.MTB87.BackColor = System.Drawing.Color.Black
        Me.MTB87.BeepOnError = True
        Me.MTB87.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB87.ForeColor = System.Drawing.Color.White
        Me.MTB87.Location = New System.Drawing.Point(672, 406)
        Me.MTB87.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB87.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB87.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB87.Name = "MTB87"
        Me.MTB87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB87.Size = New System.Drawing.Size(43, 20)
        Me.MTB87.TabIndex = 220
        Me.MTB87.Text = "0"
        Me.MTB87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB87.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB86
        '
        Me.MTB86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB86.AsciiOnly = True
        Me.MTB86.BackColor = System.Drawing.Color.Black
        Me.MTB86.BeepOnError = True
        Me.MTB86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB86.ForeColor = System.Drawing.Color.White
        Me.MTB86.Location = New System.Drawing.Point(672, 386)
        Me.MTB86.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB86.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB86.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB86.Name = "MTB86"
        Me.MTB86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB86.Size = New System.Drawing.Size(43, 20)
        Me.MTB86.TabIndex = 219
        Me.MTB86.Text = "0"
        Me.MTB86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB86.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB85
        '
        Me.MTB85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB85.AsciiOnly = True
        Me.MTB85.BackColor = System.Drawing.Color.Black
        Me.MTB85.BeepOnError = True
        Me.MTB85.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB85.ForeColor = System.Drawing.Color.White
        Me.MTB85.Location = New System.Drawing.Point(672, 366)
        Me.MTB85.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB85.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB85.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB85.Name = "MTB85"
        Me.MTB85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB85.Size = New System.Drawing.Size(43, 20)
        Me.MTB85.TabIndex = 218
        Me.MTB85.Text = "0"
        Me.MTB85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB85.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB84
        '
        Me.MTB84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB84.AsciiOnly = True
        Me.MTB84.BackColor = System.Drawing.Color.Black
        Me.MTB84.BeepOnError = True
        Me.MTB84.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB84.ForeColor = System.Drawing.Color.White
        Me.MTB84.Location = New System.Drawing.Point(672, 346)
        Me.MTB84.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB84.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB84.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB84.Name = "MTB84"
        Me.MTB84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB84.Size = New System.Drawing.Size(43, 20)
        Me.MTB84.TabIndex = 217
        Me.MTB84.Text = "0"
        Me.MTB84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB84.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB83
        '
        Me.MTB83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB83.AsciiOnly = True
        Me.MTB83.BackColor = System.Drawing.Color.Black
        Me.MTB83.BeepOnError = True
        Me.MTB83.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB83.ForeColor = System.Drawing.Color.White
        Me.MTB83.Location = New System.Drawing.Point(672, 326)
        Me.MTB83.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB83.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB83.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB83.Name = "MTB83"
        Me.MTB83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB83.Size = New System.Drawing.Size(43, 20)
        Me.MTB83.TabIndex = 216
        Me.MTB83.Text = "0"
        Me.MTB83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB83.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB82
        '
        Me.MTB82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB82.AsciiOnly = True
        Me.MTB82.BackColor = System.Drawing.Color.Black
        Me.MTB82.BeepOnError = True
        Me.MTB82.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB82.ForeColor = System.Drawing.Color.White
        Me.MTB82.Location = New System.Drawing.Point(672, 306)
        Me.MTB82.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB82.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB82.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB82.Name = "MTB82"
        Me.MTB82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB82.Size = New System.Drawing.Size(43, 20)
        Me.MTB82.TabIndex = 215
        Me.MTB82.Text = "0"
        Me.MTB82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB82.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB81
        '
        Me.MTB81.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB81.AsciiOnly = True
        Me.MTB81.BackColor = System.Drawing.Color.Black
        Me.MTB81.BeepOnError = True
        Me.MTB81.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB81.ForeColor = System.Drawing.Color.White
        Me.MTB81.Location = New System.Drawing.Point(672, 286)
        Me.MTB81.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB81.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB81.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB81.Name = "MTB81"
        Me.MTB81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB81.Size = New System.Drawing.Size(43, 20)
        Me.MTB81.TabIndex = 214
        Me.MTB81.Text = "0"
        Me.MTB81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB81.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB80
        '
        Me.MTB80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB80.AsciiOnly = True
        Me.MTB80.BackColor = System.Drawing.Color.Black
        Me.MTB80.BeepOnError = True
        Me.MTB80.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB80.ForeColor = System.Drawing.Color.White
        Me.MTB80.Location = New System.Drawing.Point(672, 266)
        Me.MTB80.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB80.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB80.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB80.Name = "MTB80"
        Me.MTB80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB80.Size = New System.Drawing.Size(43, 20)
        Me.MTB80.TabIndex = 213
        Me.MTB80.Text = "0"
        Me.MTB80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB80.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB79
        '
        Me.MTB79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB79.AsciiOnly = True
        Me.MTB79.BackColor = System.Drawing.Color.Black
        Me.MTB79.BeepOnError = True
        Me.MTB79.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB79.ForeColor = System.Drawing.Color.White
        Me.MTB79.Location = New System.Drawing.Point(672, 246)
        Me.MTB79.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB79.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB79.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB79.Name = "MTB79"
        Me.MTB79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB79.Size = New System.Drawing.Size(43, 20)
        Me.MTB79.TabIndex = 212
        Me.MTB79.Text = "0"
        Me.MTB79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB79.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB78
        '
        Me.MTB78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB78.AsciiOnly = True
        Me.MTB78.BackColor = System.Drawing.Color.Black
        Me.MTB78.BeepOnError = True
        Me.MTB78.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB78.ForeColor = System.Drawing.Color.White
        Me.MTB78.Location = New System.Drawing.Point(672, 226)
        Me.MTB78.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB78.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB78.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB78.Name = "MTB78"
        Me.MTB78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB78.Size = New System.Drawing.Size(43, 20)
        Me.MTB78.TabIndex = 211
        Me.MTB78.Text = "0"
        Me.MTB78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB78.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB77
        '
        Me.MTB77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB77.AsciiOnly = True
        Me.MTB77.BackColor = System.Drawing.Color.Black
        Me.MTB77.BeepOnError = True
        Me.MTB77.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB77.ForeColor = System.Drawing.Color.White
        Me.MTB77.Location = New System.Drawing.Point(672, 206)
        Me.MTB77.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB77.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB77.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB77.Name = "MTB77"
        Me.MTB77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB77.Size = New System.Drawing.Size(43, 20)
        Me.MTB77.TabIndex = 210
        Me.MTB77.Text = "0"
        Me.MTB77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB77.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB76
        '
        Me.MTB76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB76.AsciiOnly = True
        Me.MTB76.BackColor = System.Drawing.Color.Black
        Me.MTB76.BeepOnError = True
        Me.MTB76.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB76.ForeColor = System.Drawing.Color.White
        Me.MTB76.Location = New System.Drawing.Point(672, 186)
        Me.MTB76.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB76.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB76.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB76.Name = "MTB76"
        Me.MTB76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB76.Size = New System.Drawing.Size(43, 20)
        Me.MTB76.TabIndex = 209
        Me.MTB76.Text = "0"
        Me.MTB76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB76.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB75
        '
        Me.MTB75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB75.AsciiOnly = True
        Me.MTB75.BackColor = System.Drawing.Color.Black
        Me.MTB75.BeepOnError = True
        Me.MTB75.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB75.ForeColor = System.Drawing.Color.White
        Me.MTB75.Location = New System.Drawing.Point(672, 166)
        Me.MTB75.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB75.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB75.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB75.Name = "MTB75"
        Me.MTB75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB75.Size = New System.Drawing.Size(43, 20)
        Me.MTB75.TabIndex = 208
        Me.MTB75.Text = "0"
        Me.MTB75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB75.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB74
        '
        Me.MTB74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB74.AsciiOnly = True
        Me.MTB74.BackColor = System.Drawing.Color.Black
        Me.MTB74.BeepOnError = True
        Me.MTB74.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB74.ForeColor = System.Drawing.Color.White
        Me.MTB74.Location = New System.Drawing.Point(672, 146)
        Me.MTB74.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB74.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB74.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB74.Name = "MTB74"
        Me.MTB74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB74.Size = New System.Drawing.Size(43, 20)
        Me.MTB74.TabIndex = 207
        Me.MTB74.Text = "0"
        Me.MTB74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB74.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB73
        '
        Me.MTB73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB73.AsciiOnly = True
        Me.MTB73.BackColor = System.Drawing.Color.Black
        Me.MTB73.BeepOnError = True
        Me.MTB73.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB73.ForeColor = System.Drawing.Color.White
        Me.MTB73.Location = New System.Drawing.Point(672, 126)
        Me.MTB73.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB73.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB73.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB73.Name = "MTB73"
        Me.MTB73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB73.Size = New System.Drawing.Size(43, 20)
        Me.MTB73.TabIndex = 206
        Me.MTB73.Text = "0"
        Me.MTB73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB73.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB72
        '
        Me.MTB72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB72.AsciiOnly = True
        Me.MTB72.BackColor = System.Drawing.Color.Black
        Me.MTB72.BeepOnError = True
        Me.MTB72.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB72.ForeColor = System.Drawing.Color.White
        Me.MTB72.Location = New System.Drawing.Point(672, 106)
        Me.MTB72.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB72.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB72.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB72.Name = "MTB72"
        Me.MTB72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB72.Size = New System.Drawing.Size(43, 20)
        Me.MTB72.TabIndex = 205
        Me.MTB72.Text = "0"
        Me.MTB72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB72.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB71
        '
        Me.MTB71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB71.AsciiOnly = True
        Me.MTB71.BackColor = System.Drawing.Color.Black
        Me.MTB71.BeepOnError = True
        Me.MTB71.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB71.ForeColor = System.Drawing.Color.White
        Me.MTB71.Location = New System.Drawing.Point(672, 86)
        Me.MTB71.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB71.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB71.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB71.Name = "MTB71"
        Me.MTB71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB71.Size = New System.Drawing.Size(43, 20)
        Me.MTB71.TabIndex = 204
        Me.MTB71.Text = "0"
        Me.MTB71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB71.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB70
        '
        Me.MTB70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB70.AsciiOnly = True
        Me.MTB70.BackColor = System.Drawing.Color.Black
        Me.MTB70.BeepOnError = True
        Me.MTB70.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB70.ForeColor = System.Drawing.Color.White
        Me.MTB70.Location = New System.Drawing.Point(672, 66)
        Me.MTB70.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB70.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB70.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB70.Name = "MTB70"
        Me.MTB70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB70.Size = New System.Drawing.Size(43, 20)
        Me.MTB70.TabIndex = 203
        Me.MTB70.Text = "0"
        Me.MTB70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB70.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB69
        '
        Me.MTB69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB69.AsciiOnly = True
        Me.MTB69.BackColor = System.Drawing.Color.Black
        Me.MTB69.BeepOnError = True
        Me.MTB69.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB69.ForeColor = System.Drawing.Color.White
        Me.MTB69.Location = New System.Drawing.Point(672, 46)
        Me.MTB69.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB69.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB69.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB69.Name = "MTB69"
        Me.MTB69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB69.Size = New System.Drawing.Size(43, 20)
        Me.MTB69.TabIndex = 202
        Me.MTB69.Text = "0"
        Me.MTB69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB69.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB68
        '
        Me.MTB68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB68.AsciiOnly = True
        Me.MTB68.BackColor = System.Drawing.Color.Black
        Me.MTB68.BeepOnError = True
        Me.MTB68.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB68.ForeColor = System.Drawing.Color.White
        Me.MTB68.Location = New System.Drawing.Point(672, 26)
        Me.MTB68.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB68.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB68.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB68.Name = "MTB68"
        Me.MTB68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB68.Size = New System.Drawing.Size(43, 20)
        Me.MTB68.TabIndex = 201
        Me.MTB68.Text = "0"
        Me.MTB68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB68.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl88
        '
        Me.Lbl88.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl88.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl88.Location = New System.Drawing.Point(562, 429)
        Me.Lbl88.Name = "Lbl88"
        Me.Lbl88.Size = New System.Drawing.Size(124, 20)
        Me.Lbl88.TabIndex = 200
        Me.Lbl88.Text = "88 Corr TempR25"
        Me.Lbl88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl87
        '
        Me.Lbl87.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl87.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl87.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl87.Location = New System.Drawing.Point(562, 409)
        Me.Lbl87.Name = "Lbl87"
        Me.Lbl87.Size = New System.Drawing.Size(124, 20)
        Me.Lbl87.TabIndex = 199
        Me.Lbl87.Text = "87 Corr TempR20"
        Me.Lbl87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl86
        '
        Me.Lbl86.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl86.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl86.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl86.Location = New System.Drawing.Point(562, 389)
        Me.Lbl86.Name = "Lbl86"
        Me.Lbl86.Size = New System.Drawing.Size(124, 20)
        Me.Lbl86.TabIndex = 198
        Me.Lbl86.Text = "86 Strong peak lo"
        Me.Lbl86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl85
        '
        Me.Lbl85.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl85.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl85.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl85.Location = New System.Drawing.Point(562, 369)
        Me.Lbl85.Name = "Lbl85"
        Me.Lbl85.Size = New System.Drawing.Size(124, 20)
        Me.Lbl85.TabIndex = 197
        Me.Lbl85.Text = "85 Strong peak hi"
        Me.Lbl85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl84
        '
        Me.Lbl84.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl84.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl84.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl84.Location = New System.Drawing.Point(562, 349)
        Me.Lbl84.Name = "Lbl84"
        Me.Lbl84.Size = New System.Drawing.Size(124, 20)
        Me.Lbl84.TabIndex = 196
        Me.Lbl84.Text = "84 Factor MAP"
        Me.Lbl84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl83
        '
        Me.Lbl83.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl83.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl83.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl83.Location = New System.Drawing.Point(562, 329)
        Me.Lbl83.Name = "Lbl83"
        Me.Lbl83.Size = New System.Drawing.Size(124, 20)
        Me.Lbl83.TabIndex = 195
        Me.Lbl83.Text = "83 Factor Press"
        Me.Lbl83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl82
        '
        Me.Lbl82.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl82.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl82.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl82.Location = New System.Drawing.Point(562, 309)
        Me.Lbl82.Name = "Lbl82"
        Me.Lbl82.Size = New System.Drawing.Size(124, 20)
        Me.Lbl82.TabIndex = 194
        Me.Lbl82.Text = "82 Libre"
        Me.Lbl82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl81
        '
        Me.Lbl81.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl81.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl81.Location = New System.Drawing.Point(562, 289)
        Me.Lbl81.Name = "Lbl81"
        Me.Lbl81.Size = New System.Drawing.Size(124, 20)
        Me.Lbl81.TabIndex = 193
        Me.Lbl81.Text = "81 Libre"
        Me.Lbl81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl80
        '
        Me.Lbl80.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl80.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl80.ForeColor = System.Drawing.Color.PaleGreen
        Me.Lbl80.Location = New System.Drawing.Point(562, 269)
        Me.Lbl80.Name = "Lbl80"
        Me.Lbl80.Size = New System.Drawing.Size(124, 20)
        Me.Lbl80.TabIndex = 192
        Me.Lbl80.Text = "80 At Autocal %"
        Me.Lbl80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl79
        '
        Me.Lbl79.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl79.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl79.ForeColor = System.Drawing.Color.PaleGreen
        Me.Lbl79.Location = New System.Drawing.Point(562, 249)
        Me.Lbl79.Name = "Lbl79"
        Me.Lbl79.Size = New System.Drawing.Size(124, 20)
        Me.Lbl79.TabIndex = 191
        Me.Lbl79.Text = "79 Rel Tiny/Ox %"
        Me.Lbl79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl78
        '
        Me.Lbl78.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl78.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl78.ForeColor = System.Drawing.Color.PaleGreen
        Me.Lbl78.Location = New System.Drawing.Point(562, 229)
        Me.Lbl78.Name = "Lbl78"
        Me.Lbl78.Size = New System.Drawing.Size(124, 20)
        Me.Lbl78.TabIndex = 190
        Me.Lbl78.Text = "78 At. Fina %"
        Me.Lbl78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl77
        '
        Me.Lbl77.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl77.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl77.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl77.Location = New System.Drawing.Point(562, 209)
        Me.Lbl77.Name = "Lbl77"
        Me.Lbl77.Size = New System.Drawing.Size(124, 20)
        Me.Lbl77.TabIndex = 189
        Me.Lbl77.Text = "77 Null"
        Me.Lbl77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl76
        '
        Me.Lbl76.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl76.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl76.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl76.Location = New System.Drawing.Point(562, 189)
        Me.Lbl76.Name = "Lbl76"
        Me.Lbl76.Size = New System.Drawing.Size(124, 20)
        Me.Lbl76.TabIndex = 188
        Me.Lbl76.Text = "76 Null"
        Me.Lbl76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl75
        '
        Me.Lbl75.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl75.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl75.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl75.Location = New System.Drawing.Point(562, 169)
        Me.Lbl75.Name = "Lbl75"
        Me.Lbl75.Size = New System.Drawing.Size(124, 20)
        Me.Lbl75.TabIndex = 187
        Me.Lbl75.Text = "75 Null"
        Me.Lbl75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl74
        '
        Me.Lbl74.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl74.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl74.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl74.Location = New System.Drawing.Point(562, 149)
        Me.Lbl74.Name = "Lbl74"
        Me.Lbl74.Size = New System.Drawing.Size(124, 20)
        Me.Lbl74.TabIndex = 186
        Me.Lbl74.Text = "74 Null"
        Me.Lbl74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.DarkGray
        Me.Label63.Location = New System.Drawing.Point(562, 163)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(124, 20)
        Me.Label63.TabIndex = 185
        Me.Label63.Text = "1 Combustible"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl73
        '
        Me.Lbl73.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl73.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl73.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl73.Location = New System.Drawing.Point(562, 129)
        Me.Lbl73.Name = "Lbl73"
        Me.Lbl73.Size = New System.Drawing.Size(124, 20)
        Me.Lbl73.TabIndex = 184
        Me.Lbl73.Text = "73 Null"
        Me.Lbl73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
    End Sub

End Class
