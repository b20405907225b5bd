<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResolver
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResolver))
        Me.btnResolver = New System.Windows.Forms.Button
        Me.btnCerrar = New System.Windows.Forms.Button
        Me.pPanel = New System.Windows.Forms.Panel
        Me.pPanelNoResuelto = New System.Windows.Forms.Panel
        Me.lblInformacion = New System.Windows.Forms.Label
        Me.txt52 = New System.Windows.Forms.TextBox
        Me.txt53 = New System.Windows.Forms.TextBox
        Me.txt55 = New System.Windows.Forms.TextBox
        Me.txt54 = New System.Windows.Forms.TextBox
        Me.txt56 = New System.Windows.Forms.TextBox
        Me.txt45 = New System.Windows.Forms.TextBox
        Me.txt46 = New System.Windows.Forms.TextBox
        Me.txt47 = New System.Windows.Forms.TextBox
        Me.txt48 = New System.Windows.Forms.TextBox
        Me.txt49 = New System.Windows.Forms.TextBox
        Me.txt50 = New System.Windows.Forms.TextBox
        Me.txt51 = New System.Windows.Forms.TextBox
        Me.txt44 = New System.Windows.Forms.TextBox
        Me.txt43 = New System.Windows.Forms.TextBox
        Me.txt38 = New System.Windows.Forms.TextBox
        Me.txt39 = New System.Windows.Forms.TextBox
        Me.txt41 = New System.Windows.Forms.TextBox
        Me.txt40 = New System.Windows.Forms.TextBox
        Me.txt42 = New System.Windows.Forms.TextBox
        Me.txt31 = New System.Windows.Forms.TextBox
        Me.txt32 = New System.Windows.Forms.TextBox
        Me.txt33 = New System.Windows.Forms.TextBox
        Me.txt34 = New System.Windows.Forms.TextBox
        Me.txt35 = New System.Windows.Forms.TextBox
        Me.txt36 = New System.Windows.Forms.TextBox
        Me.txt37 = New System.Windows.Forms.TextBox
        Me.txt30 = New System.Windows.Forms.TextBox
        Me.txt29 = New System.Windows.Forms.TextBox
        Me.txt24 = New System.Windows.Forms.TextBox
        Me.txt25 = New System.Windows.Forms.TextBox
        Me.txt27 = New System.Windows.Forms.TextBox
        Me.txt26 = New System.Windows.Forms.TextBox
        Me.txt28 = New System.Windows.Forms.TextBox
        Me.txt17 = New System.Windows.Forms.TextBox
        Me.txt18 = New System.Windows.Forms.TextBox
        Me.txt19 = New System.Windows.Forms.TextBox
        Me.txt20 = New System.Windows.Forms.TextBox
        Me.txt21 = New System.Windows.Forms.TextBox
        Me.txt22 = New System.Windows.Forms.TextBox
        Me.txt23 = New System.Windows.Forms.TextBox
        Me.txt16 = New System.Windows.Forms.TextBox
        Me.txt15 = New System.Windows.Forms.TextBox
        Me.txt10 = New System.Windows.Forms.TextBox
        Me.txt11 = New System.Windows.Forms.TextBox
        Me.txt13 = New System.Windows.Forms.TextBox
        Me.txt12 = New System.Windows.Forms.TextBox
        Me.txt14 = New System.Windows.Forms.TextBox
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.txt7 = New System.Windows.Forms.TextBox
        Me.txt8 = New System.Windows.Forms.TextBox
        Me.txt9 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tReloj = New System.Windows.Forms.Timer(Me.components)
        Me.pPanel.SuspendLayout()
        Me.pPanelNoResuelto.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnResolver
        '
        Me.btnResolver.Image = CType(resources.GetObject("btnResolver.Image"), System.Drawing.Image)
        Me.btnResolver.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnResolver.Location = New System.Drawing.Point(361, 201)
        Me.btnResolver.Name = "btnResolver"
        Me.btnResolver.Size = New System.Drawing.Size(83, 60)
        Me.btnResolver.TabIndex = 42
        Me.btnResolver.Text = "Resolver"
        Me.btnResolver.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnResolver.UseVisualStyleBackColor = True
        '
        'btnCerrar
        '
        Me.btnCerrar.Image = CType(resources.GetObject("btnCerrar.Image"), System.Drawing.Image)
        Me.btnCerrar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCerrar.Location = New System.Drawing.Point(219, 200)
        Me.btnCerrar.Name = "btnCerrar"
        Me.btnCerrar.Size = New System.Drawing.Size(83, 60)
        Me.btnCerrar.TabIndex = 43
        Me.btnCerrar.Text = "Cerrar"
        Me.btnCerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCerrar.UseVisualStyleBackColor = True
        '
        'pPanel
        '
        Me.pPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pPanel.Controls.Add(Me.pPanelNoResuelto)
        Me.pPanel.Controls.Add(Me.txt52)
        Me.pPanel.Controls.Add(Me.txt53)
        Me.pPanel.Controls.Add(Me.txt55)
        Me.pPanel.Controls.Add(Me.txt54)
        Me.pPanel.Controls.Add(Me.txt56)
        Me.pPanel.Controls.Add(Me.txt45)
        Me.pPanel.Controls.Add(Me.txt46)
        Me.pPanel.Controls.Add(Me.txt47)
        Me.pPanel.Controls.Add(Me.txt48)
        Me.pPanel.Controls.Add(Me.txt49)
        Me.pPanel.Controls.Add(Me.txt50)
        Me.pPanel.Controls.Add(Me.txt51)
        Me.pPanel.Controls.Add(Me.txt44)
        Me.pPanel.Controls.Add(Me.txt43)
        Me.pPanel.Controls.Add(Me.txt38)
        Me.pPanel.Controls.Add(Me.txt39)
        Me.pPanel.Controls.Add(Me.txt41)
        Me.pPanel.Controls.Add(Me.txt40)
        Me.pPanel.Controls.Add(Me.txt42)
        Me.pPanel.Controls.Add(Me.txt31)
        Me.pPanel.Controls.Add(Me.txt32)
        Me.pPanel.Controls.Add(Me.txt33)
        Me.pPanel.Controls.Add(Me.txt34)
        Me.pPanel.Controls.Add(Me.txt35)
        Me.pPanel.Controls.Add(Me.txt36)
        Me.pPanel.Controls.Add(Me.txt37)
        Me.pPanel.Controls.Add(Me.txt30)
        Me.pPanel.Controls.Add(Me.txt29)
        Me.pPanel.Controls.Add(Me.txt24)
        Me.pPanel.Controls.Add(Me.txt25)
        Me.pPanel.Controls.Add(Me.txt27)
        Me.pPanel.Controls.Add(Me.txt26)
        Me.pPanel.Controls.Add(Me.txt28)
        Me.pPanel.Controls.Add(Me.txt17)
        Me.pPanel.Controls.Add(Me.txt18)
        Me.pPanel.Controls.Add(Me.txt19)
        Me.pPanel.Controls.Add(Me.txt20)
        Me.pPanel.Controls.Add(Me.txt21)
        Me.pPanel.Controls.Add(Me.txt22)
        Me.pPanel.Controls.Add(Me.txt23)
        Me.pPanel.Controls.Add(Me.txt16)
        Me.pPanel.Controls.Add(Me.txt15)
        Me.pPanel.Controls.Add(Me.txt10)
        Me.pPanel.Controls.Add(Me.txt11)
        Me.pPanel.Controls.Add(Me.txt13)
        Me.pPanel.Controls.Add(Me.txt12)
        Me.pPanel.Controls.Add(Me.txt14)
        Me.pPanel.Controls.Add(Me.txt3)
        Me.pPanel.Controls.Add(Me.txt4)
        Me.pPanel.Controls.Add(Me.txt5)
        Me.pPanel.Controls.Add(Me.txt6)
        Me.pPanel.Controls.Add(Me.txt7)
        Me.pPanel.Controls.Add(Me.txt8)
        Me.pPanel.Controls.Add(Me.txt9)
        Me.pPanel.Controls.Add(Me.txt2)
        Me.pPanel.Controls.Add(Me.txt1)
        Me.pPanel.Location = New System.Drawing.Point(11, 11)
        Me.pPanel.Name = "pPanel"
        Me.pPanel.Size = New System.Drawing.Size(638, 183)
        Me.pPanel.TabIndex = 44
        '
        'pPanelNoResuelto
        '
        Me.pPanelNoResuelto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pPanelNoResuelto.Controls.Add(Me.lblInformacion)
        Me.pPanelNoResuelto.Location = New System.Drawing.Point(102, 51)
        Me.pPanelNoResuelto.Name = "pPanelNoResuelto"
        Me.pPanelNoResuelto.Size = New System.Drawing.Size(434, 85)
        Me.pPanelNoResuelto.TabIndex = 0
        Me.pPanelNoResuelto.Visible = False
        '
        'lblInformacion
        '
        Me.lblInformacion.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformacion.ForeColor = System.Drawing.Color.Green
        Me.lblInformacion.Location = New System.Drawing.Point(3, 1)
        Me.lblInformacion.Name = "lblInformacion"
        Me.lblInformacion.Size = New System.Drawing.Size(426, 79)
        Me.lblInformacion.TabIndex = 0
        Me.lblInformacion.Text = "Información"
        Me.lblInformacion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblInformacion.Visible = False
        '
        'txt52
        '
        Me.txt52.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt52.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt52.Location = New System.Drawing.Point(410, 137)
        Me.txt52.MaxLength = 1
        Me.txt52.Name = "txt52"
        Me.txt52.Size = New System.Drawing.Size(38, 37)
        Me.txt52.TabIndex = 51
        Me.txt52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt53
        '
        Me.txt53.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt53.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt53.Location = New System.Drawing.Point(454, 137)
        Me.txt53.MaxLength = 1
        Me.txt53.Name = "txt53"
        Me.txt53.Size = New System.Drawing.Size(38, 37)
        Me.txt53.TabIndex = 52
        Me.txt53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt55
        '
        Me.txt55.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt55.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt55.Location = New System.Drawing.Point(542, 137)
        Me.txt55.MaxLength = 1
        Me.txt55.Name = "txt55"
        Me.txt55.Size = New System.Drawing.Size(38, 37)
        Me.txt55.TabIndex = 54
        Me.txt55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt54
        '
        Me.txt54.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt54.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt54.Location = New System.Drawing.Point(498, 137)
        Me.txt54.MaxLength = 1
        Me.txt54.Name = "txt54"
        Me.txt54.Size = New System.Drawing.Size(38, 37)
        Me.txt54.TabIndex = 53
        Me.txt54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt56
        '
        Me.txt56.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt56.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt56.Location = New System.Drawing.Point(586, 137)
        Me.txt56.MaxLength = 1
        Me.txt56.Name = "txt56"
        Me.txt56.Size = New System.Drawing.Size(38, 37)
        Me.txt56.TabIndex = 55
        Me.txt56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt45
        '
        Me.txt45.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt45.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt45.Location = New System.Drawing.Point(102, 137)
        Me.txt45.MaxLength = 1
        Me.txt45.Name = "txt45"
        Me.txt45.Size = New System.Drawing.Size(38, 37)
        Me.txt45.TabIndex = 44
        Me.txt45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt46
        '
        Me.txt46.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt46.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt46.Location = New System.Drawing.Point(146, 137)
        Me.txt46.MaxLength = 1
        Me.txt46.Name = "txt46"
        Me.txt46.Size = New System.Drawing.Size(38, 37)
        Me.txt46.TabIndex = 45
        Me.txt46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt47
        '
        Me.txt47.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt47.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt47.Location = New System.Drawing.Point(190, 137)
        Me.txt47.MaxLength = 1
        Me.txt47.Name = "txt47"
        Me.txt47.Size = New System.Drawing.Size(38, 37)
        Me.txt47.TabIndex = 46
        Me.txt47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt48
        '
        Me.txt48.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt48.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt48.Location = New System.Drawing.Point(234, 137)
        Me.txt48.MaxLength = 1
        Me.txt48.Name = "txt48"
        Me.txt48.Size = New System.Drawing.Size(38, 37)
        Me.txt48.TabIndex = 47
        Me.txt48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt49
        '
        Me.txt49.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt49.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt49.Location = New System.Drawing.Point(278, 137)
        Me.txt49.MaxLength = 1
        Me.txt49.Name = "txt49"
        Me.txt49.Size = New System.Drawing.Size(38, 37)
        Me.txt49.TabIndex = 48
        Me.txt49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt50
        '
        Me.txt50.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt50.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt50.Location = New System.Drawing.Point(322, 137)
        Me.txt50.MaxLength = 1
        Me.txt50.Name = "txt50"
        Me.txt50.Size = New System.Drawing.Size(38, 37)
        Me.txt50.TabIndex = 49
        Me.txt50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt51
        '
        Me.txt51.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt51.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt51.Location = New System.Drawing.Point(366, 137)
        Me.txt51.MaxLength = 1
        Me.txt51.Name = "txt51"
        Me.txt51.Size = New System.Drawing.Size(38, 37)
        Me.txt51.TabIndex = 50
        Me.txt51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt44
        '
        Me.txt44.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt44.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt44.Location = New System.Drawing.Point(58, 137)
        Me.txt44.MaxLength = 1
        Me.txt44.Name = "txt44"
        Me.txt44.Size = New System.Drawing.Size(38, 37)
        Me.txt44.TabIndex = 43
        Me.txt44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt43
        '
        Me.txt43.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt43.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt43.Location = New System.Drawing.Point(14, 137)
        Me.txt43.MaxLength = 1
        Me.txt43.Name = "txt43"
        Me.txt43.Size = New System.Drawing.Size(38, 37)
        Me.txt43.TabIndex = 42
        Me.txt43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt38
        '
        Me.txt38.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt38.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt38.Location = New System.Drawing.Point(410, 94)
        Me.txt38.MaxLength = 1
        Me.txt38.Name = "txt38"
        Me.txt38.Size = New System.Drawing.Size(38, 37)
        Me.txt38.TabIndex = 37
        Me.txt38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt39
        '
        Me.txt39.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt39.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt39.Location = New System.Drawing.Point(454, 94)
        Me.txt39.MaxLength = 1
        Me.txt39.Name = "txt39"
        Me.txt39.Size = New System.Drawing.Size(38, 37)
        Me.txt39.TabIndex = 38
        Me.txt39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt41
        '
        Me.txt41.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt41.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt41.Location = New System.Drawing.Point(542, 94)
        Me.txt41.MaxLength = 1
        Me.txt41.Name = "txt41"
        Me.txt41.Size = New System.Drawing.Size(38, 37)
        Me.txt41.TabIndex = 40
        Me.txt41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt40
        '
        Me.txt40.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt40.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt40.Location = New System.Drawing.Point(498, 94)
        Me.txt40.MaxLength = 1
        Me.txt40.Name = "txt40"
        Me.txt40.Size = New System.Drawing.Size(38, 37)
        Me.txt40.TabIndex = 39
        Me.txt40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt42
        '
        Me.txt42.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt42.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt42.Location = New System.Drawing.Point(586, 94)
        Me.txt42.MaxLength = 1
        Me.txt42.Name = "txt42"
        Me.txt42.Size = New System.Drawing.Size(38, 37)
        Me.txt42.TabIndex = 41
        Me.txt42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt31
        '
        Me.txt31.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt31.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt31.Location = New System.Drawing.Point(102, 94)
        Me.txt31.MaxLength = 1
        Me.txt31.Name = "txt31"
        Me.txt31.Size = New System.Drawing.Size(38, 37)
        Me.txt31.TabIndex = 30
        Me.txt31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt32
        '
        Me.txt32.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt32.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt32.Location = New System.Drawing.Point(146, 94)
        Me.txt32.MaxLength = 1
        Me.txt32.Name = "txt32"
        Me.txt32.Size = New System.Drawing.Size(38, 37)
        Me.txt32.TabIndex = 31
        Me.txt32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt33
        '
        Me.txt33.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt33.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt33.Location = New System.Drawing.Point(190, 94)
        Me.txt33.MaxLength = 1
        Me.txt33.Name = "txt33"
        Me.txt33.Size = New System.Drawing.Size(38, 37)
        Me.txt33.TabIndex = 32
        Me.txt33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt34
        '
        Me.txt34.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt34.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt34.Location = New System.Drawing.Point(234, 94)
        Me.txt34.MaxLength = 1
        Me.txt34.Name = "txt34"
        Me.txt34.Size = New System.Drawing.Size(38, 37)
        Me.txt34.TabIndex = 33
        Me.txt34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt35
        '
        Me.txt35.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt35.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt35.Location = New System.Drawing.Point(278, 94)
        Me.txt35.MaxLength = 1
        Me.txt35.Name = "txt35"
        Me.txt35.Size = New System.Drawing.Size(38, 37)
        Me.txt35.TabIndex = 34
        Me.txt35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt36
        '
        Me.txt36.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt36.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt36.Location = New System.Drawing.Point(322, 94)
        Me.txt36.MaxLength = 1
        Me.txt36.Name = "txt36"
        Me.txt36.Size = New System.Drawing.Size(38, 37)
        Me.txt36.TabIndex = 35
        Me.txt36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt37
        '
        Me.txt37.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt37.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt37.Location = New System.Drawing.Point(366, 94)
        Me.txt37.MaxLength = 1
        Me.txt37.Name = "txt37"
        Me.txt37.Size = New System.Drawing.Size(38, 37)
        Me.txt37.TabIndex = 36
        Me.txt37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt30
        '
        Me.txt30.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt30.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt30.Location = New System.Drawing.Point(58, 94)
        Me.txt30.MaxLength = 1
        Me.txt30.Name = "txt30"
        Me.txt30.Size = New System.Drawing.Size(38, 37)
        Me.txt30.TabIndex = 29
        Me.txt30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt29
        '
        Me.txt29.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt29.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt29.Location = New System.Drawing.Point(14, 94)
        Me.txt29.MaxLength = 1
        Me.txt29.Name = "txt29"
        Me.txt29.Size = New System.Drawing.Size(38, 37)
        Me.txt29.TabIndex = 28
        Me.txt29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt24
        '
        Me.txt24.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt24.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt24.Location = New System.Drawing.Point(410, 51)
        Me.txt24.MaxLength = 1
        Me.txt24.Name = "txt24"
        Me.txt24.Size = New System.Drawing.Size(38, 37)
        Me.txt24.TabIndex = 23
        Me.txt24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt25
        '
        Me.txt25.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt25.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt25.Location = New System.Drawing.Point(454, 51)
        Me.txt25.MaxLength = 1
        Me.txt25.Name = "txt25"
        Me.txt25.Size = New System.Drawing.Size(38, 37)
        Me.txt25.TabIndex = 24
        Me.txt25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt27
        '
        Me.txt27.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt27.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt27.Location = New System.Drawing.Point(542, 51)
        Me.txt27.MaxLength = 1
        Me.txt27.Name = "txt27"
        Me.txt27.Size = New System.Drawing.Size(38, 37)
        Me.txt27.TabIndex = 26
        Me.txt27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt26
        '
        Me.txt26.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt26.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt26.Location = New System.Drawing.Point(498, 51)
        Me.txt26.MaxLength = 1
        Me.txt26.Name = "txt26"
        Me.txt26.Size = New System.Drawing.Size(38, 37)
        Me.txt26.TabIndex = 25
        Me.txt26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt28
        '
        Me.txt28.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt28.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt28.Location = New System.Drawing.Point(586, 51)
        Me.txt28.MaxLength = 1
        Me.txt28.Name = "txt28"
        Me.txt28.Size = New System.Drawing.Size(38, 37)
        Me.txt28.TabIndex = 27
        Me.txt28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt17
        '
        Me.txt17.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt17.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17.Location = New System.Drawing.Point(102, 51)
        Me.txt17.MaxLength = 1
        Me.txt17.Name = "txt17"
        Me.txt17.Size = New System.Drawing.Size(38, 37)
        Me.txt17.TabIndex = 16
        Me.txt17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt18
        '
        Me.txt18.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt18.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18.Location = New System.Drawing.Point(146, 51)
        Me.txt18.MaxLength = 1
        Me.txt18.Name = "txt18"
        Me.txt18.Size = New System.Drawing.Size(38, 37)
        Me.txt18.TabIndex = 17
        Me.txt18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt19
        '
        Me.txt19.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt19.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19.Location = New System.Drawing.Point(190, 51)
        Me.txt19.MaxLength = 1
        Me.txt19.Name = "txt19"
        Me.txt19.Size = New System.Drawing.Size(38, 37)
        Me.txt19.TabIndex = 18
        Me.txt19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt20
        '
        Me.txt20.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt20.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20.Location = New System.Drawing.Point(234, 51)
        Me.txt20.MaxLength = 1
        Me.txt20.Name = "txt20"
        Me.txt20.Size = New System.Drawing.Size(38, 37)
        Me.txt20.TabIndex = 19
        Me.txt20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt21
        '
        Me.txt21.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt21.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt21.Location = New System.Drawing.Point(278, 51)
        Me.txt21.MaxLength = 1
        Me.txt21.Name = "txt21"
        Me.txt21.Size = New System.Drawing.Size(38, 37)
        Me.txt21.TabIndex = 20
        Me.txt21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt22
        '
        Me.txt22.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt22.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt22.Location = New System.Drawing.Point(322, 51)
        Me.txt22.MaxLength = 1
        Me.txt22.Name = "txt22"
        Me.txt22.Size = New System.Drawing.Size(38, 37)
        Me.txt22.TabIndex = 21
        Me.txt22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt23
        '
        Me.txt23.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt23.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt23.Location = New System.Drawing.Point(366, 51)
        Me.txt23.MaxLength = 1
        Me.txt23.Name = "txt23"
        Me.txt23.Size = New System.Drawing.Size(38, 37)
        Me.txt23.TabIndex = 22
        Me.txt23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt16
        '
        Me.txt16.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt16.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16.Location = New System.Drawing.Point(58, 51)
        Me.txt16.MaxLength = 1
        Me.txt16.Name = "txt16"
        Me.txt16.Size = New System.Drawing.Size(38, 37)
        Me.txt16.TabIndex = 15
        Me.txt16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt15
        '
        Me.txt15.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt15.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15.Location = New System.Drawing.Point(14, 51)
        Me.txt15.MaxLength = 1
        Me.txt15.Name = "txt15"
        Me.txt15.Size = New System.Drawing.Size(38, 37)
        Me.txt15.TabIndex = 14
        Me.txt15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt10
        '
        Me.txt10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt10.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(410, 8)
        Me.txt10.MaxLength = 1
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(38, 37)
        Me.txt10.TabIndex = 9
        Me.txt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt11
        '
        Me.txt11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt11.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11.Location = New System.Drawing.Point(454, 8)
        Me.txt11.MaxLength = 1
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(38, 37)
        Me.txt11.TabIndex = 10
        Me.txt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt13
        '
        Me.txt13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt13.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.Location = New System.Drawing.Point(542, 8)
        Me.txt13.MaxLength = 1
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(38, 37)
        Me.txt13.TabIndex = 12
        Me.txt13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt12
        '
        Me.txt12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt12.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12.Location = New System.Drawing.Point(498, 8)
        Me.txt12.MaxLength = 1
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(38, 37)
        Me.txt12.TabIndex = 11
        Me.txt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt14
        '
        Me.txt14.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt14.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14.Location = New System.Drawing.Point(586, 8)
        Me.txt14.MaxLength = 1
        Me.txt14.Name = "txt14"
        Me.txt14.Size = New System.Drawing.Size(38, 37)
        Me.txt14.TabIndex = 13
        Me.txt14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3
        '
        Me.txt3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt3.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(102, 8)
        Me.txt3.MaxLength = 1
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(38, 37)
        Me.txt3.TabIndex = 2
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4
        '
        Me.txt4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt4.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(146, 8)
        Me.txt4.MaxLength = 1
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(38, 37)
        Me.txt4.TabIndex = 3
        Me.txt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5
        '
        Me.txt5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt5.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(190, 8)
        Me.txt5.MaxLength = 1
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(38, 37)
        Me.txt5.TabIndex = 4
        Me.txt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt6
        '
        Me.txt6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt6.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(234, 8)
        Me.txt6.MaxLength = 1
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(38, 37)
        Me.txt6.TabIndex = 5
        Me.txt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt7
        '
        Me.txt7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt7.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(278, 8)
        Me.txt7.MaxLength = 1
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(38, 37)
        Me.txt7.TabIndex = 6
        Me.txt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt8
        '
        Me.txt8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt8.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(322, 8)
        Me.txt8.MaxLength = 1
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(38, 37)
        Me.txt8.TabIndex = 7
        Me.txt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt9
        '
        Me.txt9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt9.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(366, 8)
        Me.txt9.MaxLength = 1
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(38, 37)
        Me.txt9.TabIndex = 8
        Me.txt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2
        '
        Me.txt2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt2.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(58, 8)
        Me.txt2.MaxLength = 1
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(38, 37)
        Me.txt2.TabIndex = 1
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1
        '
        Me.txt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt1.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(14, 8)
        Me.txt1.MaxLength = 1
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(38, 37)
        Me.txt1.TabIndex = 0
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnCerrar)
        Me.Panel1.Controls.Add(Me.pPanel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(662, 265)
        Me.Panel1.TabIndex = 45
        '
        'tReloj
        '
        Me.tReloj.Interval = 20
        '
        'frmResolver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 265)
        Me.Controls.Add(Me.btnResolver)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmResolver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resolver panel"
        Me.pPanel.ResumeLayout(False)
        Me.pPanel.PerformLayout()
        Me.pPanelNoResuelto.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnResolver As System.Windows.Forms.Button
    Friend WithEvents btnCerrar As System.Windows.Forms.Button
    Friend WithEvents pPanel As System.Windows.Forms.Panel
    Friend WithEvents txt52 As System.Windows.Forms.TextBox
    Friend WithEvents txt53 As System.Windows.Forms.TextBox
    Friend WithEvents txt55 As System.Windows.Forms.TextBox
    Friend WithEvents txt54 As System.Windows.Forms.TextBox
    Friend WithEvents txt56 As System.Windows.Forms.TextBox
    Friend WithEvents txt45 As System.Windows.Forms.TextBox
    Friend WithEvents txt46 As System.Windows.Forms.TextBox
    Friend WithEvents txt47 As System.Windows.Forms.TextBox
    Friend WithEvents txt48 As System.Windows.Forms.TextBox
    Friend WithEvents txt49 As System.Windows.Forms.TextBox
    Friend WithEvents txt50 As System.Windows.Forms.TextBox
    Friend WithEvents txt51 As System.Windows.Forms.TextBox
    Friend WithEvents txt44 As System.Windows.Forms.TextBox
    Friend WithEvents txt43 As System.Windows.Forms.TextBox
    Friend WithEvents txt38 As System.Windows.Forms.TextBox
    Friend WithEvents txt39 As System.Windows.Forms.TextBox
    Friend WithEvents txt41 As System.Windows.Forms.TextBox
    Friend WithEvents txt40 As System.Windows.Forms.TextBox
    Friend WithEvents txt42 As System.Windows.Forms.TextBox
    Friend WithEvents txt31 As System.Windows.Forms.TextBox
    Friend WithEvents txt32 As System.Windows.Forms.TextBox
    Friend WithEvents txt33 As System.Windows.Forms.TextBox
    Friend WithEvents txt34 As System.Windows.Forms.TextBox
    Friend WithEvents txt35 As System.Windows.Forms.TextBox
    Friend WithEvents txt36 As System.Windows.Forms.TextBox
    Friend WithEvents txt37 As System.Windows.Forms.TextBox
    Friend WithEvents txt30 As System.Windows.Forms.TextBox
    Friend WithEvents txt29 As System.Windows.Forms.TextBox
    Friend WithEvents txt24 As System.Windows.Forms.TextBox
    Friend WithEvents txt25 As System.Windows.Forms.TextBox
    Friend WithEvents txt27 As System.Windows.Forms.TextBox
    Friend WithEvents txt26 As System.Windows.Forms.TextBox
    Friend WithEvents txt28 As System.Windows.Forms.TextBox
    Friend WithEvents txt17 As System.Windows.Forms.TextBox
    Friend WithEvents txt18 As System.Windows.Forms.TextBox
    Friend WithEvents txt19 As System.Windows.Forms.TextBox
    Friend WithEvents txt20 As System.Windows.Forms.TextBox
    Friend WithEvents txt21 As System.Windows.Forms.TextBox
    Friend WithEvents txt22 As System.Windows.Forms.TextBox
    Friend WithEvents txt23 As System.Windows.Forms.TextBox
    Friend WithEvents txt16 As System.Windows.Forms.TextBox
    Friend WithEvents txt15 As System.Windows.Forms.TextBox
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt14 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pPanelNoResuelto As System.Windows.Forms.Panel
    Friend WithEvents lblInformacion As System.Windows.Forms.Label
    Friend WithEvents tReloj As System.Windows.Forms.Timer
End Class
