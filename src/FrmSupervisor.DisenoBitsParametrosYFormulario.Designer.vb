Partial Class FrmSupervisor
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSupervisor))
        '
        'Lbl72
        '
        Me.Lbl72.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl72.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl72.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl72.Location = New System.Drawing.Point(562, 109)
        Me.Lbl72.Name = "Lbl72"
        Me.Lbl72.Size = New System.Drawing.Size(124, 20)
        Me.Lbl72.TabIndex = 183
        Me.Lbl72.Text = "72 Null"
        Me.Lbl72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl71
        '
        Me.Lbl71.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl71.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl71.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl71.Location = New System.Drawing.Point(562, 89)
        Me.Lbl71.Name = "Lbl71"
        Me.Lbl71.Size = New System.Drawing.Size(124, 20)
        Me.Lbl71.TabIndex = 182
        Me.Lbl71.Text = "71 Null"
        Me.Lbl71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl70
        '
        Me.Lbl70.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl70.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl70.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl70.Location = New System.Drawing.Point(562, 69)
        Me.Lbl70.Name = "Lbl70"
        Me.Lbl70.Size = New System.Drawing.Size(124, 20)
        Me.Lbl70.TabIndex = 181
        Me.Lbl70.Text = "70 Null"
        Me.Lbl70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl69
        '
        Me.Lbl69.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl69.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl69.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl69.Location = New System.Drawing.Point(562, 49)
        Me.Lbl69.Name = "Lbl69"
        Me.Lbl69.Size = New System.Drawing.Size(124, 20)
        Me.Lbl69.TabIndex = 180
        Me.Lbl69.Text = "69 Null"
        Me.Lbl69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl68
        '
        Me.Lbl68.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl68.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl68.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl68.Location = New System.Drawing.Point(562, 29)
        Me.Lbl68.Name = "Lbl68"
        Me.Lbl68.Size = New System.Drawing.Size(124, 20)
        Me.Lbl68.TabIndex = 179
        Me.Lbl68.Text = "68 Null"
        Me.Lbl68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MTB67
        '
        Me.MTB67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MTB67.AsciiOnly = True
        Me.MTB67.BackColor = System.Drawing.Color.Black
        Me.MTB67.BeepOnError = True
        Me.MTB67.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTB67.ForeColor = System.Drawing.Color.White
        Me.MTB67.Location = New System.Drawing.Point(672, 6)
        Me.MTB67.Margin = New System.Windows.Forms.Padding(1)
        Me.MTB67.MaximumSize = New System.Drawing.Size(60, 20)
        Me.MTB67.MinimumSize = New System.Drawing.Size(10, 10)
        Me.MTB67.Name = "MTB67"
        Me.MTB67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MTB67.Size = New System.Drawing.Size(43, 20)
        Me.MTB67.TabIndex = 178
        Me.MTB67.Text = "0"
        Me.MTB67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTB67.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Lbl67
        '
        Me.Lbl67.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl67.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl67.Location = New System.Drawing.Point(562, 9)
        Me.Lbl67.Name = "Lbl67"
        Me.Lbl67.Size = New System.Drawing.Size(124, 20)
        Me.Lbl67.TabIndex = 177
        Me.Lbl67.Text = "67 Null"
        Me.Lbl67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CKB7
        '
        Me.CKB7.AutoSize = True
        Me.CKB7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB7.Location = New System.Drawing.Point(739, 9)
        Me.CKB7.Name = "CKB7"
        Me.CKB7.Size = New System.Drawing.Size(34, 20)
        Me.CKB7.TabIndex = 222
        Me.CKB7.Text = "7"
        Me.CKB7.UseVisualStyleBackColor = True
        '
        'CKB6
        '
        Me.CKB6.AutoSize = True
        Me.CKB6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB6.Location = New System.Drawing.Point(739, 30)
        Me.CKB6.Name = "CKB6"
        Me.CKB6.Size = New System.Drawing.Size(34, 20)
        Me.CKB6.TabIndex = 223
        Me.CKB6.Text = "6"
        Me.CKB6.UseVisualStyleBackColor = True
        '
        'CKB5
        '
        Me.CKB5.AutoSize = True
        Me.CKB5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB5.Location = New System.Drawing.Point(739, 50)
        Me.CKB5.Name = "CKB5"
        Me.CKB5.Size = New System.Drawing.Size(34, 20)
        Me.CKB5.TabIndex = 224
        Me.CKB5.Text = "5"
        Me.CKB5.UseVisualStyleBackColor = True
        '
        'CKB4
        '
        Me.CKB4.AutoSize = True
        Me.CKB4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB4.Location = New System.Drawing.Point(739, 69)
        Me.CKB4.Name = "CKB4"
        Me.CKB4.Size = New System.Drawing.Size(34, 20)
        Me.CKB4.TabIndex = 225
        Me.CKB4.Text = "4"
        Me.CKB4.UseVisualStyleBackColor = True
        '
        'CKB3
        '
        Me.CKB3.AutoSize = True
        Me.CKB3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB3.Location = New System.Drawing.Point(739, 89)
        Me.CKB3.Name = "CKB3"
        Me.CKB3.Size = New System.Drawing.Size(34, 20)
        Me.CKB3.TabIndex = 226
        Me.CKB3.Text = "3"
        Me.CKB3.UseVisualStyleBackColor = True
        '
        'CKB2
        '
        Me.CKB2.AutoSize = True
        Me.CKB2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB2.Location = New System.Drawing.Point(739, 110)
        Me.CKB2.Name = "CKB2"
        Me.CKB2.Size = New System.Drawing.Size(34, 20)
        Me.CKB2.TabIndex = 227
        Me.CKB2.Text = "2"
        Me.CKB2.UseVisualStyleBackColor = True
        '
        'CKB1
        '
        Me.CKB1.AutoSize = True
        Me.CKB1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB1.Location = New System.Drawing.Point(739, 129)
        Me.CKB1.Name = "CKB1"
        Me.CKB1.Size = New System.Drawing.Size(34, 20)
        Me.CKB1.TabIndex = 228
        Me.CKB1.Text = "1"
        Me.CKB1.UseVisualStyleBackColor = True
        '
        'CKB0
        '
        Me.CKB0.AutoSize = True
        Me.CKB0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKB0.Location = New System.Drawing.Point(739, 150)
        Me.CKB0.Name = "CKB0"
        Me.CKB0.Size = New System.Drawing.Size(34, 20)
        Me.CKB0.TabIndex = 229
        Me.CKB0.Text = "0"
        Me.CKB0.UseVisualStyleBackColor = True
        '
        'Lbl101
        '
        Me.Lbl101.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl101.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl101.Location = New System.Drawing.Point(546, 470)
        Me.Lbl101.Name = "Lbl101"
        Me.Lbl101.Size = New System.Drawing.Size(30, 20)
        Me.Lbl101.TabIndex = 231
        Me.Lbl101.Text = "255"
        Me.Lbl101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl109
        '
        Me.Lbl109.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl109.ForeColor = System.Drawing.Color.Gainsboro
        Me.Lbl109.Location = New System.Drawing.Point(546, 490)
        Me.Lbl109.Name = "Lbl109"
        Me.Lbl109.Size = New System.Drawing.Size(30, 20)
        Me.Lbl109.TabIndex = 232
        Me.Lbl109.Text = "255"
        Me.Lbl109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl117
        '
        Me.Lbl117.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl117.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl117.ForeColor = System.Drawing.Color.DimGray
        Me.Lbl117.Location = New System.Drawing.Point(546, 510)
        Me.Lbl117.Name = "Lbl117"
        Me.Lbl117.Size = New System.Drawing.Size(30, 20)
        Me.Lbl117.TabIndex = 233
        Me.Lbl117.Text = "255"
        Me.Lbl117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl125
        '
        Me.Lbl125.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl125.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl125.ForeColor = System.Drawing.Color.SandyBrown
        Me.Lbl125.Location = New System.Drawing.Point(546, 530)
        Me.Lbl125.Name = "Lbl125"
        Me.Lbl125.Size = New System.Drawing.Size(30, 20)
        Me.Lbl125.TabIndex = 234
        Me.Lbl125.Text = "255"
        Me.Lbl125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl102
        '
        Me.Lbl102.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl102.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl102.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl102.Location = New System.Drawing.Point(576, 470)
        Me.Lbl102.Name = "Lbl102"
        Me.Lbl102.Size = New System.Drawing.Size(30, 20)
        Me.Lbl102.TabIndex = 235
        Me.Lbl102.Text = "255"
        Me.Lbl102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl110
        '
        Me.Lbl110.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl110.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl110.ForeColor = System.Drawing.Color.Salmon
        Me.Lbl110.Location = New System.Drawing.Point(576, 490)
        Me.Lbl110.Name = "Lbl110"
        Me.Lbl110.Size = New System.Drawing.Size(30, 20)
        Me.Lbl110.TabIndex = 236
        Me.Lbl110.Text = "255"
        Me.Lbl110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl118
        '
        Me.Lbl118.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl118.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl118.ForeColor = System.Drawing.Color.DimGray
        Me.Lbl118.Location = New System.Drawing.Point(576, 511)
        Me.Lbl118.Name = "Lbl118"
        Me.Lbl118.Size = New System.Drawing.Size(30, 20)
        Me.Lbl118.TabIndex = 237
        Me.Lbl118.Text = "255"
        Me.Lbl118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl126
        '
        Me.Lbl126.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl126.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl126.ForeColor = System.Drawing.Color.SandyBrown
        Me.Lbl126.Location = New System.Drawing.Point(576, 530)
        Me.Lbl126.Name = "Lbl126"
        Me.Lbl126.Size = New System.Drawing.Size(30, 20)
        Me.Lbl126.TabIndex = 238
        Me.Lbl126.Text = "255"
        Me.Lbl126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl128
        '
        Me.Lbl128.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl128.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl128.ForeColor = System.Drawing.Color.Peru
        Me.Lbl128.Location = New System.Drawing.Point(635, 530)
        Me.Lbl128.Name = "Lbl128"
        Me.Lbl128.Size = New System.Drawing.Size(30, 20)
        Me.Lbl128.TabIndex = 246
        Me.Lbl128.Text = "255"
        Me.Lbl128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl120
        '
        Me.Lbl120.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl120.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl120.ForeColor = System.Drawing.Color.Sienna
        Me.Lbl120.Location = New System.Drawing.Point(635, 511)
        Me.Lbl120.Name = "Lbl120"
        Me.Lbl120.Size = New System.Drawing.Size(30, 20)
        Me.Lbl120.TabIndex = 245
        Me.Lbl120.Text = "255"
        Me.Lbl120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl112
        '
        Me.Lbl112.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl112.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl112.ForeColor = System.Drawing.Color.Tomato
        Me.Lbl112.Location = New System.Drawing.Point(635, 490)
        Me.Lbl112.Name = "Lbl112"
        Me.Lbl112.Size = New System.Drawing.Size(30, 20)
        Me.Lbl112.TabIndex = 244
        Me.Lbl112.Text = "255"
        Me.Lbl112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl104
        '
        Me.Lbl104.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl104.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl104.ForeColor = System.Drawing.Color.IndianRed
        Me.Lbl104.Location = New System.Drawing.Point(635, 470)
        Me.Lbl104.Name = "Lbl104"
        Me.Lbl104.Size = New System.Drawing.Size(30, 20)
        Me.Lbl104.TabIndex = 243
        Me.Lbl104.Text = "255"
        Me.Lbl104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl127
        '
        Me.Lbl127.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl127.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl127.ForeColor = System.Drawing.Color.Peru
        Me.Lbl127.Location = New System.Drawing.Point(606, 530)
        Me.Lbl127.Name = "Lbl127"
        Me.Lbl127.Size = New System.Drawing.Size(30, 20)
        Me.Lbl127.TabIndex = 242
        Me.Lbl127.Text = "255"
        Me.Lbl127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl119
        '
        Me.Lbl119.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl119.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl119.ForeColor = System.Drawing.Color.Sienna
        Me.Lbl119.Location = New System.Drawing.Point(606, 510)
        Me.Lbl119.Name = "Lbl119"
        Me.Lbl119.Size = New System.Drawing.Size(30, 20)
        Me.Lbl119.TabIndex = 241
        Me.Lbl119.Text = "255"
        Me.Lbl119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl111
        '
        Me.Lbl111.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl111.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl111.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Lbl111.Location = New System.Drawing.Point(606, 490)
        Me.Lbl111.Name = "Lbl111"
        Me.Lbl111.Size = New System.Drawing.Size(30, 20)
        Me.Lbl111.TabIndex = 240
        Me.Lbl111.Text = "255"
        Me.Lbl111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl103
        '
        Me.Lbl103.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl103.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl103.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl103.Location = New System.Drawing.Point(606, 470)
        Me.Lbl103.Name = "Lbl103"
        Me.Lbl103.Size = New System.Drawing.Size(30, 20)
        Me.Lbl103.TabIndex = 239
        Me.Lbl103.Text = "255"
        Me.Lbl103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl132
        '
        Me.Lbl132.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl132.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl132.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl132.Location = New System.Drawing.Point(757, 529)
        Me.Lbl132.Name = "Lbl132"
        Me.Lbl132.Size = New System.Drawing.Size(30, 20)
        Me.Lbl132.TabIndex = 262
        Me.Lbl132.Text = "255"
        Me.Lbl132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl124
        '
        Me.Lbl124.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl124.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl124.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Lbl124.Location = New System.Drawing.Point(757, 510)
        Me.Lbl124.Name = "Lbl124"
        Me.Lbl124.Size = New System.Drawing.Size(30, 20)
        Me.Lbl124.TabIndex = 261
        Me.Lbl124.Text = "255"
        Me.Lbl124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl116
        '
        Me.Lbl116.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl116.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl116.ForeColor = System.Drawing.Color.OrangeRed
        Me.Lbl116.Location = New System.Drawing.Point(757, 489)
        Me.Lbl116.Name = "Lbl116"
        Me.Lbl116.Size = New System.Drawing.Size(30, 20)
        Me.Lbl116.TabIndex = 260
        Me.Lbl116.Text = "255"
        Me.Lbl116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl108
        '
        Me.Lbl108.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl108.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl108.ForeColor = System.Drawing.Color.RosyBrown
        Me.Lbl108.Location = New System.Drawing.Point(757, 469)
        Me.Lbl108.Name = "Lbl108"
        Me.Lbl108.Size = New System.Drawing.Size(30, 20)
        Me.Lbl108.TabIndex = 259
        Me.Lbl108.Text = "255"
        Me.Lbl108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl131
        '
        Me.Lbl131.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl131.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl131.ForeColor = System.Drawing.Color.DarkGray
        Me.Lbl131.Location = New System.Drawing.Point(726, 529)
        Me.Lbl131.Name = "Lbl131"
        Me.Lbl131.Size = New System.Drawing.Size(30, 20)
        Me.Lbl131.TabIndex = 258
        Me.Lbl131.Text = "255"
        Me.Lbl131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl123
        '
        Me.Lbl123.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl123.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl123.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Lbl123.Location = New System.Drawing.Point(726, 509)
        Me.Lbl123.Name = "Lbl123"
        Me.Lbl123.Size = New System.Drawing.Size(30, 20)
        Me.Lbl123.TabIndex = 257
        Me.Lbl123.Text = "255"
        Me.Lbl123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl115
        '
        Me.Lbl115.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl115.ForeColor = System.Drawing.Color.OrangeRed
        Me.Lbl115.Location = New System.Drawing.Point(726, 489)
        Me.Lbl115.Name = "Lbl115"
        Me.Lbl115.Size = New System.Drawing.Size(30, 20)
        Me.Lbl115.TabIndex = 256
        Me.Lbl115.Text = "255"
        Me.Lbl115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl107
        '
        Me.Lbl107.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl107.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl107.ForeColor = System.Drawing.Color.LightGray
        Me.Lbl107.Location = New System.Drawing.Point(726, 469)
        Me.Lbl107.Name = "Lbl107"
        Me.Lbl107.Size = New System.Drawing.Size(30, 20)
        Me.Lbl107.TabIndex = 255
        Me.Lbl107.Text = "255"
        Me.Lbl107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl130
        '
        Me.Lbl130.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl130.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl130.ForeColor = System.Drawing.Color.Tan
        Me.Lbl130.Location = New System.Drawing.Point(695, 530)
        Me.Lbl130.Name = "Lbl130"
        Me.Lbl130.Size = New System.Drawing.Size(30, 20)
        Me.Lbl130.TabIndex = 254
        Me.Lbl130.Text = "255"
        Me.Lbl130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl122
        '
        Me.Lbl122.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl122.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl122.ForeColor = System.Drawing.Color.Chocolate
        Me.Lbl122.Location = New System.Drawing.Point(695, 511)
        Me.Lbl122.Name = "Lbl122"
        Me.Lbl122.Size = New System.Drawing.Size(30, 20)
        Me.Lbl122.TabIndex = 253
        Me.Lbl122.Text = "255"
        Me.Lbl122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl114
        '
        Me.Lbl114.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl114.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl114.ForeColor = System.Drawing.Color.Gray
        Me.Lbl114.Location = New System.Drawing.Point(695, 490)
        Me.Lbl114.Name = "Lbl114"
        Me.Lbl114.Size = New System.Drawing.Size(30, 20)
        Me.Lbl114.TabIndex = 252
        Me.Lbl114.Text = "255"
        Me.Lbl114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl106
        '
        Me.Lbl106.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl106.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl106.ForeColor = System.Drawing.Color.LightCoral
        Me.Lbl106.Location = New System.Drawing.Point(695, 470)
        Me.Lbl106.Name = "Lbl106"
        Me.Lbl106.Size = New System.Drawing.Size(30, 20)
        Me.Lbl106.TabIndex = 251
        Me.Lbl106.Text = "255"
        Me.Lbl106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl129
        '
        Me.Lbl129.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl129.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl129.ForeColor = System.Drawing.Color.Bisque
        Me.Lbl129.Location = New System.Drawing.Point(665, 530)
        Me.Lbl129.Name = "Lbl129"
        Me.Lbl129.Size = New System.Drawing.Size(30, 20)
        Me.Lbl129.TabIndex = 250
        Me.Lbl129.Text = "255"
        Me.Lbl129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl121
        '
        Me.Lbl121.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl121.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl121.ForeColor = System.Drawing.Color.Chocolate
        Me.Lbl121.Location = New System.Drawing.Point(665, 510)
        Me.Lbl121.Name = "Lbl121"
        Me.Lbl121.Size = New System.Drawing.Size(30, 20)
        Me.Lbl121.TabIndex = 249
        Me.Lbl121.Text = "255"
        Me.Lbl121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl113
        '
        Me.Lbl113.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl113.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl113.ForeColor = System.Drawing.Color.Gray
        Me.Lbl113.Location = New System.Drawing.Point(665, 490)
        Me.Lbl113.Name = "Lbl113"
        Me.Lbl113.Size = New System.Drawing.Size(30, 20)
        Me.Lbl113.TabIndex = 248
        Me.Lbl113.Text = "255"
        Me.Lbl113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl105
        '
        Me.Lbl105.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl105.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl105.ForeColor = System.Drawing.Color.Silver
        Me.Lbl105.Location = New System.Drawing.Point(665, 470)
        Me.Lbl105.Name = "Lbl105"
        Me.Lbl105.Size = New System.Drawing.Size(30, 20)
        Me.Lbl105.TabIndex = 247
        Me.Lbl105.Text = "255"
        Me.Lbl105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl00
        '
        Me.Lbl00.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Lbl00.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl00.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl00.ForeColor = System.Drawing.Color.White
        Me.Lbl00.Location = New System.Drawing.Point(729, 186)
        Me.Lbl00.Name = "Lbl00"
        Me.Lbl00.Size = New System.Drawing.Size(51, 20)
        Me.Lbl00.TabIndex = 263
        Me.Lbl00.Text = "0"
        Me.Lbl00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPagina
        '
        Me.BtnPagina.BackgroundImage = Global.Nova.My.Resources.Resources.Flecha_Derecha
        Me.BtnPagina.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPagina.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPagina.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPagina.Location = New System.Drawing.Point(736, 423)
        Me.BtnPagina.Name = "BtnPagina"
        Me.BtnPagina.Size = New System.Drawing.Size(44, 23)
        Me.BtnPagina.TabIndex = 264
        Me.BtnPagina.UseVisualStyleBackColor = True
        '
        'FrmSupervisor
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.BtnPagina)
        Me.Controls.Add(Me.Lbl00)
        Me.Controls.Add(Me.Lbl132)
        Me.Controls.Add(Me.Lbl124)
        Me.Controls.Add(Me.Lbl116)
        Me.Controls.Add(Me.Lbl108)
        Me.Controls.Add(Me.Lbl131)
        Me.Controls.Add(Me.Lbl123)
        Me.Controls.Add(Me.Lbl115)
        Me.Controls.Add(Me.Lbl107)
        Me.Controls.Add(Me.Lbl130)
        Me.Controls.Add(Me.Lbl122)
        Me.Controls.Add(Me.Lbl114)
        Me.Controls.Add(Me.Lbl106)
        Me.Controls.Add(Me.Lbl129)
        Me.Controls.Add(Me.Lbl121)
        Me.Controls.Add(Me.Lbl113)
        Me.Controls.Add(Me.Lbl105)
        Me.Controls.Add(Me.Lbl128)
        Me.Controls.Add(Me.Lbl120)
        Me.Controls.Add(Me.Lbl112)
        Me.Controls.Add(Me.Lbl104)
        Me.Controls.Add(Me.Lbl127)
        Me.Controls.Add(Me.Lbl119)
        Me.Controls.Add(Me.Lbl111)
        Me.Controls.Add(Me.Lbl103)
        Me.Controls.Add(Me.Lbl126)
        Me.Controls.Add(Me.Lbl118)
        Me.Controls.Add(Me.Lbl110)
        Me.Controls.Add(Me.Lbl102)
        Me.Controls.Add(Me.Lbl125)
        Me.Controls.Add(Me.Lbl117)
        Me.Controls.Add(Me.Lbl109)
        Me.Controls.Add(Me.Lbl101)
        Me.Controls.Add(Me.CKB0)
        Me.Controls.Add(Me.CKB1)
        Me.Controls.Add(Me.CKB2)
        Me.Controls.Add(Me.CKB3)
        Me.Controls.Add(Me.CKB4)
        Me.Controls.Add(Me.CKB5)
        Me.Controls.Add(Me.CKB6)
        Me.Controls.Add(Me.CKB7)
        Me.Controls.Add(Me.MTB88)
        Me.Controls.Add(Me.MTB87)
        Me.Controls.Add(Me.MTB86)
        Me.Controls.Add(Me.MTB85)
        Me.Controls.Add(Me.MTB84)
        Me.Controls.Add(Me.MTB83)
        Me.Controls.Add(Me.MTB82)
        Me.Controls.Add(Me.MTB81)
        Me.Controls.Add(Me.MTB80)
        Me.Controls.Add(Me.MTB79)
        Me.Controls.Add(Me.MTB78)
        Me.Controls.Add(Me.MTB77)
        Me.Controls.Add(Me.MTB76)
        Me.Controls.Add(Me.MTB75)
        Me.Controls.Add(Me.MTB74)
        Me.Controls.Add(Me.MTB73)
        Me.Controls.Add(Me.MTB72)
        Me.Controls.Add(Me.MTB71)
        Me.Controls.Add(Me.MTB70)
        Me.Controls.Add(Me.MTB69)
        Me.Controls.Add(Me.MTB68)
        Me.Controls.Add(Me.Lbl88)
        Me.Controls.Add(Me.Lbl87)
        Me.Controls.Add(Me.Lbl86)
        Me.Controls.Add(Me.Lbl85)
        Me.Controls.Add(Me.Lbl84)
        Me.Controls.Add(Me.Lbl83)
        Me.Controls.Add(Me.Lbl82)
        Me.Controls.Add(Me.Lbl81)
        Me.Controls.Add(Me.Lbl80)
        Me.Controls.Add(Me.Lbl79)
        Me.Controls.Add(Me.Lbl78)
        Me.Controls.Add(Me.Lbl77)
        Me.Controls.Add(Me.Lbl76)
        Me.Controls.Add(Me.Lbl75)
        Me.Controls.Add(Me.Lbl74)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Lbl73)
        Me.Controls.Add(Me.Lbl72)
        Me.Controls.Add(Me.Lbl71)
        Me.Controls.Add(Me.Lbl70)
        Me.Controls.Add(Me.Lbl69)
        Me.Controls.Add(Me.Lbl68)
        Me.Controls.Add(Me.MTB67)
        Me.Controls.Add(Me.Lbl67)
        Me.Controls.Add(Me.MTB66)
        Me.Controls.Add(Me.MTB65)
        Me.Controls.Add(Me.MTB64)
        Me.Controls.Add(Me.MTB63)
        Me.Controls.Add(Me.MTB62)
        Me.Controls.Add(Me.MTB61)
        Me.Controls.Add(Me.MTB60)
        Me.Controls.Add(Me.MTB59)
        Me.Controls.Add(Me.MTB58)
        Me.Controls.Add(Me.MTB57)
        Me.Controls.Add(Me.MTB56)
        Me.Controls.Add(Me.MTB55)
        Me.Controls.Add(Me.MTB54)
        Me.Controls.Add(Me.MTB53)
        Me.Controls.Add(Me.MTB52)
        Me.Controls.Add(Me.MTB51)
        Me.Controls.Add(Me.MTB50)
        Me.Controls.Add(Me.MTB49)
        Me.Controls.Add(Me.MTB48)
        Me.Controls.Add(Me.MTB47)
        Me.Controls.Add(Me.MTB46)
        Me.Controls.Add(Me.Lbl66)
        Me.Controls.Add(Me.Lbl65)
        Me.Controls.Add(Me.Lbl64)
        Me.Controls.Add(Me.Lbl63)
        Me.Controls.Add(Me.Lbl62)
        Me.Controls.Add(Me.Lbl61)
        Me.Controls.Add(Me.Lbl60)
        Me.Controls.Add(Me.Lbl59)
        Me.Controls.Add(Me.Lbl58)
        Me.Controls.Add(Me.Lbl57)
        Me.Controls.Add(Me.Lbl56)
        Me.Controls.Add(Me.Lbl55)
        Me.Controls.Add(Me.Lbl54)
        Me.Controls.Add(Me.Lbl53)
        Me.Controls.Add(Me.Lbl52)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Lbl51)
        Me.Controls.Add(Me.Lbl50)
        Me.Controls.Add(Me.Lbl49)
        Me.Controls.Add(Me.Lbl48)
        Me.Controls.Add(Me.Lbl47)
        Me.Controls.Add(Me.Lbl46)
        Me.Controls.Add(Me.MTB45)
        Me.Controls.Add(Me.Lbl45)
        Me.Controls.Add(Me.MTB44)
        Me.Controls.Add(Me.MTB43)
        Me.Controls.Add(Me.MTB42)
        Me.Controls.Add(Me.MTB41)
        Me.Controls.Add(Me.MTB40)
        Me.Controls.Add(Me.MTB39)
        Me.Controls.Add(Me.MTB38)
        Me.Controls.Add(Me.MTB37)
        Me.Controls.Add(Me.MTB36)
        Me.Controls.Add(Me.MTB35)
        Me.Controls.Add(Me.MTB34)
        Me.Controls.Add(Me.MTB33)
        Me.Controls.Add(Me.MTB32)
        Me.Controls.Add(Me.MTB31)
        Me.Controls.Add(Me.MTB30)
        Me.Controls.Add(Me.MTB29)
        Me.Controls.Add(Me.MTB28)
        Me.Controls.Add(Me.MTB27)
        Me.Controls.Add(Me.MTB26)
        Me.Controls.Add(Me.MTB25)
        Me.Controls.Add(Me.MTB24)
        Me.Controls.Add(Me.Lbl44)
        Me.Controls.Add(Me.Lbl43)
        Me.Controls.Add(Me.Lbl42)
        Me.Controls.Add(Me.Lbl41)
        Me.Controls.Add(Me.Lbl40)
        Me.Controls.Add(Me.Lbl39)
        Me.Controls.Add(Me.Lbl38)
        Me.Controls.Add(Me.Lbl37)
        Me.Controls.Add(Me.Lbl36)
        Me.Controls.Add(Me.Lbl35)
        Me.Controls.Add(Me.Lbl34)
        Me.Controls.Add(Me.Lbl33)
        Me.Controls.Add(Me.Lbl32)
        Me.Controls.Add(Me.Lbl31)
        Me.Controls.Add(Me.Lbl30)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Lbl29)
        Me.Controls.Add(Me.Lbl28)
        Me.Controls.Add(Me.Lbl27)
        Me.Controls.Add(Me.Lbl26)
        Me.Controls.Add(Me.Lbl25)
        Me.Controls.Add(Me.Lbl24)
        Me.Controls.Add(Me.MTB23)
        Me.Controls.Add(Me.Lbl23)
        Me.Controls.Add(Me.MTB22)
        Me.Controls.Add(Me.MTB21)
        Me.Controls.Add(Me.MTB20)
        Me.Controls.Add(Me.MTB19)
        Me.Controls.Add(Me.MTB18)
        Me.Controls.Add(Me.MTB17)
        Me.Controls.Add(Me.MTB16)
        Me.Controls.Add(Me.MTB15)
        Me.Controls.Add(Me.MTB14)
        Me.Controls.Add(Me.MTB13)
        Me.Controls.Add(Me.MTB12)
        Me.Controls.Add(Me.MTB11)
        Me.Controls.Add(Me.MTB10)
        Me.Controls.Add(Me.MTB09)
        Me.Controls.Add(Me.MTB08)
        Me.Controls.Add(Me.MTB07)
        Me.Controls.Add(Me.MTB06)
        Me.Controls.Add(Me.MTB05)
        Me.Controls.Add(Me.MTB04)
        Me.Controls.Add(Me.MTB03)
        Me.Controls.Add(Me.MTB02)
        Me.Controls.Add(Me.Lbl22)
        Me.Controls.Add(Me.Lbl21)
        Me.Controls.Add(Me.Lbl20)
        Me.Controls.Add(Me.Lbl19)
        Me.Controls.Add(Me.Lbl18)
        Me.Controls.Add(Me.Lbl17)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GrBTecla)
        Me.Controls.Add(Me.Lbl16)
        Me.Controls.Add(Me.Lbl15)
        Me.Controls.Add(Me.Lbl14)
        Me.Controls.Add(Me.Lbl13)
        Me.Controls.Add(Me.Lbl12)
        Me.Controls.Add(Me.Lbl11)
        Me.Controls.Add(Me.Lbl10)
        Me.Controls.Add(Me.Lbl09)
        Me.Controls.Add(Me.Lbl08)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Lbl07)
        Me.Controls.Add(Me.Lbl06)
        Me.Controls.Add(Me.Lbl05)
        Me.Controls.Add(Me.Lbl04)
        Me.Controls.Add(Me.Lbl03)
        Me.Controls.Add(Me.Lbl02)
        Me.Controls.Add(Me.MTB01)
        Me.Controls.Add(Me.Lbl01)
        Me.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FrmSupervisor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Supervisor"
        Me.GrBTecla.ResumeLayout(False)
        CType(Me.PBGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBNafta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPMostrar.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
