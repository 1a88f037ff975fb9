Partial Class FrmMapa
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMapa))
        Me.PnlBaseLambda2.BackgroundImage = My.Resources.Barra_Lambda
        Me.PnlBaseLambda2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBaseLambda2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel3.SetColumnSpan(Me.PnlBaseLambda2, 2)
        Me.PnlBaseLambda2.Controls.Add(Me.PnlLambda2)
        Me.PnlBaseLambda2.Location = New System.Drawing.Point(3, 35)
        Me.PnlBaseLambda2.Name = "PnlBaseLambda2"
        Me.PnlBaseLambda2.Size = New System.Drawing.Size(146, 26)
        Me.PnlBaseLambda2.TabIndex = 511
        Me.PnlLambda2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlLambda2.Location = New System.Drawing.Point(52, 0)
        Me.PnlLambda2.Name = "PnlLambda2"
        Me.PnlLambda2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlLambda2.Size = New System.Drawing.Size(90, 22)
        Me.PnlLambda2.TabIndex = 510
        Me.LblLambda2GN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblLambda2GN.AutoSize = True
        Me.LblLambda2GN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda2GN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda2GN.Location = New System.Drawing.Point(0, 10)
        Me.LblLambda2GN.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.LblLambda2GN.Name = "LblLambda2GN"
        Me.LblLambda2GN.Size = New System.Drawing.Size(98, 17)
        Me.LblLambda2GN.TabIndex = 18
        Me.LblLambda2GN.Text = "Lambda 2 [V]"
        Me.LblLambda2GN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblLambda2GV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLambda2GV.BackColor = System.Drawing.Color.Black
        Me.LblLambda2GV.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda2GV.ForeColor = System.Drawing.Color.White
        Me.LblLambda2GV.Location = New System.Drawing.Point(99, 0)
        Me.LblLambda2GV.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LblLambda2GV.Name = "LblLambda2GV"
        Me.LblLambda2GV.Size = New System.Drawing.Size(50, 32)
        Me.LblLambda2GV.TabIndex = 19
        Me.LblLambda2GV.Text = "0,00"
        Me.LblLambda2GV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TLPLambda1.ColumnCount = 2
        Me.TLPLambda1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.64417!))
        Me.TLPLambda1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.35583!))
        Me.TLPLambda1.Controls.Add(Me.PnlBaseLambda1, 0, 1)
        Me.TLPLambda1.Controls.Add(Me.LblLambda1GN, 0, 0)
        Me.TLPLambda1.Controls.Add(Me.LblLambda1GV, 1, 0)
        Me.TLPLambda1.Location = New System.Drawing.Point(0, 0)
        Me.TLPLambda1.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPLambda1.Name = "TLPLambda1"
        Me.TLPLambda1.RowCount = 2
        Me.TLPLambda1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPLambda1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TLPLambda1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPLambda1.Size = New System.Drawing.Size(152, 63)
        Me.TLPLambda1.TabIndex = 17
        Me.PnlBaseLambda1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PnlBaseLambda1.BackgroundImage = My.Resources.Barra_Lambda
        Me.PnlBaseLambda1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PnlBaseLambda1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TLPLambda1.SetColumnSpan(Me.PnlBaseLambda1, 2)
        Me.PnlBaseLambda1.Controls.Add(Me.PnlLambda1)
        Me.PnlBaseLambda1.Location = New System.Drawing.Point(3, 34)
        Me.PnlBaseLambda1.Name = "PnlBaseLambda1"
        Me.PnlBaseLambda1.Size = New System.Drawing.Size(146, 26)
        Me.PnlBaseLambda1.TabIndex = 511
        Me.PnlLambda1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PnlLambda1.Location = New System.Drawing.Point(52, 0)
        Me.PnlLambda1.Name = "PnlLambda1"
        Me.PnlLambda1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlLambda1.Size = New System.Drawing.Size(90, 22)
        Me.PnlLambda1.TabIndex = 510
        Me.LblLambda1GN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblLambda1GN.AutoSize = True
        Me.LblLambda1GN.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda1GN.ForeColor = System.Drawing.Color.DarkGray
        Me.LblLambda1GN.Location = New System.Drawing.Point(0, 9)
        Me.LblLambda1GN.Margin = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.LblLambda1GN.Name = "LblLambda1GN"
        Me.LblLambda1GN.Size = New System.Drawing.Size(98, 17)
        Me.LblLambda1GN.TabIndex = 18
        Me.LblLambda1GN.Text = "Lambda 1 [V]"
        Me.LblLambda1GN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblLambda1GV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblLambda1GV.BackColor = System.Drawing.Color.Black
        Me.LblLambda1GV.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLambda1GV.ForeColor = System.Drawing.Color.White
        Me.LblLambda1GV.Location = New System.Drawing.Point(99, 0)
        Me.LblLambda1GV.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LblLambda1GV.Name = "LblLambda1GV"
        Me.LblLambda1GV.Size = New System.Drawing.Size(50, 31)
        Me.LblLambda1GV.TabIndex = 19
        Me.LblLambda1GV.Text = "0,00"
        Me.LblLambda1GV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblGrpLambdas.AutoSize = True
        Me.LblGrpLambdas.ForeColor = System.Drawing.Color.BlueViolet
        Me.LblGrpLambdas.Location = New System.Drawing.Point(3, 7)
        Me.LblGrpLambdas.Margin = New System.Windows.Forms.Padding(0)
        Me.LblGrpLambdas.Name = "LblGrpLambdas"
        Me.LblGrpLambdas.Size = New System.Drawing.Size(87, 21)
        Me.LblGrpLambdas.TabIndex = 57
        Me.LblGrpLambdas.Text = "Lambdas"
        Me.LblGrpLambdas.Visible = False
        Me.BtnReset.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnReset.BackColor = System.Drawing.Color.Black
        Me.BtnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReset.Location = New System.Drawing.Point(5, 152)
        Me.BtnReset.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(155, 40)
        Me.BtnReset.TabIndex = 16
        Me.BtnReset.Text = "Reset (Z)"
        Me.BtnReset.UseVisualStyleBackColor = False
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
        Me.GroupBox7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.Timer1.Interval = 90
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.64417!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.35583!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Barra_Lambda
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(3, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(104, 74)
        Me.Panel1.TabIndex = 511
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Location = New System.Drawing.Point(79, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel2.Size = New System.Drawing.Size(90, 0)
        Me.Panel2.TabIndex = 510
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.Font = New System.Drawing.Font("DicotMedium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 9)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Lambda 1 [V]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(75, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 9)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "0,00"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TLPPagina)
        Me.Controls.Add(Me.TLPMostrar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GrBTecla)
        Me.Cursor = System.Windows.Forms.Cursors.No
        Me.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FrmMapa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mapa"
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
        Me.TLPMapa.ResumeLayout(False)
        Me.TLPMapa.PerformLayout()
        Me.TLPAjustes.ResumeLayout(False)
        Me.GrpAlta_Sensibilidad.ResumeLayout(False)
        Me.GrpAlta_Sensibilidad.PerformLayout()
        Me.GrpOpciones.ResumeLayout(False)
        Me.GrpOpciones.PerformLayout()
        Me.GrpRalenti_Corrector.ResumeLayout(False)
        Me.GrpRalenti_Corrector.PerformLayout()
        Me.TLPBotones.ResumeLayout(False)
        Me.GrpLambdas.ResumeLayout(False)
        Me.GrpLambdas.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.PnlBaseLambda2.ResumeLayout(False)
        Me.TLPLambda1.ResumeLayout(False)
        Me.TLPLambda1.PerformLayout()
        Me.PnlBaseLambda1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
