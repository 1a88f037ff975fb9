<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrincipal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrincipal))
        Me.BtnConfiguracion = New System.Windows.Forms.Button()
        Me.BtnDiagnostico = New System.Windows.Forms.Button()
        Me.BtnConectar = New System.Windows.Forms.Button()
        Me.BtnGuardar = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnCargar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblConfiguracion = New System.Windows.Forms.Label()
        Me.LblFirmware = New System.Windows.Forms.Label()
        Me.LblCom = New System.Windows.Forms.Label()
        Me.PctPrincipal = New System.Windows.Forms.PictureBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.LblSoftware = New System.Windows.Forms.Label()
        Me.TLPPrincipal = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPBotones = New System.Windows.Forms.TableLayoutPanel()
        Me.TLPCentral = New System.Windows.Forms.TableLayoutPanel()
        Me.PctBandera = New System.Windows.Forms.PictureBox()
        CType(Me.PctPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLPPrincipal.SuspendLayout()
        Me.TLPBotones.SuspendLayout()
        Me.TLPCentral.SuspendLayout()
        CType(Me.PctBandera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnConfiguracion
        '
        Me.BtnConfiguracion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnConfiguracion.BackColor = System.Drawing.Color.Black
        Me.BtnConfiguracion.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnConfiguracion.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConfiguracion.Location = New System.Drawing.Point(5, 24)
        Me.BtnConfiguracion.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnConfiguracion.Name = "BtnConfiguracion"
        Me.BtnConfiguracion.Size = New System.Drawing.Size(155, 40)
        Me.BtnConfiguracion.TabIndex = 0
        Me.BtnConfiguracion.Text = "Configurar (X)"
        Me.BtnConfiguracion.UseVisualStyleBackColor = False
        '
        'BtnDiagnostico
        '
        Me.BtnDiagnostico.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnDiagnostico.BackColor = System.Drawing.Color.Black
        Me.BtnDiagnostico.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDiagnostico.Location = New System.Drawing.Point(5, 88)
        Me.BtnDiagnostico.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnDiagnostico.Name = "BtnDiagnostico"
        Me.BtnDiagnostico.Size = New System.Drawing.Size(155, 40)
        Me.BtnDiagnostico.TabIndex = 2
        Me.BtnDiagnostico.Text = "Diagnosticar (D)"
        Me.BtnDiagnostico.UseVisualStyleBackColor = False
        '
        'BtnConectar
        '
        Me.BtnConectar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnConectar.BackColor = System.Drawing.Color.Black
        Me.BtnConectar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnConectar.Location = New System.Drawing.Point(5, 152)
        Me.BtnConectar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnConectar.Name = "BtnConectar"
        Me.BtnConectar.Size = New System.Drawing.Size(155, 40)
        Me.BtnConectar.TabIndex = 3
        Me.BtnConectar.Text = "Conectar (C)"
        Me.BtnConectar.UseVisualStyleBackColor = False
        '
        'BtnGuardar
        '
        Me.BtnGuardar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnGuardar.BackColor = System.Drawing.Color.Black
        Me.BtnGuardar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGuardar.Location = New System.Drawing.Point(5, 216)
        Me.BtnGuardar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnGuardar.Name = "BtnGuardar"
        Me.BtnGuardar.Size = New System.Drawing.Size(155, 40)
        Me.BtnGuardar.TabIndex = 4
        Me.BtnGuardar.Text = "Guardar (R)"
        Me.BtnGuardar.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnGrabar.BackColor = System.Drawing.Color.Black
        Me.BtnGrabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGrabar.Location = New System.Drawing.Point(5, 344)
        Me.BtnGrabar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(155, 40)
        Me.BtnGrabar.TabIndex = 5
        Me.BtnGrabar.Text = "Grabar (W)"
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'BtnCargar
        '
        Me.BtnCargar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BtnCargar.BackColor = System.Drawing.Color.Black
        Me.BtnCargar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCargar.Location = New System.Drawing.Point(5, 280)
        Me.BtnCargar.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCargar.Name = "BtnCargar"
        Me.BtnCargar.Size = New System.Drawing.Size(155, 40)
        Me.BtnCargar.TabIndex = 6
        Me.BtnCargar.Text = "Cargar (L)"
        Me.BtnCargar.UseVisualStyleBackColor = False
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
        Me.BtnSalir.TabIndex = 7
        Me.BtnSalir.Text = "Salir (Esc)"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblConfiguracion
        '
        Me.LblConfiguracion.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LblConfiguracion.AutoEllipsis = True
        Me.LblConfiguracion.Cursor = System.Windows.Forms.Cursors.No
        Me.LblConfiguracion.Location = New System.Drawing.Point(12, 487)
        Me.LblConfiguracion.Name = "LblConfiguracion"
        Me.LblConfiguracion.Size = New System.Drawing.Size(760, 43)
        Me.LblConfiguracion.TabIndex = 8
        Me.LblConfiguracion.Text = "Archivo de configuración: "
        Me.LblConfiguracion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFirmware
        '
        Me.LblFirmware.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LblFirmware.Cursor = System.Windows.Forms.Cursors.No
        Me.LblFirmware.Location = New System.Drawing.Point(402, 536)
        Me.LblFirmware.Name = "LblFirmware"
        Me.LblFirmware.Size = New System.Drawing.Size(370, 21)
        Me.LblFirmware.TabIndex = 9
        Me.LblFirmware.Text = "Versión de firmware: "
        Me.LblFirmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCom
        '
        Me.LblCom.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LblCom.AutoEllipsis = True
        Me.LblCom.Cursor = System.Windows.Forms.Cursors.No
        Me.LblCom.Location = New System.Drawing.Point(12, 460)
        Me.LblCom.Name = "LblCom"
        Me.LblCom.Size = New System.Drawing.Size(760, 27)
        Me.LblCom.TabIndex = 10
        Me.LblCom.Text = "Equipo detectado en:"
        Me.LblCom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PctPrincipal
        '
        Me.PctPrincipal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PctPrincipal.BackgroundImage = My.Resources.Resources.Nova_4x3
        Me.PctPrincipal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PctPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PctPrincipal.Location = New System.Drawing.Point(82, 136)
        Me.PctPrincipal.Name = "PctPrincipal"
        Me.PctPrincipal.Size = New System.Drawing.Size(280, 205)
        Me.PctPrincipal.TabIndex = 11
        Me.PctPrincipal.TabStop = False
        '
        'SerialPort1
        '
        '
        'LblSoftware
        '
        Me.LblSoftware.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LblSoftware.Cursor = System.Windows.Forms.Cursors.No
        Me.LblSoftware.Location = New System.Drawing.Point(13, 536)
        Me.LblSoftware.Name = "LblSoftware"
        Me.LblSoftware.Size = New System.Drawing.Size(370, 21)
        Me.LblSoftware.TabIndex = 12
        Me.LblSoftware.Text = "Versión de software: "
        Me.LblSoftware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblSoftware.UseMnemonic = False
        '
        'TLPPrincipal
        '
        Me.TLPPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPPrincipal.ColumnCount = 3
        Me.TLPPrincipal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TLPPrincipal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPPrincipal.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TLPPrincipal.Controls.Add(Me.TLPBotones, 0, 0)
        Me.TLPPrincipal.Controls.Add(Me.TLPCentral, 1, 0)
        Me.TLPPrincipal.Controls.Add(Me.PctBandera, 2, 0)
        Me.TLPPrincipal.Location = New System.Drawing.Point(10, 10)
        Me.TLPPrincipal.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPPrincipal.Name = "TLPPrincipal"
        Me.TLPPrincipal.RowCount = 1
        Me.TLPPrincipal.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPPrincipal.Size = New System.Drawing.Size(775, 450)
        Me.TLPPrincipal.TabIndex = 13
        '
        'TLPBotones
        '
        Me.TLPBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TLPBotones.ColumnCount = 1
        Me.TLPBotones.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPBotones.Controls.Add(Me.BtnConfiguracion, 0, 0)
        Me.TLPBotones.Controls.Add(Me.BtnCargar, 0, 4)
        Me.TLPBotones.Controls.Add(Me.BtnDiagnostico, 0, 1)
        Me.TLPBotones.Controls.Add(Me.BtnConectar, 0, 2)
        Me.TLPBotones.Controls.Add(Me.BtnGuardar, 0, 3)
        Me.TLPBotones.Controls.Add(Me.BtnSalir, 0, 6)
        Me.TLPBotones.Controls.Add(Me.BtnGrabar, 0, 5)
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
        Me.TLPBotones.Size = New System.Drawing.Size(165, 450)
        Me.TLPBotones.TabIndex = 0
        '
        'TLPCentral
        '
        Me.TLPCentral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TLPCentral.ColumnCount = 1
        Me.TLPCentral.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPCentral.Controls.Add(Me.PctPrincipal, 0, 1)
        Me.TLPCentral.Location = New System.Drawing.Point(165, 0)
        Me.TLPCentral.Margin = New System.Windows.Forms.Padding(0)
        Me.TLPCentral.Name = "TLPCentral"
        Me.TLPCentral.RowCount = 3
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.55556!))
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.88889!))
        Me.TLPCentral.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.33333!))
        Me.TLPCentral.Size = New System.Drawing.Size(445, 450)
        Me.TLPCentral.TabIndex = 1
        '
        'PctBandera
        '
        Me.PctBandera.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PctBandera.BackgroundImage = My.Resources.Resources.Bandera_argentina
        Me.PctBandera.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PctBandera.Cursor = System.Windows.Forms.Cursors.No
        Me.PctBandera.Location = New System.Drawing.Point(655, 397)
        Me.PctBandera.Name = "PctBandera"
        Me.PctBandera.Size = New System.Drawing.Size(75, 50)
        Me.PctBandera.TabIndex = 2
        Me.PctBandera.TabStop = False
        '
        'FrmPrincipal
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TLPPrincipal)
        Me.Controls.Add(Me.LblSoftware)
        Me.Controls.Add(Me.LblCom)
        Me.Controls.Add(Me.LblFirmware)
        Me.Controls.Add(Me.LblConfiguracion)
        Me.Font = New System.Drawing.Font("DicotMedium", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FrmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nova-Pulsar"
        CType(Me.PctPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLPPrincipal.ResumeLayout(False)
        Me.TLPBotones.ResumeLayout(False)
        Me.TLPCentral.ResumeLayout(False)
        CType(Me.PctBandera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnConectar As System.Windows.Forms.Button
    Friend WithEvents BtnCargar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblConfiguracion As System.Windows.Forms.Label
    Friend WithEvents LblFirmware As System.Windows.Forms.Label
    Friend WithEvents PctPrincipal As System.Windows.Forms.PictureBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents LblSoftware As System.Windows.Forms.Label
    Friend WithEvents TLPPrincipal As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TLPBotones As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TLPCentral As System.Windows.Forms.TableLayoutPanel
    Public WithEvents LblCom As System.Windows.Forms.Label
    Public WithEvents BtnConfiguracion As System.Windows.Forms.Button
    Public WithEvents BtnDiagnostico As System.Windows.Forms.Button
    Public WithEvents BtnGuardar As System.Windows.Forms.Button
    Public WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents PctBandera As System.Windows.Forms.PictureBox

End Class
