<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsertarPanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInsertarPanel))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbFrases = New System.Windows.Forms.RadioButton()
        Me.rbCitas = New System.Windows.Forms.RadioButton()
        Me.rbRefranes = New System.Windows.Forms.RadioButton()
        Me.txtTexto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCaracteres = New System.Windows.Forms.Label()
        Me.btnCerrar = New System.Windows.Forms.Button()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(19, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(419, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Puedes insertar frases, refranes o citas literarias que se sortearán a la hora de " & _
            "comenzar un nuevo panel."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbFrases)
        Me.GroupBox1.Controls.Add(Me.rbCitas)
        Me.GroupBox1.Controls.Add(Me.rbRefranes)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 71)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Seleccione el tipo de panel"
        '
        'rbFrases
        '
        Me.rbFrases.AutoSize = True
        Me.rbFrases.ForeColor = System.Drawing.Color.Green
        Me.rbFrases.Location = New System.Drawing.Point(273, 34)
        Me.rbFrases.Name = "rbFrases"
        Me.rbFrases.Size = New System.Drawing.Size(99, 17)
        Me.rbFrases.TabIndex = 2
        Me.rbFrases.Text = "Frases echas"
        Me.rbFrases.UseVisualStyleBackColor = True
        '
        'rbCitas
        '
        Me.rbCitas.AutoSize = True
        Me.rbCitas.ForeColor = System.Drawing.Color.Green
        Me.rbCitas.Location = New System.Drawing.Point(142, 34)
        Me.rbCitas.Name = "rbCitas"
        Me.rbCitas.Size = New System.Drawing.Size(108, 17)
        Me.rbCitas.TabIndex = 1
        Me.rbCitas.Text = "Citas literarias"
        Me.rbCitas.UseVisualStyleBackColor = True
        '
        'rbRefranes
        '
        Me.rbRefranes.AutoSize = True
        Me.rbRefranes.Checked = True
        Me.rbRefranes.ForeColor = System.Drawing.Color.Green
        Me.rbRefranes.Location = New System.Drawing.Point(42, 34)
        Me.rbRefranes.Name = "rbRefranes"
        Me.rbRefranes.Size = New System.Drawing.Size(76, 17)
        Me.rbRefranes.TabIndex = 0
        Me.rbRefranes.TabStop = True
        Me.rbRefranes.Text = "Refranes"
        Me.rbRefranes.UseVisualStyleBackColor = True
        '
        'txtTexto
        '
        Me.txtTexto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTexto.ForeColor = System.Drawing.Color.Red
        Me.txtTexto.Location = New System.Drawing.Point(22, 164)
        Me.txtTexto.MaxLength = 50
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Size = New System.Drawing.Size(416, 21)
        Me.txtTexto.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(417, 26)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Escriba el texto del  panel (max 50 caractéres) en el recuadro." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No introduzca " & _
            "caratéres especiales ni signos de puntuación. Sólo letras."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCaracteres
        '
        Me.lblCaracteres.AutoSize = True
        Me.lblCaracteres.ForeColor = System.Drawing.Color.Blue
        Me.lblCaracteres.Location = New System.Drawing.Point(123, 197)
        Me.lblCaracteres.Name = "lblCaracteres"
        Me.lblCaracteres.Size = New System.Drawing.Size(194, 13)
        Me.lblCaracteres.TabIndex = 4
        Me.lblCaracteres.Text = "Número de caractéres usados: 0"
        '
        'btnCerrar
        '
        Me.btnCerrar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCerrar.Location = New System.Drawing.Point(135, 227)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(73, 55)
        Me.btnCerrar.TabIndex = 18
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'btnAceptar
        '
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAceptar.Location = New System.Drawing.Point(244, 227)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(73, 55)
        Me.btnAceptar.TabIndex = 17
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'frmInsertarPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 292)
        Me.Controls.Add(Me.btnCerrar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.lblCaracteres)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTexto)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmInsertarPanel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insertar un nuevo panel"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbRefranes As System.Windows.Forms.RadioButton
    Friend WithEvents rbFrases As System.Windows.Forms.RadioButton
    Friend WithEvents rbCitas As System.Windows.Forms.RadioButton
    Friend WithEvents txtTexto As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCaracteres As System.Windows.Forms.Label
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
End Class
