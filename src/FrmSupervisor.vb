Partial Public Class FrmSupervisor 'SUPERVISOR
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'MTB09
        '
        Me.MTB09.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB09.AsciiOnly = True
        Me.MTB09.BackColor = System.Drawing.Color.Black
        Me.MTB09.BeepOnError = True
        Me.MTB09.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB09.ForeColor = System.Drawing.Color.White
        Me.MTB09.Location = New System.Drawing.Point(128, 166)
        Me.MTB09.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB09.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB09.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB09.Name = "MTB09"
        Me.MTB09.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB09.Size = New System.Drawing.Size(43, 20)
        Me.MTB09.TabIndex = 73
        Me.MTB09.Text = "0"
        Me.MTB09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB09.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB08
        '
        Me.MTB08.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB08.AsciiOnly = True
        Me.MTB08.BackColor = System.Drawing.Color.Black
        Me.MTB08.BeepOnError = True
        Me.MTB08.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB08.ForeColor = System.Drawing.Color.White
        Me.MTB08.Location = New System.Drawing.Point(128, 146)
        Me.MTB08.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB08.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB08.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB08.Name = "MTB08"
        Me.MTB08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB08.Size = New System.Drawing.Size(43, 20)
        Me.MTB08.TabIndex = 72
        Me.MTB08.Text = "0"
        Me.MTB08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB08.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB07
        '
        Me.MTB07.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB07.AsciiOnly = True
        Me.MTB07.BackColor = System.Drawing.Color.Black
        Me.MTB07.BeepOnError = True
        Me.MTB07.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB07.ForeColor = System.Drawing.Color.White
        Me.MTB07.Location = New System.Drawing.Point(128, 126)
        Me.MTB07.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB07.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB07.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB07.Name = "MTB07"
        Me.MTB07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB07.Size = New System.Drawing.Size(43, 20)
        Me.MTB07.TabIndex = 71
        Me.MTB07.Text = "0"
        Me.MTB07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB07.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB18
        '
        Me.MTB18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB18.AsciiOnly = True
        Me.MTB18.BackColor = System.Drawing.Color.Black
        Me.MTB18.BeepOnError = True
        Me.MTB18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB18.ForeColor = System.Drawing.Color.White
        Me.MTB18.Location = New System.Drawing.Point(128, 346)
        Me.MTB18.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB18.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB18.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB18.Name = "MTB18"
        Me.MTB18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB18.Size = New System.Drawing.Size(43, 20)
        Me.MTB18.TabIndex = 82
        Me.MTB18.Text = "0"
        Me.MTB18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB18.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB17
        '
        Me.MTB17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB17.AsciiOnly = True
        Me.MTB17.BackColor = System.Drawing.Color.Black
        Me.MTB17.BeepOnError = True
        Me.MTB17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB17.ForeColor = System.Drawing.Color.White
        Me.MTB17.Location = New System.Drawing.Point(128, 326)
        Me.MTB17.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB17.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB17.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB17.Name = "MTB17"
        Me.MTB17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB17.Size = New System.Drawing.Size(43, 20)
        Me.MTB17.TabIndex = 81
        Me.MTB17.Text = "0"
        Me.MTB17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB17.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB16
        '
        Me.MTB16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB16.AsciiOnly = True
        Me.MTB16.BackColor = System.Drawing.Color.Black
        Me.MTB16.BeepOnError = True
        Me.MTB16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB16.ForeColor = System.Drawing.Color.White
        Me.MTB16.Location = New System.Drawing.Point(128, 306)
        Me.MTB16.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB16.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB16.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB16.Name = "MTB16"
        Me.MTB16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB16.Size = New System.Drawing.Size(43, 20)
        Me.MTB16.TabIndex = 80
        Me.MTB16.Text = "0"
        Me.MTB16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB16.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB15
        '
        Me.MTB15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB15.AsciiOnly = True
        Me.MTB15.BackColor = System.Drawing.Color.Black
        Me.MTB15.BeepOnError = True
        Me.MTB15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB15.ForeColor = System.Drawing.Color.White
        Me.MTB15.Location = New System.Drawing.Point(128, 286)
        Me.MTB15.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB15.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB15.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB15.Name = "MTB15"
        Me.MTB15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB15.Size = New System.Drawing.Size(43, 20)
        Me.MTB15.TabIndex = 79
        Me.MTB15.Text = "0"
        Me.MTB15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB15.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB14
        '
        Me.MTB14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB14.AsciiOnly = True
        Me.MTB14.BackColor = System.Drawing.Color.Black
        Me.MTB14.BeepOnError = True
        Me.MTB14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB14.ForeColor = System.Drawing.Color.White
        Me.MTB14.Location = New System.Drawing.Point(128, 266)
        Me.MTB14.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB14.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB14.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB14.Name = "MTB14"
        Me.MTB14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB14.Size = New System.Drawing.Size(43, 20)
        Me.MTB14.TabIndex = 78
        Me.MTB14.Text = "0"
        Me.MTB14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB14.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB13
        '
        Me.MTB13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB13.AsciiOnly = True
        Me.MTB13.BackColor = System.Drawing.Color.Black
        Me.MTB13.BeepOnError = True
        Me.MTB13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB13.ForeColor = System.Drawing.Color.White
        Me.MTB13.Location = New System.Drawing.Point(128, 246)
        Me.MTB13.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB13.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB13.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB13.Name = "MTB13"
        Me.MTB13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB13.Size = New System.Drawing.Size(43, 20)
        Me.MTB13.TabIndex = 77
        Me.MTB13.Text = "0"
        Me.MTB13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB13.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB22
        '
        Me.MTB22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB22.AsciiOnly = True
        Me.MTB22.BackColor = System.Drawing.Color.Black
        Me.MTB22.BeepOnError = True
        Me.MTB22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB22.ForeColor = System.Drawing.Color.White
        Me.MTB22.Location = New System.Drawing.Point(128, 426)
        Me.MTB22.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB22.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB22.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB22.Name = "MTB22"
        Me.MTB22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB22.Size = New System.Drawing.Size(43, 20)
        Me.MTB22.TabIndex = 86
        Me.MTB22.Text = "0"
        Me.MTB22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB22.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB21
        '
        Me.MTB21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB21.AsciiOnly = True
        Me.MTB21.BackColor = System.Drawing.Color.Black
        Me.MTB21.BeepOnError = True
        Me.MTB21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB21.ForeColor = System.Drawing.Color.White
        Me.MTB21.Location = New System.Drawing.Point(128, 406)
        Me.MTB21.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB21.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB21.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB21.Name = "MTB21"
        Me.MTB21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB21.Size = New System.Drawing.Size(43, 20)
        Me.MTB21.TabIndex = 85
        Me.MTB21.Text = "0"
        Me.MTB21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB21.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB20
        '
        Me.MTB20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB20.AsciiOnly = True
        Me.MTB20.BackColor = System.Drawing.Color.Black
        Me.MTB20.BeepOnError = True
        Me.MTB20.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB20.ForeColor = System.Drawing.Color.White
        Me.MTB20.Location = New System.Drawing.Point(128, 386)
        Me.MTB20.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB20.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB20.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB20.Name = "MTB20"
        Me.MTB20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB20.Size = New System.Drawing.Size(43, 20)
        Me.MTB20.TabIndex = 84
        Me.MTB20.Text = "0"
        Me.MTB20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB20.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB19
        '
        Me.MTB19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB19.AsciiOnly = True
        Me.MTB19.BackColor = System.Drawing.Color.Black
        Me.MTB19.BeepOnError = True
        Me.MTB19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB19.ForeColor = System.Drawing.Color.White
        Me.MTB19.Location = New System.Drawing.Point(128, 366)
        Me.MTB19.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB19.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB19.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB19.Name = "MTB19"
        Me.MTB19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB19.Size = New System.Drawing.Size(43, 20)
        Me.MTB19.TabIndex = 83
        Me.MTB19.Text = "0"
        Me.MTB19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB19.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.TLPMostrar)
        Me.GroupBox2.Location = New System.Drawing.Point(96, 450)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(435, 116)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.TabStop = False
        '
        'MTB44
        '
        Me.MTB44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB44.AsciiOnly = True
        Me.MTB44.BackColor = System.Drawing.Color.Black
        Me.MTB44.BeepOnError = True
        Me.MTB44.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB44.ForeColor = System.Drawing.Color.White
        Me.MTB44.Location = New System.Drawing.Point(307, 426)
        Me.MTB44.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB44.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB44.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB44.Name = "MTB44"
        Me.MTB44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB44.Size = New System.Drawing.Size(43, 20)
        Me.MTB44.TabIndex = 131
        Me.MTB44.Text = "0"
        Me.MTB44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB44.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB43
        '
        Me.MTB43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB43.AsciiOnly = True
        Me.MTB43.BackColor = System.Drawing.Color.Black
        Me.MTB43.BeepOnError = True
        Me.MTB43.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB43.ForeColor = System.Drawing.Color.White
        Me.MTB43.Location = New System.Drawing.Point(307, 406)
        Me.MTB43.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB43.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB43.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB43.Name = "MTB43"
        Me.MTB43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB43.Size = New System.Drawing.Size(43, 20)
        Me.MTB43.TabIndex = 130
        Me.MTB43.Text = "0"
        Me.MTB43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB43.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB42
        '
        Me.MTB42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB42.AsciiOnly = True
        Me.MTB42.BackColor = System.Drawing.Color.Black
        Me.MTB42.BeepOnError = True
        Me.MTB42.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB42.ForeColor = System.Drawing.Color.White
        Me.MTB42.Location = New System.Drawing.Point(307, 386)
        Me.MTB42.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB42.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB42.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB42.Name = "MTB42"
        Me.MTB42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB42.Size = New System.Drawing.Size(43, 20)
        Me.MTB42.TabIndex = 129
        Me.MTB42.Text = "0"
        Me.MTB42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB42.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB41
        '
        Me.MTB41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB41.AsciiOnly = True
        Me.MTB41.BackColor = System.Drawing.Color.Black
        Me.MTB41.BeepOnError = True
        Me.MTB41.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB41.ForeColor = System.Drawing.Color.White
        Me.MTB41.Location = New System.Drawing.Point(307, 366)
        Me.MTB41.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB41.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB41.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB41.Name = "MTB41"
        Me.MTB41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB41.Size = New System.Drawing.Size(43, 20)
        Me.MTB41.TabIndex = 128
        Me.MTB41.Text = "0"
        Me.MTB41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB41.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB40
        '
        Me.MTB40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB40.AsciiOnly = True
        Me.MTB40.BackColor = System.Drawing.Color.Black
        Me.MTB40.BeepOnError = True
        Me.MTB40.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB40.ForeColor = System.Drawing.Color.White
        Me.MTB40.Location = New System.Drawing.Point(307, 346)
        Me.MTB40.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB40.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB40.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB40.Name = "MTB40"
        Me.MTB40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB40.Size = New System.Drawing.Size(43, 20)
        Me.MTB40.TabIndex = 127
        Me.MTB40.Text = "0"
        Me.MTB40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB40.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB39
        '
        Me.MTB39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB39.AsciiOnly = True
        Me.MTB39.BackColor = System.Drawing.Color.Black
        Me.MTB39.BeepOnError = True
        Me.MTB39.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB39.ForeColor = System.Drawing.Color.White
        Me.MTB39.Location = New System.Drawing.Point(307, 326)
        Me.MTB39.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB39.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB39.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB39.Name = "MTB39"
        Me.MTB39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB39.Size = New System.Drawing.Size(43, 20)
        Me.MTB39.TabIndex = 126
        Me.MTB39.Text = "0"
        Me.MTB39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB39.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB38
        '
        Me.MTB38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB38.AsciiOnly = True
        Me.MTB38.BackColor = System.Drawing.Color.Black
        Me.MTB38.BeepOnError = True
        Me.MTB38.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB38.ForeColor = System.Drawing.Color.White
        Me.MTB38.Location = New System.Drawing.Point(307, 306)
        Me.MTB38.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB38.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB38.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB38.Name = "MTB38"
        Me.MTB38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB38.Size = New System.Drawing.Size(43, 20)
        Me.MTB38.TabIndex = 125
        Me.MTB38.Text = "0"
        Me.MTB38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB38.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB37
        '
        Me.MTB37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB37.AsciiOnly = True
        Me.MTB37.BackColor = System.Drawing.Color.Black
        Me.MTB37.BeepOnError = True
        Me.MTB37.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB37.ForeColor = System.Drawing.Color.White
        Me.MTB37.Location = New System.Drawing.Point(307, 286)
        Me.MTB37.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB37.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB37.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB37.Name = "MTB37"
        Me.MTB37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB37.Size = New System.Drawing.Size(43, 20)
        Me.MTB37.TabIndex = 124
        Me.MTB37.Text = "0"
        Me.MTB37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB37.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB36
        '
        Me.MTB36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB36.AsciiOnly = True
        Me.MTB36.BackColor = System.Drawing.Color.Black
        Me.MTB36.BeepOnError = True
        Me.MTB36.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB36.ForeColor = System.Drawing.Color.White
        Me.MTB36.Location = New System.Drawing.Point(307, 266)
        Me.MTB36.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB36.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB36.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB36.Name = "MTB36"
        Me.MTB36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB36.Size = New System.Drawing.Size(43, 20)
        Me.MTB36.TabIndex = 123
        Me.MTB36.Text = "0"
        Me.MTB36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB36.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB35
        '
        Me.MTB35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB35.AsciiOnly = True
        Me.MTB35.BackColor = System.Drawing.Color.Black
        Me.MTB35.BeepOnError = True
        Me.MTB35.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB35.ForeColor = System.Drawing.Color.White
        Me.MTB35.Location = New System.Drawing.Point(307, 246)
        Me.MTB35.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB35.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB35.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB35.Name = "MTB35"
        Me.MTB35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB35.Size = New System.Drawing.Size(43, 20)
        Me.MTB35.TabIndex = 122
        Me.MTB35.Text = "0"
        Me.MTB35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB35.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB34
        '
        Me.MTB34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB34.AsciiOnly = True
        Me.MTB34.BackColor = System.Drawing.Color.Black
        Me.MTB34.BeepOnError = True
        Me.MTB34.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB34.ForeColor = System.Drawing.Color.White
        Me.MTB34.Location = New System.Drawing.Point(307, 226)
        Me.MTB34.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB34.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB34.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB34.Name = "MTB34"
        Me.MTB34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB34.Size = New System.Drawing.Size(43, 20)
        Me.MTB34.TabIndex = 121
        Me.MTB34.Text = "0"
        Me.MTB34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB34.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB33
        '
        Me.MTB33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB33.AsciiOnly = True
        Me.MTB33.BackColor = System.Drawing.Color.Black
        Me.MTB33.BeepOnError = True
        Me.MTB33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB33.ForeColor = System.Drawing.Color.White
        Me.MTB33.Location = New System.Drawing.Point(307, 206)
        Me.MTB33.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB33.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB33.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB33.Name = "MTB33"
        Me.MTB33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB33.Size = New System.Drawing.Size(43, 20)
        Me.MTB33.TabIndex = 120
        Me.MTB33.Text = "0"
        Me.MTB33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB33.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB32
        '
        Me.MTB32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB32.AsciiOnly = True
        Me.MTB32.BackColor = System.Drawing.Color.Black
        Me.MTB32.BeepOnError = True
        Me.MTB32.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB32.ForeColor = System.Drawing.Color.White
        Me.MTB32.Location = New System.Drawing.Point(307, 186)
        Me.MTB32.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB32.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB32.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB32.Name = "MTB32"
        Me.MTB32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB32.Size = New System.Drawing.Size(43, 20)
        Me.MTB32.TabIndex = 119
        Me.MTB32.Text = "0"
        Me.MTB32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB32.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB31
        '
        Me.MTB31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB31.AsciiOnly = True
        Me.MTB31.BackColor = System.Drawing.Color.Black
        Me.MTB31.BeepOnError = True
        Me.MTB31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB31.ForeColor = System.Drawing.Color.White
        Me.MTB31.Location = New System.Drawing.Point(307, 166)
        Me.MTB31.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB31.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB31.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB31.Name = "MTB31"
        Me.MTB31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB31.Size = New System.Drawing.Size(43, 20)
        Me.MTB31.TabIndex = 118
        Me.MTB31.Text = "0"
        Me.MTB31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB31.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB30
        '
        Me.MTB30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB30.AsciiOnly = True
        Me.MTB30.BackColor = System.Drawing.Color.Black
        Me.MTB30.BeepOnError = True
        Me.MTB30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB30.ForeColor = System.Drawing.Color.White
        Me.MTB30.Location = New System.Drawing.Point(307, 146)
        Me.MTB30.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB30.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB30.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB30.Name = "MTB30"
        Me.MTB30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB30.Size = New System.Drawing.Size(43, 20)
        Me.MTB30.TabIndex = 117
        Me.MTB30.Text = "0"
        Me.MTB30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB30.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB29
        '
        Me.MTB29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB29.AsciiOnly = True
        Me.MTB29.BackColor = System.Drawing.Color.Black
        Me.MTB29.BeepOnError = True
        Me.MTB29.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB29.ForeColor = System.Drawing.Color.White
        Me.MTB29.Location = New System.Drawing.Point(307, 126)
        Me.MTB29.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB29.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB29.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB29.Name = "MTB29"
        Me.MTB29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB29.Size = New System.Drawing.Size(43, 20)
        Me.MTB29.TabIndex = 116
        Me.MTB29.Text = "0"
        Me.MTB29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB29.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB28
        '
        Me.MTB28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB28.AsciiOnly = True
        Me.MTB28.BackColor = System.Drawing.Color.Black
        Me.MTB28.BeepOnError = True
        Me.MTB28.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB28.ForeColor = System.Drawing.Color.White
        Me.MTB28.Location = New System.Drawing.Point(307, 106)
        Me.MTB28.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB28.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB28.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB28.Name = "MTB28"
        Me.MTB28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB28.Size = New System.Drawing.Size(43, 20)
        Me.MTB28.TabIndex = 115
        Me.MTB28.Text = "0"
        Me.MTB28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB28.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB27
        '
        Me.MTB27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB27.AsciiOnly = True
        Me.MTB27.BackColor = System.Drawing.Color.Black
        Me.MTB27.BeepOnError = True
        Me.MTB27.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB27.ForeColor = System.Drawing.Color.White
        Me.MTB27.Location = New System.Drawing.Point(307, 86)
        Me.MTB27.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB27.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB27.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB27.Name = "MTB27"
        Me.MTB27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB27.Size = New System.Drawing.Size(43, 20)
        Me.MTB27.TabIndex = 114
        Me.MTB27.Text = "0"
        Me.MTB27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB27.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB26
        '
        Me.MTB26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB26.AsciiOnly = True
        Me.MTB26.BackColor = System.Drawing.Color.Black
        Me.MTB26.BeepOnError = True
        Me.MTB26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB26.ForeColor = System.Drawing.Color.White
        Me.MTB26.Location = New System.Drawing.Point(307, 66)
        Me.MTB26.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB26.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB26.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB26.Name = "MTB26"
        Me.MTB26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB26.Size = New System.Drawing.Size(43, 20)
        Me.MTB26.TabIndex = 113
        Me.MTB26.Text = "0"
        Me.MTB26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB26.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB25
        '
        Me.MTB25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB25.AsciiOnly = True
        Me.MTB25.BackColor = System.Drawing.Color.Black
        Me.MTB25.BeepOnError = True
        Me.MTB25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB25.ForeColor = System.Drawing.Color.White
        Me.MTB25.Location = New System.Drawing.Point(307, 46)
        Me.MTB25.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB25.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB25.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB25.Name = "MTB25"
        Me.MTB25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB25.Size = New System.Drawing.Size(43, 20)
        Me.MTB25.TabIndex = 112
        Me.MTB25.Text = "0"
        Me.MTB25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB25.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB24
        '
        Me.MTB24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB24.AsciiOnly = True
        Me.MTB24.BackColor = System.Drawing.Color.Black
        Me.MTB24.BeepOnError = True
        Me.MTB24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB24.ForeColor = System.Drawing.Color.White
        Me.MTB24.Location = New System.Drawing.Point(307, 26)
        Me.MTB24.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB24.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB24.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB24.Name = "MTB24"
        Me.MTB24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB24.Size = New System.Drawing.Size(43, 20)
        Me.MTB24.TabIndex = 111
        Me.MTB24.Text = "0"
        Me.MTB24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB24.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl44
        '
        Me.Lbl44.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl44.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl44.Location = New System.Drawing.Point(187, 429)
        Me.Lbl44.Name = "Lbl44"
        Me.Lbl44.Size = New System.Drawing.Size(124, 20)
        Me.Lbl44.TabIndex = 110
        Me.Lbl44.Text = "44 Opc. alta"
        Me.Lbl44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl43
        '
        Me.Lbl43.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl43.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl43.Location = New System.Drawing.Point(187, 409)
        Me.Lbl43.Name = "Lbl43"
        Me.Lbl43.Size = New System.Drawing.Size(124, 20)
        Me.Lbl43.TabIndex = 109
        Me.Lbl43.Text = "43 Aporte alta lo"
        Me.Lbl43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl42
        '
        Me.Lbl42.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl42.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl42.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl42.Location = New System.Drawing.Point(187, 389)
        Me.Lbl42.Name = "Lbl42"
        Me.Lbl42.Size = New System.Drawing.Size(124, 20)
        Me.Lbl42.TabIndex = 108
        Me.Lbl42.Text = "42 Aporte alta hi"
        Me.Lbl42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl41
        '
        Me.Lbl41.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl41.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl41.Location = New System.Drawing.Point(187, 369)
        Me.Lbl41.Name = "Lbl41"
        Me.Lbl41.Size = New System.Drawing.Size(124, 20)
        Me.Lbl41.TabIndex = 107
        Me.Lbl41.Text = "41 Pulso alta lo"
        Me.Lbl41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl40
        '
        Me.Lbl40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl40.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl40.Location = New System.Drawing.Point(187, 349)
        Me.Lbl40.Name = "Lbl40"
        Me.Lbl40.Size = New System.Drawing.Size(124, 20)
        Me.Lbl40.TabIndex = 106
        Me.Lbl40.Text = "40 Pulso alta hi"
        Me.Lbl40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl39
        '
        Me.Lbl39.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl39.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl39.Location = New System.Drawing.Point(187, 329)
        Me.Lbl39.Name = "Lbl39"
        Me.Lbl39.Size = New System.Drawing.Size(124, 20)
        Me.Lbl39.TabIndex = 105
        Me.Lbl39.Text = "39 Rpm fin alta lo"
        Me.Lbl39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl38
        '
        Me.Lbl38.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl38.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl38.Location = New System.Drawing.Point(187, 309)
        Me.Lbl38.Name = "Lbl38"
        Me.Lbl38.Size = New System.Drawing.Size(124, 20)
        Me.Lbl38.TabIndex = 104
        Me.Lbl38.Text = "38 Rpm fin alta hi"
        Me.Lbl38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl37
        '
        Me.Lbl37.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl37.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl37.Location = New System.Drawing.Point(187, 289)
        Me.Lbl37.Name = "Lbl37"
        Me.Lbl37.Size = New System.Drawing.Size(124, 20)
        Me.Lbl37.TabIndex = 103
        Me.Lbl37.Text = "37 Rpm ini alta lo"
        Me.Lbl37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl36
        '
        Me.Lbl36.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl36.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl36.Location = New System.Drawing.Point(187, 269)
        Me.Lbl36.Name = "Lbl36"
        Me.Lbl36.Size = New System.Drawing.Size(124, 20)
        Me.Lbl36.TabIndex = 102
        Me.Lbl36.Text = "36 Rpm ini alta hi"
        Me.Lbl36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl35
        '
        Me.Lbl35.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl35.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl35.Location = New System.Drawing.Point(187, 249)
        Me.Lbl35.Name = "Lbl35"
        Me.Lbl35.Size = New System.Drawing.Size(124, 20)
        Me.Lbl35.TabIndex = 101
        Me.Lbl35.Text = "35 Alta"
        Me.Lbl35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl34
        '
        Me.Lbl34.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl34.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl34.Location = New System.Drawing.Point(187, 229)
        Me.Lbl34.Name = "Lbl34"
        Me.Lbl34.Size = New System.Drawing.Size(124, 20)
        Me.Lbl34.TabIndex = 100
        Me.Lbl34.Text = "34 Tiempo ralenti lo"
        Me.Lbl34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl33
        '
        Me.Lbl33.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl33.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl33.Location = New System.Drawing.Point(187, 209)
        Me.Lbl33.Name = "Lbl33"
        Me.Lbl33.Size = New System.Drawing.Size(124, 20)
        Me.Lbl33.TabIndex = 99
        Me.Lbl33.Text = "33 Tiempo ralenti hi"
        Me.Lbl33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl32
        '
        Me.Lbl32.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl32.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl32.Location = New System.Drawing.Point(187, 189)
        Me.Lbl32.Name = "Lbl32"
        Me.Lbl32.Size = New System.Drawing.Size(124, 20)
        Me.Lbl32.TabIndex = 98
        Me.Lbl32.Text = "32 Rpm ralenti lo"
        Me.Lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl31
        '
        Me.Lbl31.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl31.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl31.Location = New System.Drawing.Point(187, 169)
        Me.Lbl31.Name = "Lbl31"
        Me.Lbl31.Size = New System.Drawing.Size(124, 20)
        Me.Lbl31.TabIndex = 97
        Me.Lbl31.Text = "31 Rpm ralenti hi"
        Me.Lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl30
        '
        Me.Lbl30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl30.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl30.Location = New System.Drawing.Point(187, 149)
        Me.Lbl30.Name = "Lbl30"
        Me.Lbl30.Size = New System.Drawing.Size(124, 20)
        Me.Lbl30.TabIndex = 96
        Me.Lbl30.Text = "30 Ralenti"
        Me.Lbl30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(187, 163)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(124, 20)
        Me.Label17.TabIndex = 95
        Me.Label17.Text = "1 Combustible"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl29
        '
        Me.Lbl29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl29.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl29.Location = New System.Drawing.Point(187, 129)
        Me.Lbl29.Name = "Lbl29"
        Me.Lbl29.Size = New System.Drawing.Size(124, 20)
        Me.Lbl29.TabIndex = 94
        Me.Lbl29.Text = "29 Opc. grales"
        Me.Lbl29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl28
        '
        Me.Lbl28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl28.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl28.Location = New System.Drawing.Point(187, 109)
        Me.Lbl28.Name = "Lbl28"
        Me.Lbl28.Size = New System.Drawing.Size(124, 20)
        Me.Lbl28.TabIndex = 93
        Me.Lbl28.Text = "28 Opc. OBD"
        Me.Lbl28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl27
        '
        Me.Lbl27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl27.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl27.Location = New System.Drawing.Point(187, 89)
        Me.Lbl27.Name = "Lbl27"
        Me.Lbl27.Size = New System.Drawing.Size(124, 20)
        Me.Lbl27.TabIndex = 92
        Me.Lbl27.Text = "27 Correc OBD"
        Me.Lbl27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl26
        '
        Me.Lbl26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl26.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl26.Location = New System.Drawing.Point(187, 69)
        Me.Lbl26.Name = "Lbl26"
        Me.Lbl26.Size = New System.Drawing.Size(124, 20)
        Me.Lbl26.TabIndex = 91
        Me.Lbl26.Text = "26 Tipo OBD"
        Me.Lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl25
        '
        Me.Lbl25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl25.ForeColor = System.Drawing.Color.LightBlue
        Me.Lbl25.Location = New System.Drawing.Point(187, 49)
        Me.Lbl25.Name = "Lbl25"
        Me.Lbl25.Size = New System.Drawing.Size(124, 20)
        Me.Lbl25.TabIndex = 90
        Me.Lbl25.Text = "25 Opc. lambda"
        Me.Lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl24
        '
        Me.Lbl24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl24.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl24.Location = New System.Drawing.Point(187, 29)
        Me.Lbl24.Name = "Lbl24"
        Me.Lbl24.Size = New System.Drawing.Size(124, 20)
        Me.Lbl24.TabIndex = 89
        Me.Lbl24.Text = "24 Correc lambda 2"
        Me.Lbl24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MTB23
        '
        Me.MTB23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB23.AsciiOnly = True
        Me.MTB23.BackColor = System.Drawing.Color.Black
        Me.MTB23.BeepOnError = True
        Me.MTB23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB23.ForeColor = System.Drawing.Color.White
        Me.MTB23.Location = New System.Drawing.Point(307, 6)
        Me.MTB23.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB23.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB23.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB23.Name = "MTB23"
        Me.MTB23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB23.Size = New System.Drawing.Size(43, 20)
        Me.MTB23.TabIndex = 88
        Me.MTB23.Text = "0"
        Me.MTB23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB23.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl23
        '
        Me.Lbl23.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl23.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl23.Location = New System.Drawing.Point(187, 9)
        Me.Lbl23.Name = "Lbl23"
        Me.Lbl23.Size = New System.Drawing.Size(124, 20)
        Me.Lbl23.TabIndex = 87
        Me.Lbl23.Text = "23 Tipo lambda"
        Me.Lbl23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MTB66
        '
        Me.MTB66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB66.AsciiOnly = True
        Me.MTB66.BackColor = System.Drawing.Color.Black
        Me.MTB66.BeepOnError = True
        Me.MTB66.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB66.ForeColor = System.Drawing.Color.White
        Me.MTB66.Location = New System.Drawing.Point(501, 426)
        Me.MTB66.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB66.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB66.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB66.Name = "MTB66"
        Me.MTB66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB66.Size = New System.Drawing.Size(43, 20)
        Me.MTB66.TabIndex = 176
        Me.MTB66.Text = "0"
        Me.MTB66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB66.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB65
        '
        Me.MTB65.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB65.AsciiOnly = True
        Me.MTB65.BackColor = System.Drawing.Color.Black
        Me.MTB65.BeepOnError = True
        Me.MTB65.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB65.ForeColor = System.Drawing.Color.White
        Me.MTB65.Location = New System.Drawing.Point(501, 406)
        Me.MTB65.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB65.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB65.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB65.Name = "MTB65"
        Me.MTB65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB65.Size = New System.Drawing.Size(43, 20)
        Me.MTB65.TabIndex = 175
        Me.MTB65.Text = "0"
        Me.MTB65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB65.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB64
        '
        Me.MTB64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB64.AsciiOnly = True
        Me.MTB64.BackColor = System.Drawing.Color.Black
        Me.MTB64.BeepOnError = True
        Me.MTB64.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB64.ForeColor = System.Drawing.Color.White
        Me.MTB64.Location = New System.Drawing.Point(501, 386)
        Me.MTB64.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB64.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB64.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB64.Name = "MTB64"
        Me.MTB64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB64.Size = New System.Drawing.Size(43, 20)
        Me.MTB64.TabIndex = 174
        Me.MTB64.Text = "0"
        Me.MTB64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB64.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB63
        '
        Me.MTB63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB63.AsciiOnly = True
        Me.MTB63.BackColor = System.Drawing.Color.Black
        Me.MTB63.BeepOnError = True
        Me.MTB63.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB63.ForeColor = System.Drawing.Color.White
        Me.MTB63.Location = New System.Drawing.Point(501, 366)
        Me.MTB63.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB63.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB63.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB63.Name = "MTB63"
        Me.MTB63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB63.Size = New System.Drawing.Size(43, 20)
        Me.MTB63.TabIndex = 173
        Me.MTB63.Text = "0"
        Me.MTB63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB63.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB62
        '
        Me.MTB62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB62.AsciiOnly = True
        Me.MTB62.BackColor = System.Drawing.Color.Black
        Me.MTB62.BeepOnError = True
        Me.MTB62.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB62.ForeColor = System.Drawing.Color.White
        Me.MTB62.Location = New System.Drawing.Point(501, 346)
        Me.MTB62.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB62.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB62.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB62.Name = "MTB62"
        Me.MTB62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB62.Size = New System.Drawing.Size(43, 20)
        Me.MTB62.TabIndex = 172
        Me.MTB62.Text = "0"
        Me.MTB62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB62.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB61
        '
        Me.MTB61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB61.AsciiOnly = True
        Me.MTB61.BackColor = System.Drawing.Color.Black
        Me.MTB61.BeepOnError = True
        Me.MTB61.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB61.ForeColor = System.Drawing.Color.White
        Me.MTB61.Location = New System.Drawing.Point(501, 326)
        Me.MTB61.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB61.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB61.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB61.Name = "MTB61"
        Me.MTB61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB61.Size = New System.Drawing.Size(43, 20)
        Me.MTB61.TabIndex = 171
        Me.MTB61.Text = "0"
        Me.MTB61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB61.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB60
        '
        Me.MTB60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB60.AsciiOnly = True
        Me.MTB60.BackColor = System.Drawing.Color.Black
        Me.MTB60.BeepOnError = True
        Me.MTB60.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB60.ForeColor = System.Drawing.Color.White
        Me.MTB60.Location = New System.Drawing.Point(501, 306)
        Me.MTB60.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB60.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB60.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB60.Name = "MTB60"
        Me.MTB60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB60.Size = New System.Drawing.Size(43, 20)
        Me.MTB60.TabIndex = 170
        Me.MTB60.Text = "0"
        Me.MTB60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB60.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB59
        '
        Me.MTB59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB59.AsciiOnly = True
        Me.MTB59.BackColor = System.Drawing.Color.Black
        Me.MTB59.BeepOnError = True
        Me.MTB59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB59.ForeColor = System.Drawing.Color.White
        Me.MTB59.Location = New System.Drawing.Point(501, 286)
        Me.MTB59.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB59.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB59.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB59.Name = "MTB59"
        Me.MTB59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB59.Size = New System.Drawing.Size(43, 20)
        Me.MTB59.TabIndex = 169
        Me.MTB59.Text = "0"
        Me.MTB59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB59.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'MTB58
        '
        Me.MTB58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB58.AsciiOnly = True
        Me.MTB58.BackColor = System.Drawing.Color.Black
        Me.MTB58.BeepOnError = True
        Me.MTB58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB58.ForeColor = System.Drawing.Color.White
        Me.MTB58.Location = New System.Drawing.Point(501, 266)
    End Sub

End Class
