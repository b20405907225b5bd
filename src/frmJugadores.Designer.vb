<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJugadores
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJugadores))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtJugador1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtJugador2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtJugador3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtJugador4 = New System.Windows.Forms.TextBox
        Me.cbJugador1 = New System.Windows.Forms.CheckBox
        Me.cbJugador2 = New System.Windows.Forms.CheckBox
        Me.cbJugador3 = New System.Windows.Forms.CheckBox
        Me.cbJugador4 = New System.Windows.Forms.CheckBox
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(20, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(254, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Seleccione los jugadores que desea y escriba su nombre"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtJugador1
        '
        Me.txtJugador1.Location = New System.Drawing.Point(44, 76)
        Me.txtJugador1.MaxLength = 9
        Me.txtJugador1.Name = "txtJugador1"
        Me.txtJugador1.Size = New System.Drawing.Size(93, 22)
        Me.txtJugador1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(61, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Jugador 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(191, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Jugador 2"
        '
        'txtJugador2
        '
        Me.txtJugador2.Location = New System.Drawing.Point(174, 76)
        Me.txtJugador2.MaxLength = 9
        Me.txtJugador2.Name = "txtJugador2"
        Me.txtJugador2.Size = New System.Drawing.Size(93, 22)
        Me.txtJugador2.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(61, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Jugador 3"
        '
        'txtJugador3
        '
        Me.txtJugador3.Location = New System.Drawing.Point(44, 131)
        Me.txtJugador3.MaxLength = 9
        Me.txtJugador3.Name = "txtJugador3"
        Me.txtJugador3.Size = New System.Drawing.Size(93, 22)
        Me.txtJugador3.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(191, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Jugador 4"
        '
        'txtJugador4
        '
        Me.txtJugador4.Location = New System.Drawing.Point(174, 131)
        Me.txtJugador4.MaxLength = 9
        Me.txtJugador4.Name = "txtJugador4"
        Me.txtJugador4.Size = New System.Drawing.Size(93, 22)
        Me.txtJugador4.TabIndex = 7
        '
        'cbJugador1
        '
        Me.cbJugador1.AutoSize = True
        Me.cbJugador1.Location = New System.Drawing.Point(23, 80)
        Me.cbJugador1.Name = "cbJugador1"
        Me.cbJugador1.Size = New System.Drawing.Size(15, 14)
        Me.cbJugador1.TabIndex = 9
        Me.cbJugador1.UseVisualStyleBackColor = True
        '
        'cbJugador2
        '
        Me.cbJugador2.AutoSize = True
        Me.cbJugador2.Location = New System.Drawing.Point(153, 80)
        Me.cbJugador2.Name = "cbJugador2"
        Me.cbJugador2.Size = New System.Drawing.Size(15, 14)
        Me.cbJugador2.TabIndex = 10
        Me.cbJugador2.UseVisualStyleBackColor = True
        '
        'cbJugador3
        '
        Me.cbJugador3.AutoSize = True
        Me.cbJugador3.Location = New System.Drawing.Point(23, 135)
        Me.cbJugador3.Name = "cbJugador3"
        Me.cbJugador3.Size = New System.Drawing.Size(15, 14)
        Me.cbJugador3.TabIndex = 11
        Me.cbJugador3.UseVisualStyleBackColor = True
        '
        'cbJugador4
        '
        Me.cbJugador4.AutoSize = True
        Me.cbJugador4.Location = New System.Drawing.Point(153, 135)
        Me.cbJugador4.Name = "cbJugador4"
        Me.cbJugador4.Size = New System.Drawing.Size(15, 14)
        Me.cbJugador4.TabIndex = 12
        Me.cbJugador4.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAceptar.Location = New System.Drawing.Point(153, 170)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(79, 57)
        Me.btnAceptar.TabIndex = 13
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnCerrar
        '
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCerrar.Location = New System.Drawing.Point(64, 170)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(73, 57)
        Me.btnCerrar.TabIndex = 14
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'frmJugadores
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCerrar
        Me.ClientSize = New System.Drawing.Size(294, 239)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.cbJugador4)
        Me.Controls.Add(Me.cbJugador3)
        Me.Controls.Add(Me.cbJugador2)
        Me.Controls.Add(Me.cbJugador1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtJugador4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtJugador3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtJugador2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtJugador1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.Name = "frmJugadores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jugadores"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtJugador1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtJugador2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJugador3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJugador4 As System.Windows.Forms.TextBox
    Friend WithEvents cbJugador1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbJugador2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbJugador3 As System.Windows.Forms.CheckBox
    Friend WithEvents cbJugador4 As System.Windows.Forms.CheckBox
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
End Class
