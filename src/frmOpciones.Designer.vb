<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpciones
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpciones))
        Me.cbRefranes = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbFrases = New System.Windows.Forms.CheckBox
        Me.cbCitas = New System.Windows.Forms.CheckBox
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.nNumeroRondas = New System.Windows.Forms.NumericUpDown
        Me.txtPuntosNecesariosVocal = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtPuntosResolverPanel = New System.Windows.Forms.TextBox
        Me.txtPanelResuelto = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cbSonido = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.nTiempoJugador = New System.Windows.Forms.NumericUpDown
        Me.GroupBox1.SuspendLayout()
        CType(Me.nNumeroRondas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nTiempoJugador, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbRefranes
        '
        Me.cbRefranes.AutoSize = True
        Me.cbRefranes.ForeColor = System.Drawing.Color.Green
        Me.cbRefranes.Location = New System.Drawing.Point(28, 32)
        Me.cbRefranes.Name = "cbRefranes"
        Me.cbRefranes.Size = New System.Drawing.Size(77, 17)
        Me.cbRefranes.TabIndex = 1
        Me.cbRefranes.Text = "Refranes"
        Me.cbRefranes.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbFrases)
        Me.GroupBox1.Controls.Add(Me.cbCitas)
        Me.GroupBox1.Controls.Add(Me.cbRefranes)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 67)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Paneles de:"
        '
        'cbFrases
        '
        Me.cbFrases.AutoSize = True
        Me.cbFrases.ForeColor = System.Drawing.Color.Green
        Me.cbFrases.Location = New System.Drawing.Point(229, 32)
        Me.cbFrases.Name = "cbFrases"
        Me.cbFrases.Size = New System.Drawing.Size(107, 17)
        Me.cbFrases.TabIndex = 3
        Me.cbFrases.Text = "Frases hechas"
        Me.cbFrases.UseVisualStyleBackColor = True
        '
        'cbCitas
        '
        Me.cbCitas.AutoSize = True
        Me.cbCitas.ForeColor = System.Drawing.Color.Green
        Me.cbCitas.Location = New System.Drawing.Point(114, 32)
        Me.cbCitas.Name = "cbCitas"
        Me.cbCitas.Size = New System.Drawing.Size(109, 17)
        Me.cbCitas.TabIndex = 2
        Me.cbCitas.Text = "Citas literarias"
        Me.cbCitas.UseVisualStyleBackColor = True
        '
        'btnCerrar
        '
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCerrar.Location = New System.Drawing.Point(83, 342)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(73, 55)
        Me.btnCerrar.TabIndex = 16
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAceptar.Location = New System.Drawing.Point(207, 342)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(73, 55)
        Me.btnAceptar.TabIndex = 15
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'nNumeroRondas
        '
        Me.nNumeroRondas.Location = New System.Drawing.Point(58, 37)
        Me.nNumeroRondas.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nNumeroRondas.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nNumeroRondas.Name = "nNumeroRondas"
        Me.nNumeroRondas.Size = New System.Drawing.Size(36, 21)
        Me.nNumeroRondas.TabIndex = 18
        Me.nNumeroRondas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nNumeroRondas.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'txtPuntosNecesariosVocal
        '
        Me.txtPuntosNecesariosVocal.Location = New System.Drawing.Point(53, 37)
        Me.txtPuntosNecesariosVocal.Name = "txtPuntosNecesariosVocal"
        Me.txtPuntosNecesariosVocal.Size = New System.Drawing.Size(58, 21)
        Me.txtPuntosNecesariosVocal.TabIndex = 20
        Me.txtPuntosNecesariosVocal.Text = "2000"
        Me.txtPuntosNecesariosVocal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nNumeroRondas)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 65)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Número de rondas en cada partida"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtPuntosNecesariosVocal)
        Me.GroupBox3.Location = New System.Drawing.Point(181, 129)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 65)
        Me.GroupBox3.TabIndex = 22
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Puntos necesarios para comprar una vocal"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtPuntosResolverPanel)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 200)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(155, 65)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Puntos necesarios para resolver el panel"
        '
        'txtPuntosResolverPanel
        '
        Me.txtPuntosResolverPanel.Location = New System.Drawing.Point(47, 33)
        Me.txtPuntosResolverPanel.Name = "txtPuntosResolverPanel"
        Me.txtPuntosResolverPanel.Size = New System.Drawing.Size(58, 21)
        Me.txtPuntosResolverPanel.TabIndex = 21
        Me.txtPuntosResolverPanel.Text = "500"
        Me.txtPuntosResolverPanel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPanelResuelto
        '
        Me.txtPanelResuelto.Location = New System.Drawing.Point(53, 33)
        Me.txtPanelResuelto.Name = "txtPanelResuelto"
        Me.txtPanelResuelto.Size = New System.Drawing.Size(58, 21)
        Me.txtPanelResuelto.TabIndex = 21
        Me.txtPanelResuelto.Text = "5000"
        Me.txtPanelResuelto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtPanelResuelto)
        Me.GroupBox5.Location = New System.Drawing.Point(181, 200)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(174, 65)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Puntos por resolver un panel"
        '
        'cbSonido
        '
        Me.cbSonido.AutoSize = True
        Me.cbSonido.ForeColor = System.Drawing.Color.Green
        Me.cbSonido.Location = New System.Drawing.Point(26, 96)
        Me.cbSonido.Name = "cbSonido"
        Me.cbSonido.Size = New System.Drawing.Size(254, 17)
        Me.cbSonido.TabIndex = 25
        Me.cbSonido.Text = "Activar/desactivar los sonidos del juego"
        Me.cbSonido.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.nTiempoJugador)
        Me.GroupBox6.Location = New System.Drawing.Point(83, 271)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(197, 65)
        Me.GroupBox6.TabIndex = 26
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Tiempo turno jugador (seg)"
        '
        'nTiempoJugador
        '
        Me.nTiempoJugador.Location = New System.Drawing.Point(67, 29)
        Me.nTiempoJugador.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nTiempoJugador.Name = "nTiempoJugador"
        Me.nTiempoJugador.Size = New System.Drawing.Size(48, 21)
        Me.nTiempoJugador.TabIndex = 19
        Me.nTiempoJugador.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nTiempoJugador.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'frmOpciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 409)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.cbSonido)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmOpciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opciones"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nNumeroRondas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.nTiempoJugador, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbRefranes As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbFrases As System.Windows.Forms.CheckBox
    Friend WithEvents cbCitas As System.Windows.Forms.CheckBox
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents nNumeroRondas As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPuntosNecesariosVocal As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPuntosResolverPanel As System.Windows.Forms.TextBox
    Friend WithEvents txtPanelResuelto As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cbSonido As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents nTiempoJugador As System.Windows.Forms.NumericUpDown
End Class
