<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicencia))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtCampo3 = New System.Windows.Forms.TextBox
        Me.txtCampo2 = New System.Windows.Forms.TextBox
        Me.txtCampo1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnRegistrar = New System.Windows.Forms.Button
        Me.btnNoRegistrar = New System.Windows.Forms.Button
        Me.btnMenos = New System.Windows.Forms.Button
        Me.btnMas = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCampo3)
        Me.GroupBox1.Controls.Add(Me.txtCampo2)
        Me.GroupBox1.Controls.Add(Me.txtCampo1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 67)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Introducción de licencia"
        '
        'txtCampo3
        '
        Me.txtCampo3.ForeColor = System.Drawing.Color.Green
        Me.txtCampo3.Location = New System.Drawing.Point(187, 30)
        Me.txtCampo3.MaxLength = 3
        Me.txtCampo3.Name = "txtCampo3"
        Me.txtCampo3.Size = New System.Drawing.Size(60, 20)
        Me.txtCampo3.TabIndex = 2
        Me.txtCampo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCampo2
        '
        Me.txtCampo2.ForeColor = System.Drawing.Color.Green
        Me.txtCampo2.Location = New System.Drawing.Point(101, 30)
        Me.txtCampo2.MaxLength = 3
        Me.txtCampo2.Name = "txtCampo2"
        Me.txtCampo2.Size = New System.Drawing.Size(60, 20)
        Me.txtCampo2.TabIndex = 1
        Me.txtCampo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCampo1
        '
        Me.txtCampo1.ForeColor = System.Drawing.Color.Green
        Me.txtCampo1.Location = New System.Drawing.Point(15, 30)
        Me.txtCampo1.MaxLength = 3
        Me.txtCampo1.Name = "txtCampo1"
        Me.txtCampo1.Size = New System.Drawing.Size(60, 20)
        Me.txtCampo1.TabIndex = 0
        Me.txtCampo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(14, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(262, 57)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "El programa no ha sido todavía registrado con el número de licencia. Por favor, in" & _
            "troduzca la licencia en los recuadros de arriba. Introduzca tres números en cada" & _
            " recuadro."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(14, 215)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(262, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Puede obtener su licencia a través de SMS. Por favor visite ww.proveedor.example"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRegistrar
        '
        Me.btnRegistrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistrar.ForeColor = System.Drawing.Color.Green
        Me.btnRegistrar.Image = CType(resources.GetObject("btnRegistrar.Image"), System.Drawing.Image)
        Me.btnRegistrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRegistrar.Location = New System.Drawing.Point(179, 85)
        Me.btnRegistrar.Name = "btnRegistrar"
        Me.btnRegistrar.Size = New System.Drawing.Size(97, 62)
        Me.btnRegistrar.TabIndex = 3
        Me.btnRegistrar.Text = "Registrar"
        Me.btnRegistrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRegistrar.UseVisualStyleBackColor = True
        '
        'btnNoRegistrar
        '
        Me.btnNoRegistrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNoRegistrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoRegistrar.ForeColor = System.Drawing.Color.Green
        Me.btnNoRegistrar.Image = CType(resources.GetObject("btnNoRegistrar.Image"), System.Drawing.Image)
        Me.btnNoRegistrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNoRegistrar.Location = New System.Drawing.Point(14, 85)
        Me.btnNoRegistrar.Name = "btnNoRegistrar"
        Me.btnNoRegistrar.Size = New System.Drawing.Size(97, 62)
        Me.btnNoRegistrar.TabIndex = 4
        Me.btnNoRegistrar.Text = "No registrar"
        Me.btnNoRegistrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNoRegistrar.UseVisualStyleBackColor = True
        '
        'btnMenos
        '
        Me.btnMenos.Image = CType(resources.GetObject("btnMenos.Image"), System.Drawing.Image)
        Me.btnMenos.Location = New System.Drawing.Point(126, 85)
        Me.btnMenos.Name = "btnMenos"
        Me.btnMenos.Size = New System.Drawing.Size(38, 27)
        Me.btnMenos.TabIndex = 5
        Me.btnMenos.UseVisualStyleBackColor = True
        '
        'btnMas
        '
        Me.btnMas.Image = CType(resources.GetObject("btnMas.Image"), System.Drawing.Image)
        Me.btnMas.Location = New System.Drawing.Point(126, 118)
        Me.btnMas.Name = "btnMas"
        Me.btnMas.Size = New System.Drawing.Size(38, 27)
        Me.btnMas.TabIndex = 6
        Me.btnMas.UseVisualStyleBackColor = True
        '
        'frmLicencia
        '
        Me.AcceptButton = Me.btnRegistrar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnNoRegistrar
        Me.ClientSize = New System.Drawing.Size(289, 262)
        Me.Controls.Add(Me.btnMas)
        Me.Controls.Add(Me.btnMenos)
        Me.Controls.Add(Me.btnNoRegistrar)
        Me.Controls.Add(Me.btnRegistrar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLicencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Licencia"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCampo3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCampo2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCampo1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnRegistrar As System.Windows.Forms.Button
    Friend WithEvents btnNoRegistrar As System.Windows.Forms.Button
    Friend WithEvents btnMenos As System.Windows.Forms.Button
    Friend WithEvents btnMas As System.Windows.Forms.Button
End Class
