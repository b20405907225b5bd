Partial Class frmPrincipal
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.tBarra = New System.Windows.Forms.ToolStrip()
        Me.tNuevaPartida = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnResolver = New System.Windows.Forms.ToolStripButton()
        Me.tsFinalizarPanel = New System.Windows.Forms.ToolStripButton()
        Me.tsOpciones = New System.Windows.Forms.ToolStripButton()
        Me.tsInsertarPanel = New System.Windows.Forms.ToolStripButton()
        Me.tsReglas = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsAyuda = New System.Windows.Forms.ToolStripButton()
        Me.tsAcercaDe = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnRegistrar = New System.Windows.Forms.ToolStripButton()
        Me.lblRegistro = New System.Windows.Forms.ToolStripLabel()
        Me.lblTiempoRegistro = New System.Windows.Forms.ToolStripLabel()
        Me.pPic1 = New System.Windows.Forms.PictureBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.pPic2 = New System.Windows.Forms.PictureBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.pPic3 = New System.Windows.Forms.PictureBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.pPic4 = New System.Windows.Forms.PictureBox()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.pPic5 = New System.Windows.Forms.PictureBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.pPic6 = New System.Windows.Forms.PictureBox()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.pPic7 = New System.Windows.Forms.PictureBox()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.pPic8 = New System.Windows.Forms.PictureBox()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.pPic9 = New System.Windows.Forms.PictureBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.pPic10 = New System.Windows.Forms.PictureBox()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.pPic11 = New System.Windows.Forms.PictureBox()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.pPic12 = New System.Windows.Forms.PictureBox()
        Me.lbl12 = New System.Windows.Forms.Label()
        Me.pPic13 = New System.Windows.Forms.PictureBox()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.pPic14 = New System.Windows.Forms.PictureBox()
        Me.lbl14 = New System.Windows.Forms.Label()
        Me.pPic15 = New System.Windows.Forms.PictureBox()
        Me.lbl15 = New System.Windows.Forms.Label()
        Me.pPic16 = New System.Windows.Forms.PictureBox()
        Me.lbl16 = New System.Windows.Forms.Label()
        Me.pPic17 = New System.Windows.Forms.PictureBox()
        Me.lbl17 = New System.Windows.Forms.Label()
        Me.pPic18 = New System.Windows.Forms.PictureBox()
        Me.lbl18 = New System.Windows.Forms.Label()
        Me.pPic19 = New System.Windows.Forms.PictureBox()
        Me.lbl19 = New System.Windows.Forms.Label()
        Me.pPic20 = New System.Windows.Forms.PictureBox()
        Me.lbl20 = New System.Windows.Forms.Label()
        Me.pPic21 = New System.Windows.Forms.PictureBox()
        Me.lbl21 = New System.Windows.Forms.Label()
        Me.pPic22 = New System.Windows.Forms.PictureBox()
        Me.lbl22 = New System.Windows.Forms.Label()
        Me.pPic23 = New System.Windows.Forms.PictureBox()
        Me.lbl23 = New System.Windows.Forms.Label()
        Me.pPic24 = New System.Windows.Forms.PictureBox()
        Me.lbl24 = New System.Windows.Forms.Label()
        Me.pPic25 = New System.Windows.Forms.PictureBox()
        Me.lbl25 = New System.Windows.Forms.Label()
        Me.pPic26 = New System.Windows.Forms.PictureBox()
        Me.lbl26 = New System.Windows.Forms.Label()
        Me.pPic27 = New System.Windows.Forms.PictureBox()
        Me.lbl27 = New System.Windows.Forms.Label()
        Me.pPic28 = New System.Windows.Forms.PictureBox()
        Me.lbl28 = New System.Windows.Forms.Label()
        Me.pPic29 = New System.Windows.Forms.PictureBox()
        Me.lbl29 = New System.Windows.Forms.Label()
        Me.pPic30 = New System.Windows.Forms.PictureBox()
        Me.lbl30 = New System.Windows.Forms.Label()
        Me.pPic31 = New System.Windows.Forms.PictureBox()
        Me.lbl31 = New System.Windows.Forms.Label()
        Me.pPic32 = New System.Windows.Forms.PictureBox()
        Me.lbl32 = New System.Windows.Forms.Label()
        Me.pPic33 = New System.Windows.Forms.PictureBox()
        Me.lbl33 = New System.Windows.Forms.Label()
        Me.pPic34 = New System.Windows.Forms.PictureBox()
        Me.lbl34 = New System.Windows.Forms.Label()
        Me.pPic35 = New System.Windows.Forms.PictureBox()
        Me.lbl35 = New System.Windows.Forms.Label()
        Me.pPic36 = New System.Windows.Forms.PictureBox()
        Me.lbl36 = New System.Windows.Forms.Label()
        Me.pPic37 = New System.Windows.Forms.PictureBox()
        Me.lbl37 = New System.Windows.Forms.Label()
        Me.pPic38 = New System.Windows.Forms.PictureBox()
        Me.lbl38 = New System.Windows.Forms.Label()
        Me.pPic39 = New System.Windows.Forms.PictureBox()
        Me.lbl39 = New System.Windows.Forms.Label()
        Me.pPic40 = New System.Windows.Forms.PictureBox()
        Me.lbl40 = New System.Windows.Forms.Label()
        Me.pPic41 = New System.Windows.Forms.PictureBox()
        Me.lbl41 = New System.Windows.Forms.Label()
        Me.pPic42 = New System.Windows.Forms.PictureBox()
        Me.lbl42 = New System.Windows.Forms.Label()
        Me.pPic43 = New System.Windows.Forms.PictureBox()
        Me.lbl43 = New System.Windows.Forms.Label()
        Me.pPic44 = New System.Windows.Forms.PictureBox()
        Me.lbl44 = New System.Windows.Forms.Label()
        Me.pPic45 = New System.Windows.Forms.PictureBox()
        Me.lbl45 = New System.Windows.Forms.Label()
        Me.pPic46 = New System.Windows.Forms.PictureBox()
        Me.lbl46 = New System.Windows.Forms.Label()
        Me.pPic47 = New System.Windows.Forms.PictureBox()
        Me.lbl47 = New System.Windows.Forms.Label()
        Me.pPic48 = New System.Windows.Forms.PictureBox()
        Me.lbl48 = New System.Windows.Forms.Label()
        Me.pPic49 = New System.Windows.Forms.PictureBox()
        Me.lbl49 = New System.Windows.Forms.Label()
        Me.pPic50 = New System.Windows.Forms.PictureBox()
        Me.lbl50 = New System.Windows.Forms.Label()
        Me.pPic51 = New System.Windows.Forms.PictureBox()
        Me.lbl51 = New System.Windows.Forms.Label()
        Me.pPic52 = New System.Windows.Forms.PictureBox()
        Me.lbl52 = New System.Windows.Forms.Label()
        Me.pPic53 = New System.Windows.Forms.PictureBox()
        Me.lbl53 = New System.Windows.Forms.Label()
        Me.pPic54 = New System.Windows.Forms.PictureBox()
        Me.lbl54 = New System.Windows.Forms.Label()
        Me.pPic55 = New System.Windows.Forms.PictureBox()
        Me.lbl55 = New System.Windows.Forms.Label()
        Me.pPic56 = New System.Windows.Forms.PictureBox()
        Me.lbl56 = New System.Windows.Forms.Label()
        Me.Pic = New System.Windows.Forms.PictureBox()
        Me.btnSortear = New System.Windows.Forms.Button()
        Me.pTiempo = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTiempo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblInformacion = New System.Windows.Forms.Label()
        Me.lblInformacion2 = New System.Windows.Forms.Label()
        Me.lblTurnoExtra = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pJugador1 = New System.Windows.Forms.PictureBox()
        Me.lblJugador1 = New System.Windows.Forms.Label()
        Me.lblPuntos1 = New System.Windows.Forms.Label()
        Me.lblPuntosPanel1 = New System.Windows.Forms.Label()
        Me.pJugador2 = New System.Windows.Forms.PictureBox()
        Me.lblJugador2 = New System.Windows.Forms.Label()
        Me.lblPuntos2 = New System.Windows.Forms.Label()
        Me.lblPuntosPanel2 = New System.Windows.Forms.Label()
        Me.pJugador3 = New System.Windows.Forms.PictureBox()
        Me.lblJugador3 = New System.Windows.Forms.Label()
        Me.lblPuntos3 = New System.Windows.Forms.Label()
        Me.lblPuntosPanel3 = New System.Windows.Forms.Label()
        Me.pJugador4 = New System.Windows.Forms.PictureBox()
        Me.lblJugador4 = New System.Windows.Forms.Label()
        Me.lblPuntos4 = New System.Windows.Forms.Label()
        Me.lblPuntosPanel4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnA = New System.Windows.Forms.Button()
        Me.btnB = New System.Windows.Forms.Button()
        Me.btnC = New System.Windows.Forms.Button()
        Me.btnD = New System.Windows.Forms.Button()
        Me.btnE = New System.Windows.Forms.Button()
        Me.btnF = New System.Windows.Forms.Button()
        Me.btnG = New System.Windows.Forms.Button()
        Me.btnH = New System.Windows.Forms.Button()
        Me.btnI = New System.Windows.Forms.Button()
        Me.btnJ = New System.Windows.Forms.Button()
        Me.btnK = New System.Windows.Forms.Button()
        Me.btnL = New System.Windows.Forms.Button()
        Me.btnM = New System.Windows.Forms.Button()
        Me.btnN = New System.Windows.Forms.Button()
        Me.btnÑ = New System.Windows.Forms.Button()
        Me.btnO = New System.Windows.Forms.Button()
        Me.btnP = New System.Windows.Forms.Button()
        Me.btnQ = New System.Windows.Forms.Button()
        Me.btnR = New System.Windows.Forms.Button()
        Me.btnS = New System.Windows.Forms.Button()
        Me.btnT = New System.Windows.Forms.Button()
        Me.btnU = New System.Windows.Forms.Button()
        Me.btnV = New System.Windows.Forms.Button()
        Me.btnW = New System.Windows.Forms.Button()
        Me.btnX = New System.Windows.Forms.Button()
        Me.btnY = New System.Windows.Forms.Button()
        Me.btnZ = New System.Windows.Forms.Button()
        Me.iImagenes = New System.Windows.Forms.ImageList(Me.components)
        Me.iImagenesRuleta = New System.Windows.Forms.ImageList(Me.components)
        Me.tReloj = New System.Windows.Forms.Timer(Me.components)
        Me.tJugador = New System.Windows.Forms.Timer(Me.components)
        Me.tNombreJugador = New System.Windows.Forms.Timer(Me.components)
        Me.tInformacion2 = New System.Windows.Forms.Timer(Me.components)
        Me.tParpadearSorteo = New System.Windows.Forms.Timer(Me.components)
        Me.tRegistro = New System.Windows.Forms.Timer(Me.components)
        Me.tContinuarPartida = New System.Windows.Forms.Timer(Me.components)
        Me.tBarra.SuspendLayout()
        Me.pTiempo.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'tBarra
        '
        Me.tBarra.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tNuevaPartida, Me.ToolStripSeparator1, Me.btnResolver, Me.tsFinalizarPanel, Me.tsOpciones, Me.tsInsertarPanel, Me.tsReglas, Me.ToolStripSeparator2, Me.tsAyuda, Me.tsAcercaDe, Me.ToolStripSeparator3, Me.btnRegistrar, Me.lblRegistro, Me.lblTiempoRegistro})
        Me.tBarra.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tBarra.Location = New System.Drawing.Point(0, 0)
        Me.tBarra.Name = "tBarra"
        Me.tBarra.Size = New System.Drawing.Size(960, 25)
        Me.tBarra.TabIndex = 0
        '
        'tNuevaPartida
        '
        Me.tNuevaPartida.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tNuevaPartida.Name = "tNuevaPartida"
        Me.tNuevaPartida.Text = "Nueva partida"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'btnResolver
        '
        Me.btnResolver.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnResolver.Name = "btnResolver"
        Me.btnResolver.Text = "Resolver panel"
        '
        'tsFinalizarPanel
        '
        Me.tsFinalizarPanel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsFinalizarPanel.Name = "tsFinalizarPanel"
        Me.tsFinalizarPanel.Text = "Finalizar Panel"
        '
        'tsOpciones
        '
        Me.tsOpciones.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsOpciones.Name = "tsOpciones"
        Me.tsOpciones.Text = "Opciones"
        '
        'tsInsertarPanel
        '
        Me.tsInsertarPanel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsInsertarPanel.Name = "tsInsertarPanel"
        Me.tsInsertarPanel.Text = "Insertar panel"
        '
        'tsReglas
        '
        Me.tsReglas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsReglas.Name = "tsReglas"
        Me.tsReglas.Text = "Reglas"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsAyuda
        '
        Me.tsAyuda.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsAyuda.Name = "tsAyuda"
        Me.tsAyuda.Text = "Ayuda"
        '
        'tsAcercaDe
        '
        Me.tsAcercaDe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsAcercaDe.Name = "tsAcercaDe"
        Me.tsAcercaDe.Text = "Acerca de"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'btnRegistrar
        '
        Me.btnRegistrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRegistrar.Name = "btnRegistrar"
        Me.btnRegistrar.Text = "Registrar"
        '
        'lblRegistro
        '
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Text = "Versión no registrada:"
        '
        'lblTiempoRegistro
        '
        Me.lblTiempoRegistro.Name = "lblTiempoRegistro"
        Me.lblTiempoRegistro.Text = "90"
        '
        'pPic1
        '
        Me.pPic1.Controls.Add(Me.lbl1)
        Me.pPic1.Location = New System.Drawing.Point(20, 40)
        Me.pPic1.Name = "pPic1"
        Me.pPic1.Size = New System.Drawing.Size(40, 50)
        Me.pPic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic1.TabStop = False
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl1.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Name = "lbl1"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1.Visible = False
        '
        'pPic2
        '
        Me.pPic2.Controls.Add(Me.lbl2)
        Me.pPic2.Location = New System.Drawing.Point(64, 40)
        Me.pPic2.Name = "pPic2"
        Me.pPic2.Size = New System.Drawing.Size(40, 50)
        Me.pPic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic2.TabStop = False
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl2.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Name = "lbl2"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl2.Visible = False
        '
        'pPic3
        '
        Me.pPic3.Controls.Add(Me.lbl3)
        Me.pPic3.Location = New System.Drawing.Point(108, 40)
        Me.pPic3.Name = "pPic3"
        Me.pPic3.Size = New System.Drawing.Size(40, 50)
        Me.pPic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic3.TabStop = False
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl3.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.White
        Me.lbl3.Name = "lbl3"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl3.Visible = False
        '
        'pPic4
        '
        Me.pPic4.Controls.Add(Me.lbl4)
        Me.pPic4.Location = New System.Drawing.Point(152, 40)
        Me.pPic4.Name = "pPic4"
        Me.pPic4.Size = New System.Drawing.Size(40, 50)
        Me.pPic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic4.TabStop = False
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl4.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.White
        Me.lbl4.Name = "lbl4"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl4.Visible = False
        '
        'pPic5
        '
        Me.pPic5.Controls.Add(Me.lbl5)
        Me.pPic5.Location = New System.Drawing.Point(196, 40)
        Me.pPic5.Name = "pPic5"
        Me.pPic5.Size = New System.Drawing.Size(40, 50)
        Me.pPic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic5.TabStop = False
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Transparent
        Me.lbl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl5.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.White
        Me.lbl5.Name = "lbl5"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl5.Visible = False
        '
        'pPic6
        '
        Me.pPic6.Controls.Add(Me.lbl6)
        Me.pPic6.Location = New System.Drawing.Point(240, 40)
        Me.pPic6.Name = "pPic6"
        Me.pPic6.Size = New System.Drawing.Size(40, 50)
        Me.pPic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic6.TabStop = False
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Transparent
        Me.lbl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl6.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.White
        Me.lbl6.Name = "lbl6"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl6.Visible = False
        '
        'pPic7
        '
        Me.pPic7.Controls.Add(Me.lbl7)
        Me.pPic7.Location = New System.Drawing.Point(284, 40)
        Me.pPic7.Name = "pPic7"
        Me.pPic7.Size = New System.Drawing.Size(40, 50)
        Me.pPic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic7.TabStop = False
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.Transparent
        Me.lbl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl7.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.White
        Me.lbl7.Name = "lbl7"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl7.Visible = False
        '
        'pPic8
        '
        Me.pPic8.Controls.Add(Me.lbl8)
        Me.pPic8.Location = New System.Drawing.Point(328, 40)
        Me.pPic8.Name = "pPic8"
        Me.pPic8.Size = New System.Drawing.Size(40, 50)
        Me.pPic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic8.TabStop = False
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.Transparent
        Me.lbl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl8.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.White
        Me.lbl8.Name = "lbl8"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl8.Visible = False
        '
        'pPic9
        '
        Me.pPic9.Controls.Add(Me.lbl9)
        Me.pPic9.Location = New System.Drawing.Point(372, 40)
        Me.pPic9.Name = "pPic9"
        Me.pPic9.Size = New System.Drawing.Size(40, 50)
        Me.pPic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic9.TabStop = False
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.Transparent
        Me.lbl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl9.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.White
        Me.lbl9.Name = "lbl9"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl9.Visible = False
        '
        'pPic10
        '
        Me.pPic10.Controls.Add(Me.lbl10)
        Me.pPic10.Location = New System.Drawing.Point(416, 40)
        Me.pPic10.Name = "pPic10"
        Me.pPic10.Size = New System.Drawing.Size(40, 50)
        Me.pPic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic10.TabStop = False
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.Transparent
        Me.lbl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl10.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.White
        Me.lbl10.Name = "lbl10"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl10.Visible = False
        '
        'pPic11
        '
        Me.pPic11.Controls.Add(Me.lbl11)
        Me.pPic11.Location = New System.Drawing.Point(460, 40)
        Me.pPic11.Name = "pPic11"
        Me.pPic11.Size = New System.Drawing.Size(40, 50)
        Me.pPic11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic11.TabStop = False
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.Transparent
        Me.lbl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl11.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.White
        Me.lbl11.Name = "lbl11"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl11.Visible = False
        '
        'pPic12
        '
        Me.pPic12.Controls.Add(Me.lbl12)
        Me.pPic12.Location = New System.Drawing.Point(504, 40)
        Me.pPic12.Name = "pPic12"
        Me.pPic12.Size = New System.Drawing.Size(40, 50)
        Me.pPic12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic12.TabStop = False
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.Transparent
        Me.lbl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl12.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.White
        Me.lbl12.Name = "lbl12"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl12.Visible = False
        '
        'pPic13
        '
        Me.pPic13.Controls.Add(Me.lbl13)
        Me.pPic13.Location = New System.Drawing.Point(548, 40)
        Me.pPic13.Name = "pPic13"
        Me.pPic13.Size = New System.Drawing.Size(40, 50)
        Me.pPic13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic13.TabStop = False
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.Transparent
        Me.lbl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl13.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.White
        Me.lbl13.Name = "lbl13"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl13.Visible = False
        '
        'pPic14
        '
        Me.pPic14.Controls.Add(Me.lbl14)
        Me.pPic14.Location = New System.Drawing.Point(592, 40)
        Me.pPic14.Name = "pPic14"
        Me.pPic14.Size = New System.Drawing.Size(40, 50)
        Me.pPic14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic14.TabStop = False
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.Transparent
        Me.lbl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl14.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.White
        Me.lbl14.Name = "lbl14"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl14.Visible = False
        '
        'pPic15
        '
        Me.pPic15.Controls.Add(Me.lbl15)
        Me.pPic15.Location = New System.Drawing.Point(20, 94)
        Me.pPic15.Name = "pPic15"
        Me.pPic15.Size = New System.Drawing.Size(40, 50)
        Me.pPic15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic15.TabStop = False
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.Transparent
        Me.lbl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl15.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.White
        Me.lbl15.Name = "lbl15"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl15.Visible = False
        '
        'pPic16
        '
        Me.pPic16.Controls.Add(Me.lbl16)
        Me.pPic16.Location = New System.Drawing.Point(64, 94)
        Me.pPic16.Name = "pPic16"
        Me.pPic16.Size = New System.Drawing.Size(40, 50)
        Me.pPic16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic16.TabStop = False
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.Transparent
        Me.lbl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl16.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.ForeColor = System.Drawing.Color.White
        Me.lbl16.Name = "lbl16"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl16.Visible = False
        '
        'pPic17
        '
        Me.pPic17.Controls.Add(Me.lbl17)
        Me.pPic17.Location = New System.Drawing.Point(108, 94)
        Me.pPic17.Name = "pPic17"
        Me.pPic17.Size = New System.Drawing.Size(40, 50)
        Me.pPic17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic17.TabStop = False
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.Transparent
        Me.lbl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl17.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.ForeColor = System.Drawing.Color.White
        Me.lbl17.Name = "lbl17"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl17.Visible = False
        '
        'pPic18
        '
        Me.pPic18.Controls.Add(Me.lbl18)
        Me.pPic18.Location = New System.Drawing.Point(152, 94)
        Me.pPic18.Name = "pPic18"
        Me.pPic18.Size = New System.Drawing.Size(40, 50)
        Me.pPic18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic18.TabStop = False
        '
        'lbl18
        '
        Me.lbl18.BackColor = System.Drawing.Color.Transparent
        Me.lbl18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl18.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.ForeColor = System.Drawing.Color.White
        Me.lbl18.Name = "lbl18"
        Me.lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl18.Visible = False
        '
        'pPic19
        '
        Me.pPic19.Controls.Add(Me.lbl19)
        Me.pPic19.Location = New System.Drawing.Point(196, 94)
        Me.pPic19.Name = "pPic19"
        Me.pPic19.Size = New System.Drawing.Size(40, 50)
        Me.pPic19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic19.TabStop = False
        '
        'lbl19
        '
        Me.lbl19.BackColor = System.Drawing.Color.Transparent
        Me.lbl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl19.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19.ForeColor = System.Drawing.Color.White
        Me.lbl19.Name = "lbl19"
        Me.lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl19.Visible = False
        '
        'pPic20
        '
        Me.pPic20.Controls.Add(Me.lbl20)
        Me.pPic20.Location = New System.Drawing.Point(240, 94)
        Me.pPic20.Name = "pPic20"
        Me.pPic20.Size = New System.Drawing.Size(40, 50)
        Me.pPic20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic20.TabStop = False
        '
        'lbl20
        '
        Me.lbl20.BackColor = System.Drawing.Color.Transparent
        Me.lbl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl20.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.ForeColor = System.Drawing.Color.White
        Me.lbl20.Name = "lbl20"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl20.Visible = False
        '
        'pPic21
        '
        Me.pPic21.Controls.Add(Me.lbl21)
        Me.pPic21.Location = New System.Drawing.Point(284, 94)
        Me.pPic21.Name = "pPic21"
        Me.pPic21.Size = New System.Drawing.Size(40, 50)
        Me.pPic21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic21.TabStop = False
        '
        'lbl21
        '
        Me.lbl21.BackColor = System.Drawing.Color.Transparent
        Me.lbl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl21.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21.ForeColor = System.Drawing.Color.White
        Me.lbl21.Name = "lbl21"
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl21.Visible = False
        '
        'pPic22
        '
        Me.pPic22.Controls.Add(Me.lbl22)
        Me.pPic22.Location = New System.Drawing.Point(328, 94)
        Me.pPic22.Name = "pPic22"
        Me.pPic22.Size = New System.Drawing.Size(40, 50)
        Me.pPic22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic22.TabStop = False
        '
        'lbl22
        '
        Me.lbl22.BackColor = System.Drawing.Color.Transparent
        Me.lbl22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl22.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22.ForeColor = System.Drawing.Color.White
        Me.lbl22.Name = "lbl22"
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl22.Visible = False
        '
        'pPic23
        '
        Me.pPic23.Controls.Add(Me.lbl23)
        Me.pPic23.Location = New System.Drawing.Point(372, 94)
        Me.pPic23.Name = "pPic23"
        Me.pPic23.Size = New System.Drawing.Size(40, 50)
        Me.pPic23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic23.TabStop = False
        '
        'lbl23
        '
        Me.lbl23.BackColor = System.Drawing.Color.Transparent
        Me.lbl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl23.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23.ForeColor = System.Drawing.Color.White
        Me.lbl23.Name = "lbl23"
        Me.lbl23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl23.Visible = False
        '
        'pPic24
        '
        Me.pPic24.Controls.Add(Me.lbl24)
        Me.pPic24.Location = New System.Drawing.Point(416, 94)
        Me.pPic24.Name = "pPic24"
        Me.pPic24.Size = New System.Drawing.Size(40, 50)
        Me.pPic24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic24.TabStop = False
        '
        'lbl24
        '
        Me.lbl24.BackColor = System.Drawing.Color.Transparent
        Me.lbl24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl24.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24.ForeColor = System.Drawing.Color.White
        Me.lbl24.Name = "lbl24"
        Me.lbl24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl24.Visible = False
        '
        'pPic25
        '
        Me.pPic25.Controls.Add(Me.lbl25)
        Me.pPic25.Location = New System.Drawing.Point(460, 94)
        Me.pPic25.Name = "pPic25"
        Me.pPic25.Size = New System.Drawing.Size(40, 50)
        Me.pPic25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic25.TabStop = False
        '
        'lbl25
        '
        Me.lbl25.BackColor = System.Drawing.Color.Transparent
        Me.lbl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl25.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25.ForeColor = System.Drawing.Color.White
        Me.lbl25.Name = "lbl25"
        Me.lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl25.Visible = False
        '
        'pPic26
        '
        Me.pPic26.Controls.Add(Me.lbl26)
        Me.pPic26.Location = New System.Drawing.Point(504, 94)
        Me.pPic26.Name = "pPic26"
        Me.pPic26.Size = New System.Drawing.Size(40, 50)
        Me.pPic26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic26.TabStop = False
        '
        'lbl26
        '
        Me.lbl26.BackColor = System.Drawing.Color.Transparent
        Me.lbl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl26.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26.ForeColor = System.Drawing.Color.White
        Me.lbl26.Name = "lbl26"
        Me.lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl26.Visible = False
        '
        'pPic27
        '
        Me.pPic27.Controls.Add(Me.lbl27)
        Me.pPic27.Location = New System.Drawing.Point(548, 94)
        Me.pPic27.Name = "pPic27"
        Me.pPic27.Size = New System.Drawing.Size(40, 50)
        Me.pPic27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic27.TabStop = False
        '
        'lbl27
        '
        Me.lbl27.BackColor = System.Drawing.Color.Transparent
        Me.lbl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl27.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27.ForeColor = System.Drawing.Color.White
        Me.lbl27.Name = "lbl27"
        Me.lbl27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl27.Visible = False
        '
        'pPic28
        '
        Me.pPic28.Controls.Add(Me.lbl28)
        Me.pPic28.Location = New System.Drawing.Point(592, 94)
        Me.pPic28.Name = "pPic28"
        Me.pPic28.Size = New System.Drawing.Size(40, 50)
        Me.pPic28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic28.TabStop = False
        '
        'lbl28
        '
        Me.lbl28.BackColor = System.Drawing.Color.Transparent
        Me.lbl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl28.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28.ForeColor = System.Drawing.Color.White
        Me.lbl28.Name = "lbl28"
        Me.lbl28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl28.Visible = False
        '
        'pPic29
        '
        Me.pPic29.Controls.Add(Me.lbl29)
        Me.pPic29.Location = New System.Drawing.Point(20, 148)
        Me.pPic29.Name = "pPic29"
        Me.pPic29.Size = New System.Drawing.Size(40, 50)
        Me.pPic29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic29.TabStop = False
        '
        'lbl29
        '
        Me.lbl29.BackColor = System.Drawing.Color.Transparent
        Me.lbl29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl29.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29.ForeColor = System.Drawing.Color.White
        Me.lbl29.Name = "lbl29"
        Me.lbl29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl29.Visible = False
        '
        'pPic30
        '
        Me.pPic30.Controls.Add(Me.lbl30)
        Me.pPic30.Location = New System.Drawing.Point(64, 148)
        Me.pPic30.Name = "pPic30"
        Me.pPic30.Size = New System.Drawing.Size(40, 50)
        Me.pPic30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic30.TabStop = False
        '
        'lbl30
        '
        Me.lbl30.BackColor = System.Drawing.Color.Transparent
        Me.lbl30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl30.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30.ForeColor = System.Drawing.Color.White
        Me.lbl30.Name = "lbl30"
        Me.lbl30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl30.Visible = False
        '
        'pPic31
        '
        Me.pPic31.Controls.Add(Me.lbl31)
        Me.pPic31.Location = New System.Drawing.Point(108, 148)
        Me.pPic31.Name = "pPic31"
        Me.pPic31.Size = New System.Drawing.Size(40, 50)
        Me.pPic31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic31.TabStop = False
        '
        'lbl31
        '
        Me.lbl31.BackColor = System.Drawing.Color.Transparent
        Me.lbl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl31.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31.ForeColor = System.Drawing.Color.White
        Me.lbl31.Name = "lbl31"
        Me.lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl31.Visible = False
        '
        'pPic32
        '
        Me.pPic32.Controls.Add(Me.lbl32)
        Me.pPic32.Location = New System.Drawing.Point(152, 148)
        Me.pPic32.Name = "pPic32"
        Me.pPic32.Size = New System.Drawing.Size(40, 50)
        Me.pPic32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic32.TabStop = False
        '
        'lbl32
        '
        Me.lbl32.BackColor = System.Drawing.Color.Transparent
        Me.lbl32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl32.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32.ForeColor = System.Drawing.Color.White
        Me.lbl32.Name = "lbl32"
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl32.Visible = False
        '
        'pPic33
        '
        Me.pPic33.Controls.Add(Me.lbl33)
        Me.pPic33.Location = New System.Drawing.Point(196, 148)
        Me.pPic33.Name = "pPic33"
        Me.pPic33.Size = New System.Drawing.Size(40, 50)
        Me.pPic33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic33.TabStop = False
        '
        'lbl33
        '
        Me.lbl33.BackColor = System.Drawing.Color.Transparent
        Me.lbl33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl33.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl33.ForeColor = System.Drawing.Color.White
        Me.lbl33.Name = "lbl33"
        Me.lbl33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl33.Visible = False
        '
        'pPic34
        '
        Me.pPic34.Controls.Add(Me.lbl34)
        Me.pPic34.Location = New System.Drawing.Point(240, 148)
        Me.pPic34.Name = "pPic34"
        Me.pPic34.Size = New System.Drawing.Size(40, 50)
        Me.pPic34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic34.TabStop = False
        '
        'lbl34
        '
        Me.lbl34.BackColor = System.Drawing.Color.Transparent
        Me.lbl34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl34.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl34.ForeColor = System.Drawing.Color.White
        Me.lbl34.Name = "lbl34"
        Me.lbl34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl34.Visible = False
        '
        'pPic35
        '
        Me.pPic35.Controls.Add(Me.lbl35)
        Me.pPic35.Location = New System.Drawing.Point(284, 148)
        Me.pPic35.Name = "pPic35"
        Me.pPic35.Size = New System.Drawing.Size(40, 50)
        Me.pPic35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic35.TabStop = False
        '
        'lbl35
        '
        Me.lbl35.BackColor = System.Drawing.Color.Transparent
        Me.lbl35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl35.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl35.ForeColor = System.Drawing.Color.White
        Me.lbl35.Name = "lbl35"
        Me.lbl35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl35.Visible = False
        '
        'pPic36
        '
        Me.pPic36.Controls.Add(Me.lbl36)
        Me.pPic36.Location = New System.Drawing.Point(328, 148)
        Me.pPic36.Name = "pPic36"
        Me.pPic36.Size = New System.Drawing.Size(40, 50)
        Me.pPic36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic36.TabStop = False
        '
        'lbl36
        '
        Me.lbl36.BackColor = System.Drawing.Color.Transparent
        Me.lbl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl36.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl36.ForeColor = System.Drawing.Color.White
        Me.lbl36.Name = "lbl36"
        Me.lbl36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl36.Visible = False
        '
        'pPic37
        '
        Me.pPic37.Controls.Add(Me.lbl37)
        Me.pPic37.Location = New System.Drawing.Point(372, 148)
        Me.pPic37.Name = "pPic37"
        Me.pPic37.Size = New System.Drawing.Size(40, 50)
        Me.pPic37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic37.TabStop = False
        '
        'lbl37
        '
        Me.lbl37.BackColor = System.Drawing.Color.Transparent
        Me.lbl37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl37.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl37.ForeColor = System.Drawing.Color.White
        Me.lbl37.Name = "lbl37"
        Me.lbl37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl37.Visible = False
        '
        'pPic38
        '
        Me.pPic38.Controls.Add(Me.lbl38)
        Me.pPic38.Location = New System.Drawing.Point(416, 148)
        Me.pPic38.Name = "pPic38"
        Me.pPic38.Size = New System.Drawing.Size(40, 50)
        Me.pPic38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic38.TabStop = False
        '
        'lbl38
        '
        Me.lbl38.BackColor = System.Drawing.Color.Transparent
        Me.lbl38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl38.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl38.ForeColor = System.Drawing.Color.White
        Me.lbl38.Name = "lbl38"
        Me.lbl38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl38.Visible = False
        '
        'pPic39
        '
        Me.pPic39.Controls.Add(Me.lbl39)
        Me.pPic39.Location = New System.Drawing.Point(460, 148)
        Me.pPic39.Name = "pPic39"
        Me.pPic39.Size = New System.Drawing.Size(40, 50)
        Me.pPic39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic39.TabStop = False
        '
        'lbl39
        '
        Me.lbl39.BackColor = System.Drawing.Color.Transparent
        Me.lbl39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl39.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39.ForeColor = System.Drawing.Color.White
        Me.lbl39.Name = "lbl39"
        Me.lbl39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl39.Visible = False
        '
        'pPic40
        '
        Me.pPic40.Controls.Add(Me.lbl40)
        Me.pPic40.Location = New System.Drawing.Point(504, 148)
        Me.pPic40.Name = "pPic40"
        Me.pPic40.Size = New System.Drawing.Size(40, 50)
        Me.pPic40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic40.TabStop = False
        '
        'lbl40
        '
        Me.lbl40.BackColor = System.Drawing.Color.Transparent
        Me.lbl40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl40.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl40.ForeColor = System.Drawing.Color.White
        Me.lbl40.Name = "lbl40"
        Me.lbl40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl40.Visible = False
        '
        'pPic41
        '
        Me.pPic41.Controls.Add(Me.lbl41)
        Me.pPic41.Location = New System.Drawing.Point(548, 148)
        Me.pPic41.Name = "pPic41"
        Me.pPic41.Size = New System.Drawing.Size(40, 50)
        Me.pPic41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic41.TabStop = False
        '
        'lbl41
        '
        Me.lbl41.BackColor = System.Drawing.Color.Transparent
        Me.lbl41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl41.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl41.ForeColor = System.Drawing.Color.White
        Me.lbl41.Name = "lbl41"
        Me.lbl41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl41.Visible = False
        '
        'pPic42
        '
        Me.pPic42.Controls.Add(Me.lbl42)
        Me.pPic42.Location = New System.Drawing.Point(592, 148)
        Me.pPic42.Name = "pPic42"
        Me.pPic42.Size = New System.Drawing.Size(40, 50)
        Me.pPic42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic42.TabStop = False
        '
        'lbl42
        '
        Me.lbl42.BackColor = System.Drawing.Color.Transparent
        Me.lbl42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl42.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl42.ForeColor = System.Drawing.Color.White
        Me.lbl42.Name = "lbl42"
        Me.lbl42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl42.Visible = False
        '
        'pPic43
        '
        Me.pPic43.Controls.Add(Me.lbl43)
        Me.pPic43.Location = New System.Drawing.Point(20, 202)
        Me.pPic43.Name = "pPic43"
        Me.pPic43.Size = New System.Drawing.Size(40, 50)
        Me.pPic43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic43.TabStop = False
        '
        'lbl43
        '
        Me.lbl43.BackColor = System.Drawing.Color.Transparent
        Me.lbl43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl43.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl43.ForeColor = System.Drawing.Color.White
        Me.lbl43.Name = "lbl43"
        Me.lbl43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl43.Visible = False
        '
        'pPic44
        '
        Me.pPic44.Controls.Add(Me.lbl44)
        Me.pPic44.Location = New System.Drawing.Point(64, 202)
        Me.pPic44.Name = "pPic44"
        Me.pPic44.Size = New System.Drawing.Size(40, 50)
        Me.pPic44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic44.TabStop = False
        '
        'lbl44
        '
        Me.lbl44.BackColor = System.Drawing.Color.Transparent
        Me.lbl44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl44.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl44.ForeColor = System.Drawing.Color.White
        Me.lbl44.Name = "lbl44"
        Me.lbl44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl44.Visible = False
        '
        'pPic45
        '
        Me.pPic45.Controls.Add(Me.lbl45)
        Me.pPic45.Location = New System.Drawing.Point(108, 202)
        Me.pPic45.Name = "pPic45"
        Me.pPic45.Size = New System.Drawing.Size(40, 50)
        Me.pPic45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic45.TabStop = False
        '
        'lbl45
        '
        Me.lbl45.BackColor = System.Drawing.Color.Transparent
        Me.lbl45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl45.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl45.ForeColor = System.Drawing.Color.White
        Me.lbl45.Name = "lbl45"
        Me.lbl45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl45.Visible = False
        '
        'pPic46
        '
        Me.pPic46.Controls.Add(Me.lbl46)
        Me.pPic46.Location = New System.Drawing.Point(152, 202)
        Me.pPic46.Name = "pPic46"
        Me.pPic46.Size = New System.Drawing.Size(40, 50)
        Me.pPic46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic46.TabStop = False
        '
        'lbl46
        '
        Me.lbl46.BackColor = System.Drawing.Color.Transparent
        Me.lbl46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl46.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl46.ForeColor = System.Drawing.Color.White
        Me.lbl46.Name = "lbl46"
        Me.lbl46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl46.Visible = False
        '
        'pPic47
        '
        Me.pPic47.Controls.Add(Me.lbl47)
        Me.pPic47.Location = New System.Drawing.Point(196, 202)
        Me.pPic47.Name = "pPic47"
        Me.pPic47.Size = New System.Drawing.Size(40, 50)
        Me.pPic47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic47.TabStop = False
        '
        'lbl47
        '
        Me.lbl47.BackColor = System.Drawing.Color.Transparent
        Me.lbl47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl47.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl47.ForeColor = System.Drawing.Color.White
        Me.lbl47.Name = "lbl47"
        Me.lbl47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl47.Visible = False
        '
        'pPic48
        '
        Me.pPic48.Controls.Add(Me.lbl48)
        Me.pPic48.Location = New System.Drawing.Point(240, 202)
        Me.pPic48.Name = "pPic48"
        Me.pPic48.Size = New System.Drawing.Size(40, 50)
        Me.pPic48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic48.TabStop = False
        '
        'lbl48
        '
        Me.lbl48.BackColor = System.Drawing.Color.Transparent
        Me.lbl48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl48.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl48.ForeColor = System.Drawing.Color.White
        Me.lbl48.Name = "lbl48"
        Me.lbl48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl48.Visible = False
        '
        'pPic49
        '
        Me.pPic49.Controls.Add(Me.lbl49)
        Me.pPic49.Location = New System.Drawing.Point(284, 202)
        Me.pPic49.Name = "pPic49"
        Me.pPic49.Size = New System.Drawing.Size(40, 50)
        Me.pPic49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic49.TabStop = False
        '
        'lbl49
        '
        Me.lbl49.BackColor = System.Drawing.Color.Transparent
        Me.lbl49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl49.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl49.ForeColor = System.Drawing.Color.White
        Me.lbl49.Name = "lbl49"
        Me.lbl49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl49.Visible = False
        '
        'pPic50
        '
        Me.pPic50.Controls.Add(Me.lbl50)
        Me.pPic50.Location = New System.Drawing.Point(328, 202)
        Me.pPic50.Name = "pPic50"
        Me.pPic50.Size = New System.Drawing.Size(40, 50)
        Me.pPic50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic50.TabStop = False
        '
        'lbl50
        '
        Me.lbl50.BackColor = System.Drawing.Color.Transparent
        Me.lbl50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl50.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl50.ForeColor = System.Drawing.Color.White
        Me.lbl50.Name = "lbl50"
        Me.lbl50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl50.Visible = False
        '
        'pPic51
        '
        Me.pPic51.Controls.Add(Me.lbl51)
        Me.pPic51.Location = New System.Drawing.Point(372, 202)
        Me.pPic51.Name = "pPic51"
        Me.pPic51.Size = New System.Drawing.Size(40, 50)
        Me.pPic51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic51.TabStop = False
        '
        'lbl51
        '
        Me.lbl51.BackColor = System.Drawing.Color.Transparent
        Me.lbl51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl51.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl51.ForeColor = System.Drawing.Color.White
        Me.lbl51.Name = "lbl51"
        Me.lbl51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl51.Visible = False
        '
        'pPic52
        '
        Me.pPic52.Controls.Add(Me.lbl52)
        Me.pPic52.Location = New System.Drawing.Point(416, 202)
        Me.pPic52.Name = "pPic52"
        Me.pPic52.Size = New System.Drawing.Size(40, 50)
        Me.pPic52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic52.TabStop = False
        '
        'lbl52
        '
        Me.lbl52.BackColor = System.Drawing.Color.Transparent
        Me.lbl52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl52.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl52.ForeColor = System.Drawing.Color.White
        Me.lbl52.Name = "lbl52"
        Me.lbl52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl52.Visible = False
        '
        'pPic53
        '
        Me.pPic53.Controls.Add(Me.lbl53)
        Me.pPic53.Location = New System.Drawing.Point(460, 202)
        Me.pPic53.Name = "pPic53"
        Me.pPic53.Size = New System.Drawing.Size(40, 50)
        Me.pPic53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic53.TabStop = False
        '
        'lbl53
        '
        Me.lbl53.BackColor = System.Drawing.Color.Transparent
        Me.lbl53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl53.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl53.ForeColor = System.Drawing.Color.White
        Me.lbl53.Name = "lbl53"
        Me.lbl53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl53.Visible = False
        '
        'pPic54
        '
        Me.pPic54.Controls.Add(Me.lbl54)
        Me.pPic54.Location = New System.Drawing.Point(504, 202)
        Me.pPic54.Name = "pPic54"
        Me.pPic54.Size = New System.Drawing.Size(40, 50)
        Me.pPic54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic54.TabStop = False
        '
        'lbl54
        '
        Me.lbl54.BackColor = System.Drawing.Color.Transparent
        Me.lbl54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl54.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl54.ForeColor = System.Drawing.Color.White
        Me.lbl54.Name = "lbl54"
        Me.lbl54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl54.Visible = False
        '
        'pPic55
        '
        Me.pPic55.Controls.Add(Me.lbl55)
        Me.pPic55.Location = New System.Drawing.Point(548, 202)
        Me.pPic55.Name = "pPic55"
        Me.pPic55.Size = New System.Drawing.Size(40, 50)
        Me.pPic55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic55.TabStop = False
        '
        'lbl55
        '
        Me.lbl55.BackColor = System.Drawing.Color.Transparent
        Me.lbl55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl55.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl55.ForeColor = System.Drawing.Color.White
        Me.lbl55.Name = "lbl55"
        Me.lbl55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl55.Visible = False
        '
        'pPic56
        '
        Me.pPic56.Controls.Add(Me.lbl56)
        Me.pPic56.Location = New System.Drawing.Point(592, 202)
        Me.pPic56.Name = "pPic56"
        Me.pPic56.Size = New System.Drawing.Size(40, 50)
        Me.pPic56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pPic56.TabStop = False
        '
        'lbl56
        '
        Me.lbl56.BackColor = System.Drawing.Color.Transparent
        Me.lbl56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl56.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl56.ForeColor = System.Drawing.Color.White
        Me.lbl56.Name = "lbl56"
        Me.lbl56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl56.Visible = False
        '
        'lblInformacion
        '
        Me.lblInformacion.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformacion.ForeColor = System.Drawing.Color.Blue
        Me.lblInformacion.Location = New System.Drawing.Point(20, 262)
        Me.lblInformacion.Name = "lblInformacion"
        Me.lblInformacion.Size = New System.Drawing.Size(616, 24)
        Me.lblInformacion.Text = ""
        '
        'lblInformacion2
        '
        Me.lblInformacion2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInformacion2.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblInformacion2.Location = New System.Drawing.Point(20, 288)
        Me.lblInformacion2.Name = "lblInformacion2"
        Me.lblInformacion2.Size = New System.Drawing.Size(616, 24)
        Me.lblInformacion2.Text = ""
        '
        'lblTurnoExtra
        '
        Me.lblTurnoExtra.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnoExtra.ForeColor = System.Drawing.Color.Red
        Me.lblTurnoExtra.Visible = False
        Me.lblTurnoExtra.Location = New System.Drawing.Point(20, 314)
        Me.lblTurnoExtra.Name = "lblTurnoExtra"
        Me.lblTurnoExtra.Size = New System.Drawing.Size(200, 20)
        Me.lblTurnoExtra.Text = "Turno extra"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.pJugador1)
        Me.Panel5.Controls.Add(Me.lblJugador1)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.lblPuntos1)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.lblPuntosPanel1)
        Me.Panel5.Controls.Add(Me.pJugador2)
        Me.Panel5.Controls.Add(Me.lblJugador2)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.lblPuntos2)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.lblPuntosPanel2)
        Me.Panel5.Controls.Add(Me.pJugador3)
        Me.Panel5.Controls.Add(Me.lblJugador3)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.lblPuntos3)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.lblPuntosPanel3)
        Me.Panel5.Controls.Add(Me.pJugador4)
        Me.Panel5.Controls.Add(Me.lblJugador4)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.lblPuntos4)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.lblPuntosPanel4)
        Me.Panel5.Location = New System.Drawing.Point(20, 340)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(616, 110)
        '
        'pJugador1
        '
        Me.pJugador1.BackColor = System.Drawing.Color.SteelBlue
        Me.pJugador1.Location = New System.Drawing.Point(4, 6)
        Me.pJugador1.Name = "pJugador1"
        Me.pJugador1.Size = New System.Drawing.Size(24, 24)
        Me.pJugador1.TabStop = False
        '
        'lblJugador1
        '
        Me.lblJugador1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJugador1.ForeColor = System.Drawing.Color.Green
        Me.lblJugador1.Location = New System.Drawing.Point(32, 8)
        Me.lblJugador1.Name = "lblJugador1"
        Me.lblJugador1.Size = New System.Drawing.Size(118, 20)
        Me.lblJugador1.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 18)
        Me.Label6.Text = "Total:"
        '
        'lblPuntos1
        '
        Me.lblPuntos1.Location = New System.Drawing.Point(76, 40)
        Me.lblPuntos1.Name = "lblPuntos1"
        Me.lblPuntos1.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntos1.Text = "0"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(4, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 18)
        Me.Label10.Text = "Panel:"
        '
        'lblPuntosPanel1
        '
        Me.lblPuntosPanel1.Location = New System.Drawing.Point(76, 70)
        Me.lblPuntosPanel1.Name = "lblPuntosPanel1"
        Me.lblPuntosPanel1.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntosPanel1.Text = "0"
        '
        'pJugador2
        '
        Me.pJugador2.BackColor = System.Drawing.Color.IndianRed
        Me.pJugador2.Location = New System.Drawing.Point(157, 6)
        Me.pJugador2.Name = "pJugador2"
        Me.pJugador2.Size = New System.Drawing.Size(24, 24)
        Me.pJugador2.TabStop = False
        '
        'lblJugador2
        '
        Me.lblJugador2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJugador2.ForeColor = System.Drawing.Color.Green
        Me.lblJugador2.Location = New System.Drawing.Point(185, 8)
        Me.lblJugador2.Name = "lblJugador2"
        Me.lblJugador2.Size = New System.Drawing.Size(118, 20)
        Me.lblJugador2.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(157, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 18)
        Me.Label7.Text = "Total:"
        '
        'lblPuntos2
        '
        Me.lblPuntos2.Location = New System.Drawing.Point(229, 40)
        Me.lblPuntos2.Name = "lblPuntos2"
        Me.lblPuntos2.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntos2.Text = "0"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(157, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 18)
        Me.Label11.Text = "Panel:"
        '
        'lblPuntosPanel2
        '
        Me.lblPuntosPanel2.Location = New System.Drawing.Point(229, 70)
        Me.lblPuntosPanel2.Name = "lblPuntosPanel2"
        Me.lblPuntosPanel2.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntosPanel2.Text = "0"
        '
        'pJugador3
        '
        Me.pJugador3.BackColor = System.Drawing.Color.SeaGreen
        Me.pJugador3.Location = New System.Drawing.Point(310, 6)
        Me.pJugador3.Name = "pJugador3"
        Me.pJugador3.Size = New System.Drawing.Size(24, 24)
        Me.pJugador3.TabStop = False
        '
        'lblJugador3
        '
        Me.lblJugador3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJugador3.ForeColor = System.Drawing.Color.Green
        Me.lblJugador3.Location = New System.Drawing.Point(338, 8)
        Me.lblJugador3.Name = "lblJugador3"
        Me.lblJugador3.Size = New System.Drawing.Size(118, 20)
        Me.lblJugador3.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(310, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 18)
        Me.Label8.Text = "Total:"
        '
        'lblPuntos3
        '
        Me.lblPuntos3.Location = New System.Drawing.Point(382, 40)
        Me.lblPuntos3.Name = "lblPuntos3"
        Me.lblPuntos3.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntos3.Text = "0"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(310, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 18)
        Me.Label12.Text = "Panel:"
        '
        'lblPuntosPanel3
        '
        Me.lblPuntosPanel3.Location = New System.Drawing.Point(382, 70)
        Me.lblPuntosPanel3.Name = "lblPuntosPanel3"
        Me.lblPuntosPanel3.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntosPanel3.Text = "0"
        '
        'pJugador4
        '
        Me.pJugador4.BackColor = System.Drawing.Color.Goldenrod
        Me.pJugador4.Location = New System.Drawing.Point(463, 6)
        Me.pJugador4.Name = "pJugador4"
        Me.pJugador4.Size = New System.Drawing.Size(24, 24)
        Me.pJugador4.TabStop = False
        '
        'lblJugador4
        '
        Me.lblJugador4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJugador4.ForeColor = System.Drawing.Color.Green
        Me.lblJugador4.Location = New System.Drawing.Point(491, 8)
        Me.lblJugador4.Name = "lblJugador4"
        Me.lblJugador4.Size = New System.Drawing.Size(118, 20)
        Me.lblJugador4.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(463, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 18)
        Me.Label9.Text = "Total:"
        '
        'lblPuntos4
        '
        Me.lblPuntos4.Location = New System.Drawing.Point(535, 40)
        Me.lblPuntos4.Name = "lblPuntos4"
        Me.lblPuntos4.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntos4.Text = "0"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(463, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 18)
        Me.Label13.Text = "Panel:"
        '
        'lblPuntosPanel4
        '
        Me.lblPuntosPanel4.Location = New System.Drawing.Point(535, 70)
        Me.lblPuntosPanel4.Name = "lblPuntosPanel4"
        Me.lblPuntosPanel4.Size = New System.Drawing.Size(70, 18)
        Me.lblPuntosPanel4.Text = "0"
        '
        'Pic
        '
        Me.Pic.Location = New System.Drawing.Point(670, 40)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(260, 260)
        Me.Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic.TabStop = False
        '
        'btnSortear
        '
        Me.btnSortear.BackColor = System.Drawing.Color.LightCyan
        Me.btnSortear.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSortear.Location = New System.Drawing.Point(720, 306)
        Me.btnSortear.Name = "btnSortear"
        Me.btnSortear.Size = New System.Drawing.Size(160, 36)
        Me.btnSortear.TabIndex = 1
        Me.btnSortear.Text = "Sortear"
        Me.btnSortear.UseVisualStyleBackColor = False
        '
        'pTiempo
        '
        Me.pTiempo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pTiempo.Controls.Add(Me.Label2)
        Me.pTiempo.Controls.Add(Me.lblTiempo)
        Me.pTiempo.Controls.Add(Me.Label4)
        Me.pTiempo.Controls.Add(Me.Label5)
        Me.pTiempo.Location = New System.Drawing.Point(670, 350)
        Me.pTiempo.Name = "pTiempo"
        Me.pTiempo.Size = New System.Drawing.Size(260, 100)
        '
        'Label2
        '
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Location = New System.Drawing.Point(6, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 18)
        Me.Label2.Text = "Tiempo del turno"
        '
        'lblTiempo
        '
        Me.lblTiempo.Font = New System.Drawing.Font("Verdana", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTiempo.ForeColor = System.Drawing.Color.Red
        Me.lblTiempo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTiempo.Location = New System.Drawing.Point(6, 28)
        Me.lblTiempo.Name = "lblTiempo"
        Me.lblTiempo.Size = New System.Drawing.Size(246, 40)
        Me.lblTiempo.Text = "20"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 18)
        Me.Label4.Text = "segundos"
        '
        'Label5
        '
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Location = New System.Drawing.Point(132, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 18)
        Me.Label5.Text = "restantes"
        '
        'btnA
        '
        Me.btnA.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA.Location = New System.Drawing.Point(20, 466)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(40, 36)
        Me.btnA.TabIndex = 10
        Me.btnA.Text = "A"
        Me.btnA.UseVisualStyleBackColor = True
        '
        'btnB
        '
        Me.btnB.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB.Location = New System.Drawing.Point(64, 466)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(40, 36)
        Me.btnB.TabIndex = 11
        Me.btnB.Text = "B"
        Me.btnB.UseVisualStyleBackColor = True
        '
        'btnC
        '
        Me.btnC.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.Location = New System.Drawing.Point(108, 466)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(40, 36)
        Me.btnC.TabIndex = 12
        Me.btnC.Text = "C"
        Me.btnC.UseVisualStyleBackColor = True
        '
        'btnD
        '
        Me.btnD.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD.Location = New System.Drawing.Point(152, 466)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(40, 36)
        Me.btnD.TabIndex = 13
        Me.btnD.Text = "D"
        Me.btnD.UseVisualStyleBackColor = True
        '
        'btnE
        '
        Me.btnE.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE.Location = New System.Drawing.Point(196, 466)
        Me.btnE.Name = "btnE"
        Me.btnE.Size = New System.Drawing.Size(40, 36)
        Me.btnE.TabIndex = 14
        Me.btnE.Text = "E"
        Me.btnE.UseVisualStyleBackColor = True
        '
        'btnF
        '
        Me.btnF.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF.Location = New System.Drawing.Point(240, 466)
        Me.btnF.Name = "btnF"
        Me.btnF.Size = New System.Drawing.Size(40, 36)
        Me.btnF.TabIndex = 15
        Me.btnF.Text = "F"
        Me.btnF.UseVisualStyleBackColor = True
        '
        'btnG
        '
        Me.btnG.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG.Location = New System.Drawing.Point(284, 466)
        Me.btnG.Name = "btnG"
        Me.btnG.Size = New System.Drawing.Size(40, 36)
        Me.btnG.TabIndex = 16
        Me.btnG.Text = "G"
        Me.btnG.UseVisualStyleBackColor = True
        '
        'btnH
        '
        Me.btnH.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH.Location = New System.Drawing.Point(328, 466)
        Me.btnH.Name = "btnH"
        Me.btnH.Size = New System.Drawing.Size(40, 36)
        Me.btnH.TabIndex = 17
        Me.btnH.Text = "H"
        Me.btnH.UseVisualStyleBackColor = True
        '
        'btnI
        '
        Me.btnI.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI.Location = New System.Drawing.Point(372, 466)
        Me.btnI.Name = "btnI"
        Me.btnI.Size = New System.Drawing.Size(40, 36)
        Me.btnI.TabIndex = 18
        Me.btnI.Text = "I"
        Me.btnI.UseVisualStyleBackColor = True
        '
        'btnJ
        '
        Me.btnJ.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ.Location = New System.Drawing.Point(416, 466)
        Me.btnJ.Name = "btnJ"
        Me.btnJ.Size = New System.Drawing.Size(40, 36)
        Me.btnJ.TabIndex = 19
        Me.btnJ.Text = "J"
        Me.btnJ.UseVisualStyleBackColor = True
        '
        'btnK
        '
        Me.btnK.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK.Location = New System.Drawing.Point(460, 466)
        Me.btnK.Name = "btnK"
        Me.btnK.Size = New System.Drawing.Size(40, 36)
        Me.btnK.TabIndex = 20
        Me.btnK.Text = "K"
        Me.btnK.UseVisualStyleBackColor = True
        '
        'btnL
        '
        Me.btnL.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnL.Location = New System.Drawing.Point(504, 466)
        Me.btnL.Name = "btnL"
        Me.btnL.Size = New System.Drawing.Size(40, 36)
        Me.btnL.TabIndex = 21
        Me.btnL.Text = "L"
        Me.btnL.UseVisualStyleBackColor = True
        '
        'btnM
        '
        Me.btnM.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnM.Location = New System.Drawing.Point(548, 466)
        Me.btnM.Name = "btnM"
        Me.btnM.Size = New System.Drawing.Size(40, 36)
        Me.btnM.TabIndex = 22
        Me.btnM.Text = "M"
        Me.btnM.UseVisualStyleBackColor = True
        '
        'btnN
        '
        Me.btnN.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnN.Location = New System.Drawing.Point(592, 466)
        Me.btnN.Name = "btnN"
        Me.btnN.Size = New System.Drawing.Size(40, 36)
        Me.btnN.TabIndex = 23
        Me.btnN.Text = "N"
        Me.btnN.UseVisualStyleBackColor = True
        '
        'btnÑ
        '
        Me.btnÑ.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnÑ.Location = New System.Drawing.Point(20, 508)
        Me.btnÑ.Name = "btnÑ"
        Me.btnÑ.Size = New System.Drawing.Size(40, 36)
        Me.btnÑ.TabIndex = 24
        Me.btnÑ.Text = "Ñ"
        Me.btnÑ.UseVisualStyleBackColor = True
        '
        'btnO
        '
        Me.btnO.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnO.Location = New System.Drawing.Point(64, 508)
        Me.btnO.Name = "btnO"
        Me.btnO.Size = New System.Drawing.Size(40, 36)
        Me.btnO.TabIndex = 25
        Me.btnO.Text = "O"
        Me.btnO.UseVisualStyleBackColor = True
        '
        'btnP
        '
        Me.btnP.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnP.Location = New System.Drawing.Point(108, 508)
        Me.btnP.Name = "btnP"
        Me.btnP.Size = New System.Drawing.Size(40, 36)
        Me.btnP.TabIndex = 26
        Me.btnP.Text = "P"
        Me.btnP.UseVisualStyleBackColor = True
        '
        'btnQ
        '
        Me.btnQ.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQ.Location = New System.Drawing.Point(152, 508)
        Me.btnQ.Name = "btnQ"
        Me.btnQ.Size = New System.Drawing.Size(40, 36)
        Me.btnQ.TabIndex = 27
        Me.btnQ.Text = "Q"
        Me.btnQ.UseVisualStyleBackColor = True
        '
        'btnR
        '
        Me.btnR.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnR.Location = New System.Drawing.Point(196, 508)
        Me.btnR.Name = "btnR"
        Me.btnR.Size = New System.Drawing.Size(40, 36)
        Me.btnR.TabIndex = 28
        Me.btnR.Text = "R"
        Me.btnR.UseVisualStyleBackColor = True
        '
        'btnS
        '
        Me.btnS.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnS.Location = New System.Drawing.Point(240, 508)
        Me.btnS.Name = "btnS"
        Me.btnS.Size = New System.Drawing.Size(40, 36)
        Me.btnS.TabIndex = 29
        Me.btnS.Text = "S"
        Me.btnS.UseVisualStyleBackColor = True
        '
        'btnT
        '
        Me.btnT.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnT.Location = New System.Drawing.Point(284, 508)
        Me.btnT.Name = "btnT"
        Me.btnT.Size = New System.Drawing.Size(40, 36)
        Me.btnT.TabIndex = 30
        Me.btnT.Text = "T"
        Me.btnT.UseVisualStyleBackColor = True
        '
        'btnU
        '
        Me.btnU.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnU.Location = New System.Drawing.Point(328, 508)
        Me.btnU.Name = "btnU"
        Me.btnU.Size = New System.Drawing.Size(40, 36)
        Me.btnU.TabIndex = 31
        Me.btnU.Text = "U"
        Me.btnU.UseVisualStyleBackColor = True
        '
        'btnV
        '
        Me.btnV.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnV.Location = New System.Drawing.Point(372, 508)
        Me.btnV.Name = "btnV"
        Me.btnV.Size = New System.Drawing.Size(40, 36)
        Me.btnV.TabIndex = 32
        Me.btnV.Text = "V"
        Me.btnV.UseVisualStyleBackColor = True
        '
        'btnW
        '
        Me.btnW.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnW.Location = New System.Drawing.Point(416, 508)
        Me.btnW.Name = "btnW"
        Me.btnW.Size = New System.Drawing.Size(40, 36)
        Me.btnW.TabIndex = 33
        Me.btnW.Text = "W"
        Me.btnW.UseVisualStyleBackColor = True
        '
        'btnX
        '
        Me.btnX.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnX.Location = New System.Drawing.Point(460, 508)
        Me.btnX.Name = "btnX"
        Me.btnX.Size = New System.Drawing.Size(40, 36)
        Me.btnX.TabIndex = 34
        Me.btnX.Text = "X"
        Me.btnX.UseVisualStyleBackColor = True
        '
        'btnY
        '
        Me.btnY.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnY.Location = New System.Drawing.Point(504, 508)
        Me.btnY.Name = "btnY"
        Me.btnY.Size = New System.Drawing.Size(40, 36)
        Me.btnY.TabIndex = 35
        Me.btnY.Text = "Y"
        Me.btnY.UseVisualStyleBackColor = True
        '
        'btnZ
        '
        Me.btnZ.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZ.Location = New System.Drawing.Point(548, 508)
        Me.btnZ.Name = "btnZ"
        Me.btnZ.Size = New System.Drawing.Size(40, 36)
        Me.btnZ.TabIndex = 36
        Me.btnZ.Text = "Z"
        Me.btnZ.UseVisualStyleBackColor = True
        '
        'iImagenes
        '
        Me.iImagenes.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.iImagenes.ImageSize = New System.Drawing.Size(64, 64)
        Me.iImagenes.Images.Add(CType(resources.GetObject("iImagenes.Images0"), System.Drawing.Image))
        Me.iImagenes.Images.Add(CType(resources.GetObject("iImagenes.Images1"), System.Drawing.Image))
        Me.iImagenes.Images.Add(CType(resources.GetObject("iImagenes.Images2"), System.Drawing.Image))
        Me.iImagenes.Images.Add(CType(resources.GetObject("iImagenes.Images3"), System.Drawing.Image))
        '
        'iImagenesRuleta
        '
        Me.iImagenesRuleta.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.iImagenesRuleta.ImageSize = New System.Drawing.Size(64, 64)
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images0"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images1"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images2"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images3"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images4"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images5"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images6"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images7"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images8"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images9"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images10"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images11"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images12"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images13"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images14"), System.Drawing.Image))
        Me.iImagenesRuleta.Images.Add(CType(resources.GetObject("iImagenesRuleta.Images15"), System.Drawing.Image))
        '
        'tReloj
        '
        Me.tReloj.Interval = 20
        '
        'tJugador
        '
        Me.tJugador.Interval = 1000
        '
        'tNombreJugador
        '
        Me.tNombreJugador.Interval = 500
        '
        'tInformacion2
        '
        Me.tInformacion2.Interval = 3000
        '
        'tParpadearSorteo
        '
        Me.tParpadearSorteo.Interval = 500
        '
        'tRegistro
        '
        Me.tRegistro.Interval = 1000
        '
        'tContinuarPartida
        '
        Me.tContinuarPartida.Interval = 500
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(960, 560)
        Me.Controls.Add(Me.tBarra)
        Me.Controls.Add(Me.pPic1)
        Me.Controls.Add(Me.pPic2)
        Me.Controls.Add(Me.pPic3)
        Me.Controls.Add(Me.pPic4)
        Me.Controls.Add(Me.pPic5)
        Me.Controls.Add(Me.pPic6)
        Me.Controls.Add(Me.pPic7)
        Me.Controls.Add(Me.pPic8)
        Me.Controls.Add(Me.pPic9)
        Me.Controls.Add(Me.pPic10)
        Me.Controls.Add(Me.pPic11)
        Me.Controls.Add(Me.pPic12)
        Me.Controls.Add(Me.pPic13)
        Me.Controls.Add(Me.pPic14)
        Me.Controls.Add(Me.pPic15)
        Me.Controls.Add(Me.pPic16)
        Me.Controls.Add(Me.pPic17)
        Me.Controls.Add(Me.pPic18)
        Me.Controls.Add(Me.pPic19)
        Me.Controls.Add(Me.pPic20)
        Me.Controls.Add(Me.pPic21)
        Me.Controls.Add(Me.pPic22)
        Me.Controls.Add(Me.pPic23)
        Me.Controls.Add(Me.pPic24)
        Me.Controls.Add(Me.pPic25)
        Me.Controls.Add(Me.pPic26)
        Me.Controls.Add(Me.pPic27)
        Me.Controls.Add(Me.pPic28)
        Me.Controls.Add(Me.pPic29)
        Me.Controls.Add(Me.pPic30)
        Me.Controls.Add(Me.pPic31)
        Me.Controls.Add(Me.pPic32)
        Me.Controls.Add(Me.pPic33)
        Me.Controls.Add(Me.pPic34)
        Me.Controls.Add(Me.pPic35)
        Me.Controls.Add(Me.pPic36)
        Me.Controls.Add(Me.pPic37)
        Me.Controls.Add(Me.pPic38)
        Me.Controls.Add(Me.pPic39)
        Me.Controls.Add(Me.pPic40)
        Me.Controls.Add(Me.pPic41)
        Me.Controls.Add(Me.pPic42)
        Me.Controls.Add(Me.pPic43)
        Me.Controls.Add(Me.pPic44)
        Me.Controls.Add(Me.pPic45)
        Me.Controls.Add(Me.pPic46)
        Me.Controls.Add(Me.pPic47)
        Me.Controls.Add(Me.pPic48)
        Me.Controls.Add(Me.pPic49)
        Me.Controls.Add(Me.pPic50)
        Me.Controls.Add(Me.pPic51)
        Me.Controls.Add(Me.pPic52)
        Me.Controls.Add(Me.pPic53)
        Me.Controls.Add(Me.pPic54)
        Me.Controls.Add(Me.pPic55)
        Me.Controls.Add(Me.pPic56)
        Me.Controls.Add(Me.lblInformacion)
        Me.Controls.Add(Me.lblInformacion2)
        Me.Controls.Add(Me.lblTurnoExtra)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Pic)
        Me.Controls.Add(Me.btnSortear)
        Me.Controls.Add(Me.pTiempo)
        Me.Controls.Add(Me.btnA)
        Me.Controls.Add(Me.btnB)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.btnD)
        Me.Controls.Add(Me.btnE)
        Me.Controls.Add(Me.btnF)
        Me.Controls.Add(Me.btnG)
        Me.Controls.Add(Me.btnH)
        Me.Controls.Add(Me.btnI)
        Me.Controls.Add(Me.btnJ)
        Me.Controls.Add(Me.btnK)
        Me.Controls.Add(Me.btnL)
        Me.Controls.Add(Me.btnM)
        Me.Controls.Add(Me.btnN)
        Me.Controls.Add(Me.btnÑ)
        Me.Controls.Add(Me.btnO)
        Me.Controls.Add(Me.btnP)
        Me.Controls.Add(Me.btnQ)
        Me.Controls.Add(Me.btnR)
        Me.Controls.Add(Me.btnS)
        Me.Controls.Add(Me.btnT)
        Me.Controls.Add(Me.btnU)
        Me.Controls.Add(Me.btnV)
        Me.Controls.Add(Me.btnW)
        Me.Controls.Add(Me.btnX)
        Me.Controls.Add(Me.btnY)
        Me.Controls.Add(Me.btnZ)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "El panel de la suerte"
        Me.tBarra.ResumeLayout(False)
        Me.tBarra.PerformLayout()
        Me.pTiempo.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents lbl30 As System.Windows.Forms.Label
    Friend WithEvents lbl51 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl46 As System.Windows.Forms.Label
    Friend WithEvents lbl48 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl47 As System.Windows.Forms.Label
    Friend WithEvents lbl36 As System.Windows.Forms.Label
    Friend WithEvents lbl43 As System.Windows.Forms.Label
    Friend WithEvents lbl26 As System.Windows.Forms.Label
    Friend WithEvents lbl38 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl31 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl37 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl32 As System.Windows.Forms.Label
    Friend WithEvents lbl34 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl29 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl24 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents pPic54 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic52 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic51 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic50 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic49 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic48 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic47 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic46 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic45 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic53 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic44 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic43 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic40 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic39 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic38 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic37 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic36 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic35 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic34 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic33 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic32 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic31 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic30 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic29 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic26 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic25 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic24 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic23 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic22 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic21 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic20 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic19 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic18 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic17 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic16 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic15 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic12 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic11 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic10 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic9 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic8 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic7 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic6 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic5 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl25 As System.Windows.Forms.Label
    Friend WithEvents lbl27 As System.Windows.Forms.Label
    Friend WithEvents lbl28 As System.Windows.Forms.Label
    Friend WithEvents lbl35 As System.Windows.Forms.Label
    Friend WithEvents lbl39 As System.Windows.Forms.Label
    Friend WithEvents lbl40 As System.Windows.Forms.Label
    Friend WithEvents lbl41 As System.Windows.Forms.Label
    Friend WithEvents lbl42 As System.Windows.Forms.Label
    Friend WithEvents lbl44 As System.Windows.Forms.Label
    Friend WithEvents lbl45 As System.Windows.Forms.Label
    Friend WithEvents lbl49 As System.Windows.Forms.Label
    Friend WithEvents lbl50 As System.Windows.Forms.Label
    Friend WithEvents lbl52 As System.Windows.Forms.Label
    Friend WithEvents lbl53 As System.Windows.Forms.Label
    Friend WithEvents lbl54 As System.Windows.Forms.Label
    Friend WithEvents lbl55 As System.Windows.Forms.Label
    Friend WithEvents lbl56 As System.Windows.Forms.Label
    Friend WithEvents pPic13 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic14 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic27 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic28 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic41 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic42 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic55 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic56 As System.Windows.Forms.PictureBox
    Friend WithEvents btnA As System.Windows.Forms.Button
    Friend WithEvents btnB As System.Windows.Forms.Button
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnD As System.Windows.Forms.Button
    Friend WithEvents btnE As System.Windows.Forms.Button
    Friend WithEvents btnF As System.Windows.Forms.Button
    Friend WithEvents btnG As System.Windows.Forms.Button
    Friend WithEvents btnH As System.Windows.Forms.Button
    Friend WithEvents btnI As System.Windows.Forms.Button
    Friend WithEvents btnJ As System.Windows.Forms.Button
    Friend WithEvents btnK As System.Windows.Forms.Button
    Friend WithEvents btnL As System.Windows.Forms.Button
    Friend WithEvents btnM As System.Windows.Forms.Button
    Friend WithEvents btnN As System.Windows.Forms.Button
    Friend WithEvents btnÑ As System.Windows.Forms.Button
    Friend WithEvents btnO As System.Windows.Forms.Button
    Friend WithEvents btnP As System.Windows.Forms.Button
    Friend WithEvents btnQ As System.Windows.Forms.Button
    Friend WithEvents btnR As System.Windows.Forms.Button
    Friend WithEvents btnS As System.Windows.Forms.Button
    Friend WithEvents btnT As System.Windows.Forms.Button
    Friend WithEvents btnU As System.Windows.Forms.Button
    Friend WithEvents btnV As System.Windows.Forms.Button
    Friend WithEvents btnW As System.Windows.Forms.Button
    Friend WithEvents btnX As System.Windows.Forms.Button
    Friend WithEvents btnY As System.Windows.Forms.Button
    Friend WithEvents btnZ As System.Windows.Forms.Button
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents iImagenes As System.Windows.Forms.ImageList
End Class
