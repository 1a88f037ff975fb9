Partial Class FrmMapa
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.Black
        Me.TextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox65.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.ForeColor = System.Drawing.Color.White
        Me.TextBox65.Location = New System.Drawing.Point(188, 148)
        Me.TextBox65.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox65.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox65.Multiline = True
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(22, 12)
        Me.TextBox65.TabIndex = 307
        Me.TextBox65.Text = "255"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox65.WordWrap = False
        '
        'TextBox66
        '
        Me.TextBox66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox66.BackColor = System.Drawing.Color.Black
        Me.TextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox66.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.Color.White
        Me.TextBox66.Location = New System.Drawing.Point(188, 176)
        Me.TextBox66.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox66.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox66.Multiline = True
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(22, 12)
        Me.TextBox66.TabIndex = 308
        Me.TextBox66.Text = "255"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox66.WordWrap = False
        '
        'TextBox67
        '
        Me.TextBox67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox67.BackColor = System.Drawing.Color.Black
        Me.TextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox67.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.White
        Me.TextBox67.Location = New System.Drawing.Point(188, 204)
        Me.TextBox67.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox67.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox67.Multiline = True
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(22, 12)
        Me.TextBox67.TabIndex = 309
        Me.TextBox67.Text = "255"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox67.WordWrap = False
        '
        'TextBox68
        '
        Me.TextBox68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox68.BackColor = System.Drawing.Color.Black
        Me.TextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox68.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.ForeColor = System.Drawing.Color.White
        Me.TextBox68.Location = New System.Drawing.Point(188, 232)
        Me.TextBox68.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox68.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox68.Multiline = True
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(22, 12)
        Me.TextBox68.TabIndex = 310
        Me.TextBox68.Text = "255"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox68.WordWrap = False
        '
        'TextBox69
        '
        Me.TextBox69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox69.BackColor = System.Drawing.Color.Black
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox69.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.White
        Me.TextBox69.Location = New System.Drawing.Point(188, 260)
        Me.TextBox69.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox69.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox69.Multiline = True
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(22, 12)
        Me.TextBox69.TabIndex = 311
        Me.TextBox69.Text = "255"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox69.WordWrap = False
        '
        'TextBox70
        '
        Me.TextBox70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox70.BackColor = System.Drawing.Color.Black
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox70.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.White
        Me.TextBox70.Location = New System.Drawing.Point(188, 288)
        Me.TextBox70.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox70.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox70.Multiline = True
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(22, 12)
        Me.TextBox70.TabIndex = 312
        Me.TextBox70.Text = "255"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox70.WordWrap = False
        '
        'TextBox71
        '
        Me.TextBox71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox71.BackColor = System.Drawing.Color.Black
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox71.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.White
        Me.TextBox71.Location = New System.Drawing.Point(218, 36)
        Me.TextBox71.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox71.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox71.Multiline = True
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(22, 12)
        Me.TextBox71.TabIndex = 313
        Me.TextBox71.Text = "255"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox71.WordWrap = False
        '
        'TextBox72
        '
        Me.TextBox72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox72.BackColor = System.Drawing.Color.Black
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox72.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.White
        Me.TextBox72.Location = New System.Drawing.Point(218, 64)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox72.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox72.Multiline = True
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(22, 12)
        Me.TextBox72.TabIndex = 314
        Me.TextBox72.Text = "255"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox72.WordWrap = False
        '
        'TextBox73
        '
        Me.TextBox73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox73.BackColor = System.Drawing.Color.Black
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox73.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.ForeColor = System.Drawing.Color.White
        Me.TextBox73.Location = New System.Drawing.Point(218, 92)
        Me.TextBox73.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox73.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox73.Multiline = True
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(22, 12)
        Me.TextBox73.TabIndex = 315
        Me.TextBox73.Text = "255"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox73.WordWrap = False
        '
        'TextBox74
        '
        Me.TextBox74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox74.BackColor = System.Drawing.Color.Black
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox74.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.ForeColor = System.Drawing.Color.White
        Me.TextBox74.Location = New System.Drawing.Point(218, 120)
        Me.TextBox74.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox74.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox74.Multiline = True
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(22, 12)
        Me.TextBox74.TabIndex = 316
        Me.TextBox74.Text = "255"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox74.WordWrap = False
        '
        'TextBox75
        '
        Me.TextBox75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox75.BackColor = System.Drawing.Color.Black
        Me.TextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox75.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.ForeColor = System.Drawing.Color.White
        Me.TextBox75.Location = New System.Drawing.Point(218, 148)
        Me.TextBox75.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox75.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox75.Multiline = True
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(22, 12)
        Me.TextBox75.TabIndex = 317
        Me.TextBox75.Text = "255"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox75.WordWrap = False
        '
        'TextBox76
        '
        Me.TextBox76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox76.BackColor = System.Drawing.Color.Black
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox76.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.ForeColor = System.Drawing.Color.White
        Me.TextBox76.Location = New System.Drawing.Point(218, 176)
        Me.TextBox76.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox76.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox76.Multiline = True
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(22, 12)
        Me.TextBox76.TabIndex = 318
        Me.TextBox76.Text = "255"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox76.WordWrap = False
        '
        'TextBox77
        '
        Me.TextBox77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox77.BackColor = System.Drawing.Color.Black
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox77.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.ForeColor = System.Drawing.Color.White
        Me.TextBox77.Location = New System.Drawing.Point(218, 204)
        Me.TextBox77.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox77.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(22, 12)
        Me.TextBox77.TabIndex = 319
        Me.TextBox77.Text = "255"
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox77.WordWrap = False
        '
        'TextBox78
        '
        Me.TextBox78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox78.BackColor = System.Drawing.Color.Black
        Me.TextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox78.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.ForeColor = System.Drawing.Color.White
        Me.TextBox78.Location = New System.Drawing.Point(218, 232)
        Me.TextBox78.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox78.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox78.Multiline = True
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(22, 12)
        Me.TextBox78.TabIndex = 320
        Me.TextBox78.Text = "255"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox78.WordWrap = False
        '
        'TextBox79
        '
        Me.TextBox79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox79.BackColor = System.Drawing.Color.Black
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox79.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.ForeColor = System.Drawing.Color.White
        Me.TextBox79.Location = New System.Drawing.Point(218, 260)
        Me.TextBox79.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox79.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(22, 12)
        Me.TextBox79.TabIndex = 321
        Me.TextBox79.Text = "255"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox79.WordWrap = False
        '
        'TextBox80
        '
        Me.TextBox80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox80.BackColor = System.Drawing.Color.Black
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox80.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.ForeColor = System.Drawing.Color.White
        Me.TextBox80.Location = New System.Drawing.Point(218, 288)
        Me.TextBox80.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox80.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(22, 12)
        Me.TextBox80.TabIndex = 322
        Me.TextBox80.Text = "255"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox80.WordWrap = False
        '
        'TextBox81
        '
        Me.TextBox81.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox81.BackColor = System.Drawing.Color.Black
        Me.TextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox81.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.ForeColor = System.Drawing.Color.White
        Me.TextBox81.Location = New System.Drawing.Point(248, 36)
        Me.TextBox81.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox81.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox81.Multiline = True
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(22, 12)
        Me.TextBox81.TabIndex = 323
        Me.TextBox81.Text = "255"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox81.WordWrap = False
        '
        'TextBox82
        '
        Me.TextBox82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox82.BackColor = System.Drawing.Color.Black
        Me.TextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox82.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.ForeColor = System.Drawing.Color.White
        Me.TextBox82.Location = New System.Drawing.Point(248, 64)
        Me.TextBox82.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox82.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox82.Multiline = True
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(22, 12)
        Me.TextBox82.TabIndex = 324
        Me.TextBox82.Text = "255"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox82.WordWrap = False
        '
        'TextBox83
        '
        Me.TextBox83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox83.BackColor = System.Drawing.Color.Black
        Me.TextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox83.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.ForeColor = System.Drawing.Color.White
        Me.TextBox83.Location = New System.Drawing.Point(248, 92)
        Me.TextBox83.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox83.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox83.Multiline = True
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(22, 12)
        Me.TextBox83.TabIndex = 325
        Me.TextBox83.Text = "255"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox83.WordWrap = False
        '
        'TextBox84
        '
        Me.TextBox84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox84.BackColor = System.Drawing.Color.Black
        Me.TextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox84.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.ForeColor = System.Drawing.Color.White
        Me.TextBox84.Location = New System.Drawing.Point(248, 120)
        Me.TextBox84.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox84.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox84.Multiline = True
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(22, 12)
        Me.TextBox84.TabIndex = 326
        Me.TextBox84.Text = "255"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox84.WordWrap = False
        '
        'TextBox85
        '
        Me.TextBox85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox85.BackColor = System.Drawing.Color.Black
        Me.TextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox85.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.ForeColor = System.Drawing.Color.White
        Me.TextBox85.Location = New System.Drawing.Point(248, 148)
        Me.TextBox85.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox85.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox85.Multiline = True
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(22, 12)
        Me.TextBox85.TabIndex = 327
        Me.TextBox85.Text = "255"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox85.WordWrap = False
        '
        'TextBox86
        '
        Me.TextBox86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox86.BackColor = System.Drawing.Color.Black
        Me.TextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox86.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.ForeColor = System.Drawing.Color.White
        Me.TextBox86.Location = New System.Drawing.Point(248, 176)
        Me.TextBox86.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox86.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox86.Multiline = True
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(22, 12)
        Me.TextBox86.TabIndex = 328
        Me.TextBox86.Text = "255"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox86.WordWrap = False
        '
        'TextBox87
        '
        Me.TextBox87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox87.BackColor = System.Drawing.Color.Black
        Me.TextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox87.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.ForeColor = System.Drawing.Color.White
        Me.TextBox87.Location = New System.Drawing.Point(248, 204)
        Me.TextBox87.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox87.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox87.Multiline = True
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(22, 12)
        Me.TextBox87.TabIndex = 329
        Me.TextBox87.Text = "255"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox87.WordWrap = False
        '
        'TextBox88
        '
        Me.TextBox88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox88.BackColor = System.Drawing.Color.Black
        Me.TextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox88.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.ForeColor = System.Drawing.Color.White
        Me.TextBox88.Location = New System.Drawing.Point(248, 232)
        Me.TextBox88.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox88.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox88.Multiline = True
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(22, 12)
        Me.TextBox88.TabIndex = 330
        Me.TextBox88.Text = "255"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox88.WordWrap = False
        '
        'TextBox89
        '
        Me.TextBox89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox89.BackColor = System.Drawing.Color.Black
        Me.TextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox89.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.ForeColor = System.Drawing.Color.White
        Me.TextBox89.Location = New System.Drawing.Point(248, 260)
        Me.TextBox89.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox89.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox89.Multiline = True
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(22, 12)
        Me.TextBox89.TabIndex = 331
        Me.TextBox89.Text = "255"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox89.WordWrap = False
        '
        'TextBox90
        '
        Me.TextBox90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox90.BackColor = System.Drawing.Color.Black
        Me.TextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox90.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.ForeColor = System.Drawing.Color.White
        Me.TextBox90.Location = New System.Drawing.Point(248, 288)
        Me.TextBox90.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox90.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox90.Multiline = True
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(22, 12)
        Me.TextBox90.TabIndex = 332
        Me.TextBox90.Text = "255"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox90.WordWrap = False
        '
        'TextBox91
        '
        Me.TextBox91.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox91.BackColor = System.Drawing.Color.Black
        Me.TextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox91.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.ForeColor = System.Drawing.Color.White
        Me.TextBox91.Location = New System.Drawing.Point(278, 36)
        Me.TextBox91.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox91.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox91.Multiline = True
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(22, 12)
        Me.TextBox91.TabIndex = 333
        Me.TextBox91.Text = "255"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox91.WordWrap = False
        '
        'TextBox92
        '
        Me.TextBox92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox92.BackColor = System.Drawing.Color.Black
        Me.TextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox92.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.ForeColor = System.Drawing.Color.White
        Me.TextBox92.Location = New System.Drawing.Point(278, 64)
        Me.TextBox92.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox92.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox92.Multiline = True
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(22, 12)
        Me.TextBox92.TabIndex = 334
        Me.TextBox92.Text = "255"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox92.WordWrap = False
        '
        'TextBox93
        '
        Me.TextBox93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox93.BackColor = System.Drawing.Color.Black
        Me.TextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox93.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.ForeColor = System.Drawing.Color.White
        Me.TextBox93.Location = New System.Drawing.Point(278, 92)
        Me.TextBox93.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox93.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox93.Multiline = True
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(22, 12)
        Me.TextBox93.TabIndex = 335
        Me.TextBox93.Text = "255"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox93.WordWrap = False
        '
        'TextBox94
        '
        Me.TextBox94.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox94.BackColor = System.Drawing.Color.Black
        Me.TextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox94.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.ForeColor = System.Drawing.Color.White
        Me.TextBox94.Location = New System.Drawing.Point(278, 120)
        Me.TextBox94.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox94.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox94.Multiline = True
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(22, 12)
        Me.TextBox94.TabIndex = 336
        Me.TextBox94.Text = "255"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox94.WordWrap = False
        '
        'TextBox95
        '
        Me.TextBox95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox95.BackColor = System.Drawing.Color.Black
        Me.TextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox95.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.ForeColor = System.Drawing.Color.White
        Me.TextBox95.Location = New System.Drawing.Point(278, 148)
        Me.TextBox95.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox95.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox95.Multiline = True
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(22, 12)
        Me.TextBox95.TabIndex = 337
        Me.TextBox95.Text = "255"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox95.WordWrap = False
        '
        'TextBox96
        '
        Me.TextBox96.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox96.BackColor = System.Drawing.Color.Black
        Me.TextBox96.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox96.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.ForeColor = System.Drawing.Color.White
        Me.TextBox96.Location = New System.Drawing.Point(278, 176)
        Me.TextBox96.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox96.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox96.Multiline = True
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(22, 12)
        Me.TextBox96.TabIndex = 338
        Me.TextBox96.Text = "255"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox96.WordWrap = False
        '
        'TextBox97
        '
        Me.TextBox97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox97.BackColor = System.Drawing.Color.Black
        Me.TextBox97.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox97.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.ForeColor = System.Drawing.Color.White
        Me.TextBox97.Location = New System.Drawing.Point(278, 204)
        Me.TextBox97.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox97.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox97.Multiline = True
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(22, 12)
        Me.TextBox97.TabIndex = 339
        Me.TextBox97.Text = "255"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox97.WordWrap = False
        '
        'TextBox98
        '
        Me.TextBox98.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox98.BackColor = System.Drawing.Color.Black
        Me.TextBox98.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox98.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.ForeColor = System.Drawing.Color.White
        Me.TextBox98.Location = New System.Drawing.Point(278, 232)
        Me.TextBox98.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox98.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox98.Multiline = True
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(22, 12)
        Me.TextBox98.TabIndex = 340
        Me.TextBox98.Text = "255"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox98.WordWrap = False
        '
        'TextBox99
        '
        Me.TextBox99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox99.BackColor = System.Drawing.Color.Black
        Me.TextBox99.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox99.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.ForeColor = System.Drawing.Color.White
        Me.TextBox99.Location = New System.Drawing.Point(278, 260)
        Me.TextBox99.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox99.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox99.Multiline = True
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(22, 12)
        Me.TextBox99.TabIndex = 341
        Me.TextBox99.Text = "255"
        Me.TextBox99.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox99.WordWrap = False
        '
        'TextBox100
        '
        Me.TextBox100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox100.BackColor = System.Drawing.Color.Black
        Me.TextBox100.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox100.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.ForeColor = System.Drawing.Color.White
        Me.TextBox100.Location = New System.Drawing.Point(278, 288)
        Me.TextBox100.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox100.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox100.Multiline = True
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(22, 12)
        Me.TextBox100.TabIndex = 342
        Me.TextBox100.Text = "255"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox100.WordWrap = False
        '
        'TextBox101
        '
        Me.TextBox101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox101.BackColor = System.Drawing.Color.Black
        Me.TextBox101.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox101.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.ForeColor = System.Drawing.Color.White
        Me.TextBox101.Location = New System.Drawing.Point(308, 36)
        Me.TextBox101.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox101.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox101.Multiline = True
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(22, 12)
        Me.TextBox101.TabIndex = 343
        Me.TextBox101.Text = "255"
        Me.TextBox101.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox101.WordWrap = False
        '
        'TextBox102
        '
        Me.TextBox102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox102.BackColor = System.Drawing.Color.Black
        Me.TextBox102.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox102.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.ForeColor = System.Drawing.Color.White
        Me.TextBox102.Location = New System.Drawing.Point(308, 64)
        Me.TextBox102.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox102.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox102.Multiline = True
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(22, 12)
        Me.TextBox102.TabIndex = 344
        Me.TextBox102.Text = "255"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox102.WordWrap = False
        '
        'TextBox103
        '
        Me.TextBox103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox103.BackColor = System.Drawing.Color.Black
        Me.TextBox103.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox103.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.ForeColor = System.Drawing.Color.White
        Me.TextBox103.Location = New System.Drawing.Point(308, 92)
        Me.TextBox103.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox103.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox103.Multiline = True
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(22, 12)
        Me.TextBox103.TabIndex = 345
        Me.TextBox103.Text = "255"
        Me.TextBox103.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox103.WordWrap = False
        '
        'TextBox104
        '
        Me.TextBox104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox104.BackColor = System.Drawing.Color.Black
        Me.TextBox104.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox104.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.ForeColor = System.Drawing.Color.White
        Me.TextBox104.Location = New System.Drawing.Point(308, 120)
        Me.TextBox104.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox104.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox104.Multiline = True
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(22, 12)
        Me.TextBox104.TabIndex = 346
        Me.TextBox104.Text = "255"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox104.WordWrap = False
        '
        'TextBox105
        '
        Me.TextBox105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox105.BackColor = System.Drawing.Color.Black
        Me.TextBox105.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox105.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.ForeColor = System.Drawing.Color.White
        Me.TextBox105.Location = New System.Drawing.Point(308, 148)
        Me.TextBox105.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox105.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox105.Multiline = True
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(22, 12)
        Me.TextBox105.TabIndex = 347
        Me.TextBox105.Text = "255"
        Me.TextBox105.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox105.WordWrap = False
        '
        'TextBox106
        '
        Me.TextBox106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox106.BackColor = System.Drawing.Color.Black
        Me.TextBox106.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox106.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.ForeColor = System.Drawing.Color.White
        Me.TextBox106.Location = New System.Drawing.Point(308, 176)
        Me.TextBox106.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox106.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox106.Multiline = True
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(22, 12)
        Me.TextBox106.TabIndex = 348
        Me.TextBox106.Text = "255"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox106.WordWrap = False
        '
        'TextBox107
        '
        Me.TextBox107.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox107.BackColor = System.Drawing.Color.Black
        Me.TextBox107.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox107.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.ForeColor = System.Drawing.Color.White
        Me.TextBox107.Location = New System.Drawing.Point(308, 204)
        Me.TextBox107.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox107.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox107.Multiline = True
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(22, 12)
        Me.TextBox107.TabIndex = 349
        Me.TextBox107.Text = "255"
        Me.TextBox107.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox107.WordWrap = False
        '
        'TextBox108
        '
        Me.TextBox108.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox108.BackColor = System.Drawing.Color.Black
        Me.TextBox108.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox108.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.ForeColor = System.Drawing.Color.White
        Me.TextBox108.Location = New System.Drawing.Point(308, 232)
        Me.TextBox108.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox108.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox108.Multiline = True
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(22, 12)
        Me.TextBox108.TabIndex = 350
        Me.TextBox108.Text = "255"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox108.WordWrap = False
        '
        'TextBox109
        '
        Me.TextBox109.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox109.BackColor = System.Drawing.Color.Black
        Me.TextBox109.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox109.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.ForeColor = System.Drawing.Color.White
        Me.TextBox109.Location = New System.Drawing.Point(308, 260)
        Me.TextBox109.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox109.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox109.Multiline = True
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(22, 12)
        Me.TextBox109.TabIndex = 351
        Me.TextBox109.Text = "255"
        Me.TextBox109.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox109.WordWrap = False
        '
        'TextBox110
        '
        Me.TextBox110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox110.BackColor = System.Drawing.Color.Black
        Me.TextBox110.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox110.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.ForeColor = System.Drawing.Color.White
        Me.TextBox110.Location = New System.Drawing.Point(308, 288)
        Me.TextBox110.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox110.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox110.Multiline = True
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(22, 12)
        Me.TextBox110.TabIndex = 352
        Me.TextBox110.Text = "255"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox110.WordWrap = False
        '
        'TextBox111
        '
        Me.TextBox111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox111.BackColor = System.Drawing.Color.Black
        Me.TextBox111.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox111.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.ForeColor = System.Drawing.Color.White
        Me.TextBox111.Location = New System.Drawing.Point(338, 36)
        Me.TextBox111.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox111.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox111.Multiline = True
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(22, 12)
        Me.TextBox111.TabIndex = 353
        Me.TextBox111.Text = "255"
        Me.TextBox111.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox111.WordWrap = False
        '
        'TextBox112
        '
        Me.TextBox112.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox112.BackColor = System.Drawing.Color.Black
        Me.TextBox112.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox112.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.ForeColor = System.Drawing.Color.White
        Me.TextBox112.Location = New System.Drawing.Point(338, 64)
        Me.TextBox112.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox112.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox112.Multiline = True
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(22, 12)
        Me.TextBox112.TabIndex = 354
        Me.TextBox112.Text = "255"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox112.WordWrap = False
        '
        'TextBox113
        '
        Me.TextBox113.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox113.BackColor = System.Drawing.Color.Black
        Me.TextBox113.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox113.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.ForeColor = System.Drawing.Color.White
        Me.TextBox113.Location = New System.Drawing.Point(338, 92)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox113.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox113.Multiline = True
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(22, 12)
        Me.TextBox113.TabIndex = 355
        Me.TextBox113.Text = "255"
        Me.TextBox113.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox113.WordWrap = False
        '
        'TextBox114
        '
        Me.TextBox114.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox114.BackColor = System.Drawing.Color.Black
        Me.TextBox114.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox114.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.ForeColor = System.Drawing.Color.White
        Me.TextBox114.Location = New System.Drawing.Point(338, 120)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox114.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox114.Multiline = True
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(22, 12)
        Me.TextBox114.TabIndex = 356
        Me.TextBox114.Text = "255"
        Me.TextBox114.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox114.WordWrap = False
        '
        'TextBox115
        '
        Me.TextBox115.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox115.BackColor = System.Drawing.Color.Black
        Me.TextBox115.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox115.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.ForeColor = System.Drawing.Color.White
        Me.TextBox115.Location = New System.Drawing.Point(338, 148)
        Me.TextBox115.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox115.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox115.Multiline = True
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(22, 12)
        Me.TextBox115.TabIndex = 357
        Me.TextBox115.Text = "255"
        Me.TextBox115.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox115.WordWrap = False
        '
        'TextBox116
        '
        Me.TextBox116.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox116.BackColor = System.Drawing.Color.Black
        Me.TextBox116.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox116.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.ForeColor = System.Drawing.Color.White
        Me.TextBox116.Location = New System.Drawing.Point(338, 176)
        Me.TextBox116.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox116.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox116.Multiline = True
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(22, 12)
        Me.TextBox116.TabIndex = 358
        Me.TextBox116.Text = "255"
        Me.TextBox116.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox116.WordWrap = False
        '
        'TextBox117
        '
        Me.TextBox117.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox117.BackColor = System.Drawing.Color.Black
        Me.TextBox117.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox117.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.ForeColor = System.Drawing.Color.White
        Me.TextBox117.Location = New System.Drawing.Point(338, 204)
        Me.TextBox117.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox117.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox117.Multiline = True
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(22, 12)
        Me.TextBox117.TabIndex = 359
        Me.TextBox117.Text = "255"
        Me.TextBox117.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox117.WordWrap = False
        '
        'TextBox118
        '
        Me.TextBox118.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox118.BackColor = System.Drawing.Color.Black
        Me.TextBox118.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox118.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.ForeColor = System.Drawing.Color.White
        Me.TextBox118.Location = New System.Drawing.Point(338, 232)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox118.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox118.Multiline = True
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(22, 12)
        Me.TextBox118.TabIndex = 360
        Me.TextBox118.Text = "255"
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox118.WordWrap = False
        '
        'TextBox119
        '
        Me.TextBox119.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox119.BackColor = System.Drawing.Color.Black
        Me.TextBox119.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox119.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox119.ForeColor = System.Drawing.Color.White
        Me.TextBox119.Location = New System.Drawing.Point(338, 260)
        Me.TextBox119.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox119.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox119.Multiline = True
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(22, 12)
        Me.TextBox119.TabIndex = 361
        Me.TextBox119.Text = "255"
        Me.TextBox119.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox119.WordWrap = False
        '
        'TextBox120
        '
        Me.TextBox120.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox120.BackColor = System.Drawing.Color.Black
        Me.TextBox120.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox120.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox120.ForeColor = System.Drawing.Color.White
        Me.TextBox120.Location = New System.Drawing.Point(338, 288)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox120.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox120.Multiline = True
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(22, 12)
        Me.TextBox120.TabIndex = 362
        Me.TextBox120.Text = "255"
        Me.TextBox120.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox120.WordWrap = False
        '
        'TextBox121
        '
        Me.TextBox121.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox121.BackColor = System.Drawing.Color.Black
        Me.TextBox121.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox121.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox121.ForeColor = System.Drawing.Color.White
        Me.TextBox121.Location = New System.Drawing.Point(368, 36)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox121.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox121.Multiline = True
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(22, 12)
        Me.TextBox121.TabIndex = 363
        Me.TextBox121.Text = "255"
        Me.TextBox121.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox121.WordWrap = False
        '
        'TextBox122
        '
        Me.TextBox122.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox122.BackColor = System.Drawing.Color.Black
        Me.TextBox122.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox122.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox122.ForeColor = System.Drawing.Color.White
        Me.TextBox122.Location = New System.Drawing.Point(368, 64)
        Me.TextBox122.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox122.MaximumSize = New System.Drawing.Size(22, 15)
        Me.TextBox122.Multiline = True
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(22, 12)
        Me.TextBox122.TabIndex = 364
        Me.TextBox122.Text = "255"
        Me.TextBox122.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox122.WordWrap = False
        '
        'TextBox123
        '
        Me.TextBox123.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox123.BackColor = System.Drawing.Color.Black
        Me.TextBox123.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox123.Font = New System.Drawing.Font("DicotMedium", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox123.ForeColor = System.Drawing.Color.White
        Me.TextBox123.Location = New System.Drawing.Point(368, 92)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox123.MaximumSize = New System.Drawing.Size(22, 15)
    End Sub

End Class
