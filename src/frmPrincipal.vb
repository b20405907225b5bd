' Runs the main window of a letter-guessing panel game that uses roulette images, timers and
' sounds, and keeps its settings in an Access database. Loading the form opens the database
' connection, reads its data, sets the starting game flags and sound paths, and checks the
' license. Closing the form closes that connection. FinalizarPartida puts the board and toolbar
' back in the state Load gives them once a game ends.
#Region "Librerías"

Imports System.Data.OleDb

#End Region

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

#Region "Controles"

    Friend WithEvents pPic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pPic1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSortear As System.Windows.Forms.Button
    Public WithEvents lblJugador1 As System.Windows.Forms.Label
    Friend WithEvents iImagenesRuleta As System.Windows.Forms.ImageList
    Friend WithEvents tReloj As System.Windows.Forms.Timer
    Friend WithEvents lblInformacion As System.Windows.Forms.Label
    Friend WithEvents tNombreJugador As System.Windows.Forms.Timer
    Friend WithEvents pJugador4 As System.Windows.Forms.PictureBox
    Friend WithEvents pJugador3 As System.Windows.Forms.PictureBox
    Friend WithEvents pJugador2 As System.Windows.Forms.PictureBox
    Friend WithEvents pJugador1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblInformacion2 As System.Windows.Forms.Label
    Friend WithEvents tInformacion2 As System.Windows.Forms.Timer
    Friend WithEvents lblTurnoExtra As System.Windows.Forms.Label
    Friend WithEvents tBarra As System.Windows.Forms.ToolStrip
    Friend WithEvents tNuevaPartida As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnResolver As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsFinalizarPanel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsOpciones As System.Windows.Forms.ToolStripButton
    Friend WithEvents tJugador As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pTiempo As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tParpadearSorteo As System.Windows.Forms.Timer
    Friend WithEvents lblTiempo As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblRegistro As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnRegistrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsAcercaDe As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsAyuda As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTiempoRegistro As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tRegistro As System.Windows.Forms.Timer
    Public WithEvents lbl33 As System.Windows.Forms.Label
    Public WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents tContinuarPartida As System.Windows.Forms.Timer
    Friend WithEvents tsReglas As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsInsertarPanel As System.Windows.Forms.ToolStripButton

#End Region

#Region "Variables txt"

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblPuntosPanel4 As System.Windows.Forms.Label
    Friend WithEvents lblPuntosPanel3 As System.Windows.Forms.Label
    Friend WithEvents lblPuntosPanel2 As System.Windows.Forms.Label
    Friend WithEvents lblPuntosPanel1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblPuntos4 As System.Windows.Forms.Label
    Friend WithEvents lblPuntos3 As System.Windows.Forms.Label
    Friend WithEvents lblPuntos2 As System.Windows.Forms.Label
    Friend WithEvents lblPuntos1 As System.Windows.Forms.Label

#End Region

#Region "Declaración de variables"

    ''' <summary>
    ''' Both helper objects are created when the form is built, before the constructor body runs.
    ''' </summary>
    Dim cCaja As CajaTexto.CajaTexto = New CajaTexto.CajaTexto
    ''' <summary>
    ''' Set only by the constructor and used in Load to decide whether the registration labels
    ''' appear.
    ''' </summary>
    Private cContraseña As Contraseña.Contraseña

    ''' <summary>
    ''' Declares a two-dimensional array with one row and two columns, indices (0,0) and (0,1).
    ''' </summary>
    Private cFicheros(0, 1) As String
    ''' <summary>
    ''' One connection object serves the form's whole life: it is opened in Load and closed in
    ''' FormClosing.
    ''' </summary>
    Dim cBBDD As Access.Access = New Access.Access


#End Region

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates every control declared above before
    ''' anything touches them.
    ''' </summary>
    Public Sub New(ByVal nContraseña As Contraseña.Contraseña)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        cContraseña = nContraseña
    End Sub

    Private Sub frmPrincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closes the same connection that Load opened, using the object's own Conexion property.
        cBBDD.CerrarConexion(cBBDD.Conexion)
    End Sub

    Private Sub frmPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection is opened before DatosBBDD is called.
        cBBDD.AbrirConexion(Access.Access.RutaConexion.ARCHIVO_SELECCIONADO, "opc.mdb")
        DatosBBDD()

        ' The form opens with the letter buttons flagged as locked, the draw button disabled and
        ' no extra turn pending.
        bBotonesLetrasBloqueados = True
        btnSortear.Enabled = False
        bTurnoExtra = False

        ' Sound paths are built from the folder the executable starts in, so the wav files are
        ' looked up next to it. These lines only build strings and do not check that the files
        ' exist.
        cSonidoAcierto = Application.StartupPath & "\acertar.wav"
        cSonidoPanelResuelto = Application.StartupPath & "\Acertar panel.wav"
        cSonidoSorteo = Application.StartupPath & "\sorteo.wav"
        cSonidoError = Application.StartupPath & "\error.wav"

        ' Load disables the finish and solve buttons here, and FinalizarPartida disables them
        ' again at the end of a game.
        bPanelResuelto = False
        tsFinalizarPanel.Enabled = False
        btnResolver.Enabled = False

        ' Both turn counters start at 1, not 0.
        nTurnoJugadorPanel = 1
        nTurnoRonda = 1

        ' The license check decides both whether the registration labels are visible and the value
        ' of bLicencia, which FinalizarPartida reads later.
        If cContraseña.ComprobarLicenciaCorrectaFichero = True Then
            lblRegistro.Visible = False
            lblTiempoRegistro.Visible = False
            bLicencia = True
        Else
            lblRegistro.Visible = True
            lblTiempoRegistro.Visible = True
            bLicencia = False

        End If
    End Sub

#Region "Funciones"

    Private Sub FinalizarPartida()
        ' The toolbar button text goes back to "Nueva partida" when the game ends.
        tNuevaPartida.Text = "Nueva partida"

        OcultarMostrarLetras(False)
        PonerTapasColor(True)

        Pic.Image = iImagenes.Images(3)
        ' The timers stop so that no later tick changes the board after the game has ended.
        tReloj.Enabled = False
        tJugador.Enabled = False
        tRegistro.Enabled = False

        ' CStr turns the numeric player time into text to reset the visible clock. For example, a
        ' value of 30 shows as "30".
        lblTiempo.Text = CStr(nTiempoJugador)
        ' This timer is disabled along with the others, so no timer set up in this method stays
        ' running after the game ends.
        tContinuarPartida.Enabled = False

        tsFinalizarPanel.BackColor = Color.Transparent
        tsFinalizarPanel.Enabled = False

        ' The registration countdown label is reset only when unlicensed, because Load shows it
        ' only in that case.
        If bLicencia = False Then
            lblTiempoRegistro.Text = "90"
        End If


        ' The solve button gets the same reset as the finish button: transparent background and
        ' disabled, as after Load.
        btnResolver.BackColor = Color.Transparent
        btnResolver.Enabled = False
    End Sub

#End Region


End Class
