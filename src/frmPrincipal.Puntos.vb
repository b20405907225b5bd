Imports System.Data.OleDb

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This holds "ref", "cit" or "fra", the codes stored in cFicheros column 0. Any other value
    ''' makes TipoPanel return an empty string.
    ''' </summary>
    Private cNombreFichero As String

    ''' <summary>
    ''' This is points per matching letter, except for two values: 1000 means the turn is lost and
    ''' 1001 means an extra turn.
    ''' </summary>
    Public Shared nCantidadEnJuego As Int32
    Public Shared nPuntosComprarVocal As Int32
    ''' <summary>
    ''' The panel counts as solved only when this equals nNumeroLetrasPanel exactly.
    ''' </summary>
    Public Shared nLetrasAcertadas As Int32
    Public Shared nPuntosResolverPanel As Int32
    Public Shared nPuntosNecesariosResolverPanel As Int32
    Public Shared nTiempoJugador As Int32
    Public Shared nTurno As Int32
    Public Shared nMaximoRondas As Int32
    Public Shared nImagenSorteo As Int32
    Public Shared nNumeroLetrasPanel As Int32
    Public Shared bBotonesLetrasBloqueados As Boolean
    Public Shared bTurnoExtra As Boolean
    Public Shared bSonido As Boolean
    Public Shared bPanelResuelto As Boolean

    Private nRonda As Int32
    Private nTurnoRonda As Int32
    Private nTurnoJugadorPanel As Int32
    Private nPuntosJugador As Int32
    Private nTiempo As Int32
    Private nLineaFrase As Int32
    Private bLicencia As Boolean
    Private cFrasePanel As String
    Private cNombreComienzaPartida As String

    Private cSonidoAcierto As String
    Private cSonidoError As String
    Private cSonidoSorteo As String
    Private cSonidoPanelResuelto As String

    Public Shared cJugador1 As String
    Public Shared cJugador2 As String
    Public Shared cJugador3 As String
    Public Shared cJugador4 As String

    Public Shared bJugador1 As Boolean
    Public Shared bJugador2 As Boolean
    Public Shared bJugador3 As Boolean
    Public Shared bJugador4 As Boolean

    Friend WithEvents lblJugador4 As System.Windows.Forms.Label
    Friend WithEvents lblJugador3 As System.Windows.Forms.Label
    Friend WithEvents lblJugador2 As System.Windows.Forms.Label

#Region "PuntosJugadorPanel"
    ''' <summary>
    ''' The parameter bPanelResuelto hides the shared field of the same name, so only the caller's
    ''' value counts here. When it is True, the turn player's panel score gains nPuntosResolverPanel.
    ''' Then every seated player's panel score is added to that player's total.
    ''' </summary>
    Private Sub SumarPuntos(ByVal nNumeroLetras As Int32, ByVal bPanelResuelto As Boolean)

        '---*** Suma puntos al panel y resolver panel o letra de jugador ***---

        If nTurno = 1 Then
            'suma los puntos según el panel ganado con la tirada de una letra de una frase resuelta, ganando varios puntos y quedarse con la caja
            If bPanelResuelto = True Then
                lblPuntosPanel1.Text = CStr(nPuntosResolverPanel + CInt(lblPuntosPanel1.Text))
            Else
                ' Each matching letter pays the drawn amount. For example, 225 points with 3
                ' matching letters adds 675. nTurno must point to a seated player, because an
                ' empty label makes CInt throw.
                lblPuntosPanel1.Text = CStr(nCantidadEnJuego * nNumeroLetras + CInt(lblPuntosPanel1.Text))
            End If

        ElseIf nTurno = 2 Then
            'suma los puntos según el panel ganado con la tirada de una letra de una frase resuelta, ganando varios puntos y quedarse con la caja
            If bPanelResuelto = True Then
                lblPuntosPanel2.Text = CStr(nPuntosResolverPanel + CInt(lblPuntosPanel2.Text))
            Else
                lblPuntosPanel2.Text = CStr(nCantidadEnJuego * nNumeroLetras + CInt(lblPuntosPanel2.Text))
            End If

        ElseIf nTurno = 3 Then
            'suma los puntos según el panel ganado con la tirada de una letra de una frase resuelta, ganando varios puntos y quedarse con la caja
            If bPanelResuelto = True Then
                lblPuntosPanel3.Text = CStr(nPuntosResolverPanel + CInt(lblPuntosPanel3.Text))
            Else
                lblPuntosPanel3.Text = CStr(nCantidadEnJuego * nNumeroLetras + CInt(lblPuntosPanel3.Text))
            End If

        ElseIf nTurno = 4 Then
            'suma los puntos según el panel ganado con la tirada de una letra de una frase resuelta, ganando varios puntos y quedarse con la caja
            If bPanelResuelto = True Then
                lblPuntosPanel4.Text = CStr(nPuntosResolverPanel + CInt(lblPuntosPanel4.Text))
            Else
                lblPuntosPanel4.Text = CStr(nCantidadEnJuego * nNumeroLetras + CInt(lblPuntosPanel4.Text))
            End If
        End If


        'suma los puntos de todas las letras pulsadas, resolver panel y suma puntos al jugador
        If bPanelResuelto = True Then
            ' Players left out of the game have "" in their point labels. This name check keeps
            ' CInt from being called on them.
            If Not lblJugador1.Text = "" Then
                lblPuntos1.Text = CStr(CInt(lblPuntos1.Text) + CInt(lblPuntosPanel1.Text))
            End If
            If Not lblJugador2.Text = "" Then
                lblPuntos2.Text = CStr(CInt(lblPuntos2.Text) + CInt(lblPuntosPanel2.Text))
            End If
            If Not lblJugador3.Text = "" Then
                lblPuntos3.Text = CStr(CInt(lblPuntos3.Text) + CInt(lblPuntosPanel3.Text))
            End If
            If Not lblJugador4.Text = "" Then
                lblPuntos4.Text = CStr(CInt(lblPuntos4.Text) + CInt(lblPuntosPanel4.Text))
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' On failure the points stay untouched and False is returned. If nTurno is outside 1 to 4, no
    ''' branch runs and the function returns the default, False.
    ''' </summary>
    Private Function ComprarVocal() As Boolean

        '---*** Devuelve cierto si el jugador compra vocal según el valor vocal en puntos del fichero de Opciones ***---

        If nTurno = 1 Then
            ' The vowel is bought only from the current panel's points, never the total. With 80
            ' points and a cost of 50, 30 remain. An exact balance is allowed and leaves 0.
            If CInt(lblPuntosPanel1.Text) >= nPuntosComprarVocal Then
                lblPuntosPanel1.Text = CStr(CInt(lblPuntosPanel1.Text) - nPuntosComprarVocal)
                Return True
            Else
                cCaja.MsgBoxInformacion("Necesita al menos " & nPuntosComprarVocal & " puntos del panel actual para comprar una vocal.")
                Return False
            End If
        ElseIf nTurno = 2 Then
            If CInt(lblPuntosPanel2.Text) >= nPuntosComprarVocal Then
                lblPuntosPanel2.Text = CStr(CInt(lblPuntosPanel2.Text) - nPuntosComprarVocal)
                Return True
            Else
                cCaja.MsgBoxInformacion("Necesita al menos " & nPuntosComprarVocal & " puntos del panel actual para comprar una vocal.")
                Return False
            End If
        ElseIf nTurno = 3 Then
            If CInt(lblPuntosPanel3.Text) >= nPuntosComprarVocal Then
                lblPuntosPanel3.Text = CStr(CInt(lblPuntosPanel3.Text) - nPuntosComprarVocal)
                Return True
            Else
                cCaja.MsgBoxInformacion("Necesita al menos " & nPuntosComprarVocal & " puntos del panel actual para comprar una vocal.")
                Return False
            End If
        ElseIf nTurno = 4 Then
            If CInt(lblPuntosPanel4.Text) >= nPuntosComprarVocal Then
                lblPuntosPanel4.Text = CStr(CInt(lblPuntosPanel4.Text) - nPuntosComprarVocal)
                Return True
            Else
                cCaja.MsgBoxInformacion("Necesita al menos " & nPuntosComprarVocal & " puntos del panel actual para comprar una vocal.")
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' The counts must meet exactly. A count that goes past nNumeroLetrasPanel never reports the
    ''' panel as solved.
    ''' </summary>
    Private Function PanelResuelto() As Boolean

        '---*** Cierto si se han resuelto todas las letras del panel ***---

        If nLetrasAcertadas = nNumeroLetrasPanel Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Any name other than the three codes gives an empty string.
    ''' </summary>
    Private Function TipoPanel() As String
        Dim cTipoPanel As String = ""

        '---*** Obtiene el tipo de panel ***---

        If cNombreFichero = "ref" Then
            cTipoPanel = "Frase del panel: un refrán"
        ElseIf cNombreFichero = "cit" Then
            cTipoPanel = "Frase del panel: cita literaria"
        ElseIf cNombreFichero = "fra" Then
            cTipoPanel = "Frase del panel: frases hechas"
        End If
        Return cTipoPanel
    End Function

    ''' <summary>
    ''' At least one of refranes, citas or frases must be "Si". Otherwise the array has no rows and
    ''' the final write to row 0 fails. The comparisons are exact and case-sensitive.
    ''' </summary>
    Private Sub DatosBBDD()
        Dim dr As OleDbDataReader
        Dim nCantidadOpciones As Int32 = 0
        Dim n As Int32 = 0

        '---*** Lee el fichero BBDD y selecciona los ficheros de juego ***---

        dr = cBBDD.Ejecutar_SQL("select refranes,citas,frases,puntos_comprar_vocal,puntos_necesarios_resolver_panel,puntos_resolver_panel,sonido,tiempoJugador,rondas from Opciones", cBBDD.Conexion)
        ' Only the first row of Opciones is read. The table must hold at least one row.
        dr.Read()

        'cuenta el número de opciones elegidas, la que almacena si o no en cada uno de los campos (refranes,citas,frases)
        If dr("refranes").ToString() = "Si" Then
            nCantidadOpciones += 1
        End If
        If dr("citas").ToString = "Si" Then
            nCantidadOpciones += 1
        End If
        If dr("frases").ToString() = "Si" Then
            nCantidadOpciones += 1
        End If

        'inicializa el array a la cantidad de ficheros a leer de una o varias de las tres opciones del fichero BBDD
        ReDim cFicheros(nCantidadOpciones - 1, 1)

        'Inicializa a valores del fichero BBDD el array, almacena el lugar de guardado del algoritmo, donde está el fichero en la tira de letras
        If dr("refranes").ToString() = "Si" Then
            ' Rows are filled in the fixed order ref, cit, fra, with no gaps. For example, with
            ' only citas and frases set, row 0 is "cit" and row 1 is "fra". Column 1 holds the
            ' position as a string, starting at "0".
            cFicheros.SetValue("ref", n, 0)
            cFicheros.SetValue("0", n, 1)
            n += 1
        End If
        If dr("citas").ToString = "Si" Then
            cFicheros.SetValue("cit", n, 0)
            cFicheros.SetValue("0", n, 1)
            n += 1
        End If
        If dr("frases").ToString() = "Si" Then
            cFicheros.SetValue("fra", n, 0)
            cFicheros.SetValue("0", n, 1)
            n += 1
        End If

        'almacena los siguientes datos del fichero BBDD
        nPuntosComprarVocal = CInt(dr("puntos_comprar_vocal")) 'puntos que cuesta comprar una vocal
        nPuntosNecesariosResolverPanel = CInt(dr("puntos_necesarios_resolver_panel")) 'mínimos puntos necesarios para resolver panel
        nPuntosResolverPanel = CInt(dr("puntos_resolver_panel")) 'puntos que se ganan por resolver panel
        If dr("sonido") = "Si" Then
            bSonido = True
        Else
            bSonido = False
        End If
        ' tiempoJugador is in milliseconds. For example, 30000 gives 30 seconds. CInt rounds
        ' halves to even, so 2500 gives 2.
        nTiempoJugador = CInt(dr("tiempoJugador") / 1000) 'tiempo en segundos que se muestra el contador para resolver panel
        ' Each tick of the turn clock is one of those seconds.
        tJugador.Interval = 1000

        'almacena el máximo de rondas del juego
        nMaximoRondas = CInt(dr("rondas"))
        dr.Close()
        'inicializa el primer fichero de la caja de paneles, para que sea siempre el mismo. El azar es cuando se inicia el juego.
        cFicheros(0, 1) = "1"
    End Sub

    ''' <summary>
    ''' Letter buttons stay locked until the next draw unlocks them. This resets the shared
    ''' bPanelResuelto, not any parameter.
    ''' </summary>
    Private Sub NuevaTirada()

        '---*** Inicializa las opciones después de acertar, fallar o simplemente cuando el jugador finaliza el turno ***---

        lblInformacion.Text = "Turno de " & TurnoJugador() & ". Pulse en Sortear para continuar."
        btnSortear.BackColor = Color.Yellow
        btnSortear.Enabled = True
        lblJugador1.ForeColor = Color.Green
        lblJugador2.ForeColor = Color.Green
        lblJugador3.ForeColor = Color.Green
        lblJugador4.ForeColor = Color.Green
        bPanelResuelto = False

        'inicializa botones de letras
        bBotonesLetrasBloqueados = True
    End Sub

    ''' <summary>
    ''' The three outcomes are losing the turn, an extra turn with letters unlocked, or a prize with
    ''' letters unlocked.
    ''' </summary>
    Private Sub ResultadoSorteo()

        '---*** Obtiene información sobre el sorteo de la cantidad en juego o fallo por más de 1000 puntos ***---

        If nCantidadEnJuego = 1000 Then
            'fallo, pierde su turno con 1000 puntos
            lblInformacion2.Visible = True
            If bSonido Then My.Computer.Audio.Play(cSonidoError)
            lblInformacion2.Text = "Lo sentimos. Pierde su turno."
            tInformacion2.Enabled = True 'Visualiza la información de justo después de la mirada del jugador
            bBotonesLetrasBloqueados = True
            btnSortear.Enabled = True
            ' NuevaTirada runs after the turn has moved, so its message is built for the next
            ' player.
            SiguienteTurno()
            NuevaTirada()
            ' The countdown stops and shows the full time again, ready for the next player.
            tJugador.Enabled = False
            lblTiempo.Text = CStr(nTiempoJugador)
        ElseIf nCantidadEnJuego = 1001 Then
            'acierto con turno extra al sortear "turno extra" en la caja de paneles
            lblInformacion2.Visible = True
            If bSonido Then My.Computer.Audio.Play(cSonidoAcierto) 'Saca el tipo de sonido según el fichero de Opciones
            lblInformacion2.Text = "Enhorabuena. Tiene un turno extra. (sólo puede tener uno como máximo)"
            tInformacion2.Enabled = True
            lblTurnoExtra.Visible = True
            ' This is a Boolean, so a second extra-turn draw does not stack. The player still
            ' holds only one.
            bTurnoExtra = True
            bBotonesLetrasBloqueados = False
        Else
            'acierto con cualquier premio menos turno extra
            'se obtiene al pulsar el botón Sortear en la caja de paneles
            lblInformacion.Text = "Por " & nCantidadEnJuego & " puntos, pulse en una consonante o compre una vocal."
            bBotonesLetrasBloqueados = False
        End If
    End Sub

    ''' <summary>
    ''' ResultadoSorteo reads the value set here, so this must run first. Valid images are 0 to 15.
    ''' Any other index leaves the previous amount in place. Images 1 and 7 both pay 25, and images
    ''' 4 and 14 both pay 50.
    ''' </summary>
    Private Sub CantidadEnJuego()

        '--*** Acierto según el color de la imagen de la caja de paneles en relación con los puntos en juego en el algoritmo ***---
        '---*** Algoritmo que relaciona las imágenes de la caja de paneles con la cantidad en juego ***---

        If nImagenSorteo = 0 Then nCantidadEnJuego = 300
        If nImagenSorteo = 1 Then nCantidadEnJuego = 25
        If nImagenSorteo = 2 Then nCantidadEnJuego = 225
        If nImagenSorteo = 3 Then nCantidadEnJuego = 100
        If nImagenSorteo = 4 Then nCantidadEnJuego = 50
        If nImagenSorteo = 5 Then nCantidadEnJuego = 250
        If nImagenSorteo = 6 Then nCantidadEnJuego = 75
        If nImagenSorteo = 7 Then nCantidadEnJuego = 25
        If nImagenSorteo = 8 Then nCantidadEnJuego = 500
        ' 1000 is not a prize. ResultadoSorteo treats it as losing the turn, so no image may ever
        ' pay exactly 1000 points.
        If nImagenSorteo = 9 Then nCantidadEnJuego = 1000
        If nImagenSorteo = 10 Then nCantidadEnJuego = 150
        If nImagenSorteo = 11 Then nCantidadEnJuego = 350
        If nImagenSorteo = 12 Then nCantidadEnJuego = 200
        ' 1001 is not a prize either. ResultadoSorteo treats it as an extra turn, and no letter is
        ' scored with it.
        If nImagenSorteo = 13 Then nCantidadEnJuego = 1001 'nImagenSorteo, donde están los colores de la caja de panles que indican el siguiente resultado del algoritmo
        If nImagenSorteo = 14 Then nCantidadEnJuego = 50
        If nImagenSorteo = 15 Then nCantidadEnJuego = 175
    End Sub

    ''' <summary>
    ''' Only the accumulated total is cleared. The current panel score is left as it is.
    ''' </summary>
    Private Sub PierdeTodosPuntos()

        '---*** Pierde todos los puntos el jugador de turno por fallar en resolver un panel ***---

        If nTurno = 1 Then
            lblPuntos1.Text = "0"
        ElseIf nTurno = 2 Then
            lblPuntos2.Text = "0"
        ElseIf nTurno = 3 Then
            lblPuntos3.Text = "0"
        ElseIf nTurno = 4 Then
            lblPuntos4.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' An empty name label marks a seat as unused, and SumarPuntos checks for it. The point labels
    ''' of unused seats hold "", so nTurno must never select them.
    ''' </summary>
    Private Sub Jugadores()

        '---*** Toma los datos de los jugadores tras el inicio del juego ***---

        'visualiza o elimina la información del jugador y de los puntos del panel del jugador 1
        If bJugador1 Then
            lblJugador1.Text = cJugador1
            lblJugador1.Enabled = True
            lblPuntos1.Text = "0"
            lblPuntos1.Enabled = True
            lblPuntosPanel1.Text = "0"
            lblPuntosPanel1.Enabled = True
            pJugador1.Visible = True
        Else
            lblJugador1.Text = ""
            lblJugador1.Enabled = False
            lblPuntos1.Text = ""
            lblPuntos1.Enabled = False
            lblPuntosPanel1.Text = ""
            lblPuntosPanel1.Enabled = False
            pJugador1.Visible = False
        End If

        'visualiza o elimina la información del jugador y de los puntos del panel del jugador 2
        If bJugador2 Then
            lblJugador2.Text = cJugador2
            lblJugador2.Enabled = True
            lblPuntos2.Text = "0"
            lblPuntos2.Enabled = True
            lblPuntosPanel2.Text = "0"
            lblPuntosPanel2.Enabled = True
            pJugador2.Visible = True
        Else
            lblJugador2.Text = ""
            lblJugador2.Enabled = False
            lblPuntos2.Text = ""
            lblPuntos2.Enabled = False
            lblPuntosPanel2.Text = ""
            lblPuntosPanel2.Enabled = False
            pJugador2.Visible = False
        End If

        'visualiza o elimina la información del jugador y de los puntos del panel del jugador 3
        If bJugador3 Then
            lblJugador3.Text = cJugador3
            lblJugador3.Enabled = True
            lblPuntos3.Text = "0"
            lblPuntos3.Enabled = True
            lblPuntosPanel3.Text = "0"
            lblPuntosPanel3.Enabled = True
            pJugador3.Visible = True
        Else
            lblJugador3.Text = ""
            lblJugador3.Enabled = False
            lblPuntos3.Text = ""
            lblPuntos3.Enabled = False
            lblPuntosPanel3.Text = ""
            lblPuntosPanel3.Enabled = False
            pJugador3.Visible = False
        End If

        'visualiza o elimina la información del jugador y de los puntos del panel del jugador 4
        If bJugador4 Then
            lblJugador4.Text = cJugador4
            lblJugador4.Enabled = True
            lblPuntos4.Text = "0"
            lblPuntos4.Enabled = True
            lblPuntosPanel4.Text = "0"
            lblPuntosPanel4.Enabled = True
            pJugador4.Visible = True
        Else
            lblJugador4.Text = ""
            lblJugador4.Enabled = False
            lblPuntos4.Text = ""
            lblPuntos4.Enabled = False
            lblPuntosPanel4.Text = ""
            lblPuntosPanel4.Enabled = False
            pJugador4.Visible = False
        End If
    End Sub

End Class
