' Runs the turn cycle of a panel game for up to four players on the main form, using Windows Forms
' labels as the game state. A spin animated by tReloj ends in CantidadEnJuego and ResultadoSorteo,
' and starts the tJugador countdown. The letter buttons then feed ProcesarLetra. When a turn ends,
' either because time runs out or because ComprobarPanelResuelto finds the panel unsolved,
' SiguienteTurno passes play to the next seat with a non-empty name and NuevaTirada starts another
' spin. A solved panel goes through CambiarRonda and ComprobarFinPartida, then either NuevoPanel
' or FinalizarPartida. The form fields nTurno, nTurnoJugadorPanel, nRonda, bTurnoExtra and
' bBotonesLetrasBloqueados carry that state between the handlers.
Option Explicit On


Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

    ''' <summary>
    ''' Reveals every filled cell of the board by making each label lbl1 to lbl56 with non-empty
    ''' text visible and giving its matching pPic box a single border. Cells whose label text is
    ''' empty keep their current visibility and border. Calling it again sets the same values, so it
    ''' can be repeated without effect.
    ''' </summary>
    Private Sub MostrarTodasLetrasPanel()

        'Caracteres
        If lbl1.Text <> "" Then
            lbl1.Visible = True
            pPic1.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl2.Text <> "" Then
            lbl2.Visible = True
            pPic2.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl3.Text <> "" Then
            lbl3.Visible = True
            pPic3.BorderStyle = BorderStyle.FixedSingle
        End If

        If lbl4.Text <> "" Then
            lbl4.Visible = True
            pPic4.BorderStyle = BorderStyle.FixedSingle
        End If

        If lbl5.Text <> "" Then
            lbl5.Visible = True
            pPic5.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl6.Text <> "" Then
            lbl6.Visible = True
            pPic6.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl7.Text <> "" Then
            lbl7.Visible = True
            pPic7.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl8.Text <> "" Then
            lbl8.Visible = True
            pPic8.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl9.Text <> "" Then
            lbl9.Visible = True
            pPic9.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl10.Text <> "" Then
            lbl10.Visible = True
            pPic10.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl11.Text <> "" Then
            lbl11.Visible = True
            pPic11.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl11.Text <> "" Then
            lbl11.Visible = True
            pPic11.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl12.Text <> "" Then
            lbl12.Visible = True
            pPic12.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl13.Text <> "" Then
            lbl13.Visible = True
            pPic13.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl14.Text <> "" Then
            lbl14.Visible = True
            pPic14.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl15.Text <> "" Then
            lbl15.Visible = True
            pPic15.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl16.Text <> "" Then
            lbl16.Visible = True
            pPic16.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl17.Text <> "" Then
            lbl17.Visible = True
            pPic17.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl18.Text <> "" Then
            lbl18.Visible = True
            pPic18.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl19.Text <> "" Then
            lbl19.Visible = True
            pPic19.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl20.Text <> "" Then
            lbl20.Visible = True
            pPic20.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl21.Text <> "" Then
            lbl21.Visible = True
            pPic21.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl22.Text <> "" Then
            lbl22.Visible = True
            pPic22.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl23.Text <> "" Then
            lbl23.Visible = True
            pPic23.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl24.Text <> "" Then
            lbl24.Visible = True
            pPic24.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl25.Text <> "" Then
            lbl25.Visible = True
            pPic25.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl26.Text <> "" Then
            lbl26.Visible = True
            pPic26.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl27.Text <> "" Then
            lbl27.Visible = True
            pPic27.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl28.Text <> "" Then
            lbl28.Visible = True
            pPic28.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl29.Text <> "" Then
            lbl29.Visible = True
            pPic29.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl30.Text <> "" Then
            lbl30.Visible = True
            pPic30.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl31.Text <> "" Then
            lbl31.Visible = True
            pPic31.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl32.Text <> "" Then
            lbl32.Visible = True
            pPic32.BorderStyle = BorderStyle.FixedSingle
        End If

        'Números
        If lbl33.Text <> "" Then
            lbl33.Visible = True
            pPic33.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl34.Text <> "" Then
            lbl34.Visible = True
            pPic34.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl35.Text <> "" Then
            lbl35.Visible = True
            pPic35.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl36.Text <> "" Then
            lbl36.Visible = True
            pPic36.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl37.Text <> "" Then
            lbl37.Visible = True
            pPic37.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl38.Text <> "" Then
            lbl38.Visible = True
            pPic38.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl39.Text <> "" Then
            lbl39.Visible = True
            pPic39.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl40.Text <> "" Then
            lbl40.Visible = True
            pPic40.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl41.Text <> "" Then
            lbl41.Visible = True
            pPic41.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl42.Text <> "" Then
            lbl42.Visible = True
            pPic42.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl43.Text <> "" Then
            lbl43.Visible = True
            pPic43.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl44.Text <> "" Then
            lbl44.Visible = True
            pPic44.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl45.Text <> "" Then
            lbl45.Visible = True
            pPic45.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl46.Text <> "" Then
            lbl46.Visible = True
            pPic46.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl47.Text <> "" Then
            lbl47.Visible = True
            pPic47.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl48.Text <> "" Then
            lbl48.Visible = True
            pPic48.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl49.Text <> "" Then
            lbl49.Visible = True
            pPic49.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl50.Text <> "" Then
            lbl50.Visible = True
            pPic50.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl51.Text <> "" Then
            lbl51.Visible = True
            pPic51.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl52.Text <> "" Then
            lbl52.Visible = True
            pPic52.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl53.Text <> "" Then
            lbl53.Visible = True
            pPic53.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl54.Text <> "" Then
            lbl54.Visible = True
            pPic54.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl55.Text <> "" Then
            lbl55.Visible = True
            pPic55.BorderStyle = BorderStyle.FixedSingle
        End If
        If lbl56.Text <> "" Then
            lbl56.Visible = True
            pPic56.BorderStyle = BorderStyle.FixedSingle
        End If


    End Sub


#End Region

#Region "Funciones y Sub"

    ''' <summary>
    ''' Returns the name shown for seat nTurno (1 to 4) and loads nPuntosJugador from that seat's
    ''' lblPuntosPanel label through implicit string-to-number conversion. For any other nTurno it
    ''' returns "" and leaves nPuntosJugador unchanged. It also starts tNombreJugador, so every call
    ''' makes the current seat's name begin to blink.
    ''' </summary>
    Private Function TurnoJugador() As String

        Dim s As String = ""

        If nTurno = 1 Then

            s = lblJugador1.Text
            nPuntosJugador = lblPuntosPanel1.Text

        ElseIf nTurno = 2 Then

            s = lblJugador2.Text
            nPuntosJugador = lblPuntosPanel2.Text

        ElseIf nTurno = 3 Then

            s = lblJugador3.Text
            nPuntosJugador = lblPuntosPanel3.Text

        ElseIf nTurno = 4 Then

            s = lblJugador4.Text
            nPuntosJugador = lblPuntosPanel4.Text

        End If

        tNombreJugador.Enabled = True 'Hacer que el nombre del jugador comience a ponerse verde y amarillo

        Return s  'Nombre del jugador

    End Function


    ''' <summary>
    ''' A pending extra turn is used up here without moving nTurno, so the same player spins again.
    ''' Otherwise seats are tried in clockwise order after the current one, skipping any with an
    ''' empty name label. For example, with nTurno = 2, seat 3 empty and seat 4 named, the turn goes
    ''' to 4. If every other seat is empty, nTurno stays as it was.
    ''' </summary>
    Private Sub SiguienteTurno()

        If bTurnoExtra Then

            bTurnoExtra = False
            ' Restores the panel-type caption, which may have been replaced while the extra turn
            ' was announced, and hides the extra-turn notice.
            lblInformacion2.Text = TipoPanel()
            lblTurnoExtra.Visible = False

        ElseIf nTurno = 1 Then

            If lblJugador2.Text <> "" Then
                nTurno = 2
            ElseIf lblJugador3.Text <> "" Then
                nTurno = 3
            ElseIf lblJugador4.Text <> "" Then
                nTurno = 4
            Else
                nTurno = 1 'EL mismo
            End If

        ElseIf nTurno = 2 Then

            If lblJugador3.Text <> "" Then
                nTurno = 3
            ElseIf lblJugador4.Text <> "" Then
                nTurno = 4
            ElseIf lblJugador1.Text <> "" Then
                nTurno = 1
            Else
                nTurno = 2 'EL mismo
            End If
        ElseIf nTurno = 3 Then

            If lblJugador4.Text <> "" Then
                nTurno = 4
            ElseIf lblJugador1.Text <> "" Then
                nTurno = 1
            ElseIf lblJugador2.Text <> "" Then
                nTurno = 2
            Else
                nTurno = 3 'EL mismo
            End If
        ElseIf nTurno = 4 Then

            If lblJugador1.Text <> "" Then
                nTurno = 1
            ElseIf lblJugador2.Text <> "" Then
                nTurno = 2
            ElseIf lblJugador3.Text <> "" Then
                nTurno = 3
            Else
                nTurno = 4
            End If
        End If


    End Sub

    ''' <summary>
    ''' Advances the opener of the next panel, tracked separately in nTurnoJugadorPanel, with the
    ''' same skip-empty-seat rotation that SiguienteTurno uses. It then makes that seat the current
    ''' turn. Unlike TurnoJugador, the points come from the lblPuntos1 to lblPuntos4 labels, not the
    ''' lblPuntosPanel ones.
    ''' </summary>
    Private Function SiguienteTurnoJugadorNuevoPanel() As String

        Dim s As String = ""

        If nTurnoJugadorPanel = 1 Then

            If lblJugador2.Text <> "" Then
                nTurnoJugadorPanel = 2
            ElseIf lblJugador3.Text <> "" Then
                nTurnoJugadorPanel = 3
            ElseIf lblJugador4.Text <> "" Then
                nTurnoJugadorPanel = 4
            Else
                nTurnoJugadorPanel = 1
            End If

        ElseIf nTurnoJugadorPanel = 2 Then

            If lblJugador3.Text <> "" Then
                nTurnoJugadorPanel = 3
            ElseIf lblJugador4.Text <> "" Then
                nTurnoJugadorPanel = 4
            ElseIf lblJugador1.Text <> "" Then
                nTurnoJugadorPanel = 1
            Else
                nTurnoJugadorPanel = 2
            End If

        ElseIf nTurnoJugadorPanel = 3 Then

            If lblJugador4.Text <> "" Then
                nTurnoJugadorPanel = 4
            ElseIf lblJugador1.Text <> "" Then
                nTurnoJugadorPanel = 1
            ElseIf lblJugador2.Text <> "" Then
                nTurnoJugadorPanel = 2
            Else
                nTurnoJugadorPanel = 3
            End If

        ElseIf nTurnoJugadorPanel = 4 Then

            If lblJugador1.Text <> "" Then
                nTurnoJugadorPanel = 1
            ElseIf lblJugador2.Text <> "" Then
                nTurnoJugadorPanel = 2
            ElseIf lblJugador3.Text <> "" Then
                nTurnoJugadorPanel = 3
            Else
                nTurnoJugadorPanel = 4
            End If

        End If

        ' nTurno must follow the new opener so that TurnoJugador, tNombreJugador_Tick and the next
        ' spin all act on the player who opens the coming panel.
        nTurno = nTurnoJugadorPanel

        If nTurnoJugadorPanel = 1 Then

            s = lblJugador1.Text
            nPuntosJugador = lblPuntos1.Text

        ElseIf nTurnoJugadorPanel = 2 Then

            s = lblJugador2.Text
            nPuntosJugador = lblPuntos2.Text

        ElseIf nTurnoJugadorPanel = 3 Then

            s = lblJugador3.Text
            nPuntosJugador = lblPuntos3.Text

        ElseIf nTurnoJugadorPanel = 4 Then

            s = lblJugador4.Text
            nPuntosJugador = lblPuntos4.Text

        End If



        tNombreJugador.Enabled = True 'Hacer que el nombre del jugador comience a ponerse verde y amarillo y sonarle el turno
        Return s  'Nombre del jugador

    End Function

    ''' <summary>
    ''' Called once per solved panel. It moves the panel opener on by one seat and counts a full
    ''' round only when the opener's name comes back to cNombreComienzaPartida. For example, with
    ''' three players and the game started by seat 1, panels opened by seats 1, 2 and 3 lead back to
    ''' seat 1, and nRonda then goes up by one.
    ''' </summary>
    Private Sub CambiarRonda()

        ' nTurnoRonda is set from nRonda before any increment below, so it holds nRonda + 1 as it
        ' stood on entry.
        nTurnoRonda = nRonda + 1

        ' The match is made on the displayed name text, so any seat whose name equals
        ' cNombreComienzaPartida triggers the increment.
        If SiguienteTurnoJugadorNuevoPanel() = cNombreComienzaPartida Then
            nRonda = nRonda + 1
        End If

    End Sub

    ''' <summary>
    ''' Reads the configured round limit from the first row of the Opciones table. The reader's Read
    ''' result isn't checked, so an empty table makes the field access fail instead of returning a
    ''' default.
    ''' </summary>
    Private Function MaximoRondas() As Integer

        Dim rs As OleDb.OleDbDataReader
        rs = cBBDD.Ejecutar_SQL("select rondas from Opciones", cBBDD.Conexion)

        rs.Read()
        Dim nMaximoRondas As Integer = rs("rondas")
        rs.Close()

        Return nMaximoRondas

    End Function

    'Función que me devuelve el tipo de panel en el que estamos
    Private Function TipoFicheroPanel(ByVal nNumeroFicheroActual As Integer) As String

        Dim i As Integer

        ' Scans column 1 of cFicheros for the first row flagged 1 and returns the name in column 0
        ' of that row. If no row is flagged, the loop leaves cNombreFichero as it was, and that
        ' previous value is returned.
        For i = 0 To cFicheros.GetLength(0) - 1
            If cFicheros.GetValue(i, 1) = 1 Then
                cNombreFichero = cFicheros.GetValue(i, 0).ToString
                Exit For
            End If
        Next

        Return cNombreFichero

    End Function

    ''' <summary>
    ''' Moves the single 1 flag in column 1 of cFicheros to the next row and updates cNombreFichero
    ''' to match. The last row wraps to row 0, so with three rows a flag on row 2 moves to row 0. If
    ''' no row is flagged, nothing changes.
    ''' </summary>
    Private Sub SiguienteTipoPanel()

        Dim i As Integer
        Dim FilasFicheros As Integer = cFicheros.GetLength(0)

        For i = 0 To FilasFicheros - 1

            If cFicheros(i, 1) = 1 Then

                ' The old flag is cleared before the next row is set and the loop exits straight
                ' after, so only one row ends up flagged and the row just set is never visited
                ' again.
                cFicheros(i, 1) = 0

                If i = FilasFicheros - 1 Then
                    cFicheros(0, 1) = 1
                    cNombreFichero = cFicheros.GetValue(0, 0).ToString
                Else
                    cFicheros(i + 1, 1) = 1
                    cNombreFichero = cFicheros.GetValue(i + 1, 0).ToString

                End If

                Exit For

            End If

        Next

    End Sub

    ''' <summary>
    ''' Finishes a turn after a solve attempt or a timeout. If the panel is solved, it shows the
    ''' result, awards points only when the player solved it, advances the round and then ends the
    ''' game or deals a new panel. If it isn't solved, it locks the letters, hands the turn on and
    ''' starts a new spin.
    ''' </summary>
    Private Sub ComprobarPanelResuelto(ByVal bFinAutomaticamente As Boolean)

        'ByVal bFinAutomaticamente As Boolean ===> True el panel se resolvió cuando se pulsó el botón "Finalizar Panel".
        '                                          En este caso el panel fue finalizado de forma automática. Ergo no obtuvo nPuntosResolverPanel


        If bPanelResuelto Then


            '-------------------- Resolver Panel
            If bFinAutomaticamente Then
                'Mensaje (ResolverPanel)
                Dim o As New frmMensaje(False, False, False, nTurnoRonda, TurnoJugador(), 0, My.Application.OpenForms("frmPrincipal"))
                ' The timed-out case shows 0 points and skips SumarPuntos, so no score changes.
                o.ShowDialog()

            Else

                ' Only a panel solved by the player shows nPuntosResolverPanel and adds points. A
                ' panel finished by the timer shows 0 and adds nothing.
                Dim o As New frmMensaje(False, False, False, nTurnoRonda, TurnoJugador(), nPuntosResolverPanel, My.Application.OpenForms("frmPrincipal"))
                o.ShowDialog()
                ' The points are added only after the dialog closes. ShowDialog blocks until the
                ' player dismisses the message.
                SumarPuntos(0, True)
            End If
            '-------------------- Fin Resolver Panel


            'A por otra ronda
            CambiarRonda()

            ' CambiarRonda has already moved nTurno to the next panel's opener, so TurnoJugador
            ' here names that player and reloads nPuntosJugador from that player's seat.
            If ComprobarFinPartida() Then
                'Mensaje
                Dim o As New frmMensaje(False, True, False, 0, TurnoJugador(), nPuntosJugador, My.Application.OpenForms("frmPrincipal"))
                o.ShowDialog()
                ' PanelFinalizado clears the board and the per-panel points before
                ' FinalizarPartida or NuevoPanel runs, so the next state starts from an empty
                ' board.
                PanelFinalizado()
                FinalizarPartida()
            Else
                'Panel siguiente
                'Mensaje
                Dim o As New frmMensaje(False, False, True, nRonda, TurnoJugador(), 0, My.Application.OpenForms("frmPrincipal"))
                o.ShowDialog()
                PanelFinalizado()
                NuevoPanel()
            End If

        Else
            ' The unsolved path blocks further letters and re-enables the spin button before
            ' SiguienteTurno, so the next player can only start by spinning.
            btnResolver.Enabled = False
            bBotonesLetrasBloqueados = True
            btnSortear.Enabled = True

            'Pasar el turno
            SiguienteTurno()

            lblInformacion.Text = "" 'Quitar el Se acabó el tiempo

            'Nueva Tirada
            NuevaTirada()
        End If


    End Sub

    ''' <summary>
    ''' Returns True once nRonda goes past the form field nMaximoRondas. For example, with a limit
    ''' of 3, the increment after round 3 makes nRonda 4 and the game ends. The comparison is
    ''' strict, so the round equal to the limit is still played.
    ''' </summary>
    Private Function ComprobarFinPartida() As Boolean

        'Devuelve True si la partida ha finalizado 
        'Devuelve False si la partida todavía no ha acabado
        If nRonda > nMaximoRondas Then
            'Final de la partida
            Return True
        Else
            'Pasar a otro panel
            Return False
        End If
    End Function

    ''' <summary>
    ''' Resets the board for the next panel: letters hidden, cover colours on and letter buttons
    ''' re-enabled, so the Enabled = False set by each click is undone. The four per-panel point
    ''' labels are then set to "0".
    ''' </summary>
    Private Sub PanelFinalizado()

        OcultarMostrarLetras(False)
        PonerTapasColor(True)

        HabilitarBotonesLetras()

        'Poner a cero todos los bote de los jugadores.
        lblPuntosPanel1.Text = "0"
        lblPuntosPanel2.Text = "0"
        lblPuntosPanel3.Text = "0"
        lblPuntosPanel4.Text = "0"

    End Sub

    ''' <summary>
    ''' The order matters: PrepararPanel sets up the board before the panel-type caption is shown,
    ''' and NuevaTirada then starts the first spin on the new panel.
    ''' </summary>
    Private Sub NuevoPanel()

        PrepararPanel()
        lblInformacion2.Visible = True
        lblInformacion2.Text = TipoPanel()
        NuevaTirada()

    End Sub

#End Region

#Region "Eventos"


    ''' <summary>
    ''' Blinks the current player's name by switching its colour between green and yellow on each
    ''' tick. Any colour other than green, including the default one, turns green first. The labels
    ''' of other seats keep whatever colour they had last.
    ''' </summary>
    Private Sub tNombreJugador_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tNombreJugador.Tick

        If nTurno = 1 Then
            If lblJugador1.ForeColor = Color.Green Then
                lblJugador1.ForeColor = Color.Yellow
            Else
                lblJugador1.ForeColor = Color.Green
            End If
        ElseIf nTurno = 2 Then
            If lblJugador2.ForeColor = Color.Green Then
                lblJugador2.ForeColor = Color.Yellow
            Else
                lblJugador2.ForeColor = Color.Green
            End If
        ElseIf nTurno = 3 Then
            If lblJugador3.ForeColor = Color.Green Then
                lblJugador3.ForeColor = Color.Yellow
            Else
                lblJugador3.ForeColor = Color.Green
            End If
        ElseIf nTurno = 4 Then
            If lblJugador4.ForeColor = Color.Green Then
                lblJugador4.ForeColor = Color.Yellow
            Else
                lblJugador4.ForeColor = Color.Green
            End If
        End If

    End Sub

    ''' <summary>
    ''' Animates the spin. Each tick shows the next of the images 0 to 15, wrapping from 15 back to
    ''' 0, and lengthens the interval by 4 ms, so the spin slows down. Starting from the 20 ms
    ''' restored below, the interval reaches 200 after 45 ticks, each of which plays the spin sound.
    ''' The tick after that stops the timer and applies the result.
    ''' </summary>
    Private Sub tReloj_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tReloj.Tick

        If nImagenSorteo = 15 Then
            nImagenSorteo = 0
        Else
            nImagenSorteo = nImagenSorteo + 1
        End If

        'Si está activado el turno extra no puede estar la ruleta encendida
        If bTurnoExtra And nImagenSorteo = 13 Then
            nImagenSorteo = nImagenSorteo + 1
        End If

        Pic.Image = iImagenesRuleta.Images(nImagenSorteo)

        'Comprobar si ha llegado al fin del sortep
        If tReloj.Interval < 200 Then
            tReloj.Interval += 4

            If bSonido Then
                My.Computer.Audio.Play(cSonidoSorteo)
            End If


        Else
            tReloj.Enabled = False
            ' The interval goes back to 20 so the next spin starts fast again. Without this, the
            ' next spin would begin at 200 and stop after a single tick.
            tReloj.Interval = 20 'Restaurar el Reloj
            ' CantidadEnJuego must run before ResultadoSorteo and before the check below, because
            ' the test reads nCantidadEnJuego.
            CantidadEnJuego()
            ResultadoSorteo()
            btnResolver.Enabled = True 'Poder resolver el panel
            btnResolver.BackColor = Color.Yellow

            ' When the amount in play is exactly 1000, the turn countdown isn't started. Any other
            ' amount starts tJugador.
            If nCantidadEnJuego = 1000 Then
                tJugador.Enabled = False
            Else

                tJugador.Enabled = True

            End If


        End If

    End Sub


    ''' <summary>
    ''' Counts one step per tick and shows the remaining count, for example "7" when nTiempoJugador
    ''' is 10 and nTiempo is 3. When nTiempo reaches nTiempoJugador exactly, the turn ends the same
    ''' way as an unsolved panel: letters locked, spin enabled, SiguienteTurno, then NuevaTirada.
    ''' </summary>
    Private Sub tJugador_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tJugador.Tick


        nTiempo += 1
        If nTiempo = nTiempoJugador Then
            'Se acaba el tiempo
            tJugador.Enabled = False
            lblTiempo.Text = "0"
            My.Computer.Audio.Play(cSonidoError)
            lblInformacion.Text = "Lo sentimos, el tiempo de su turno ha finalizado"

            bBotonesLetrasBloqueados = True 'No se puede dar letras
            btnSortear.Enabled = True  'Habilitar el sorteo

            'Acabado el tiempo pasar el turno
            SiguienteTurno()

            lblInformacion.Text = "" 'Quitar el Se acabó el tiempo.

            'Nueva Tirada
            NuevaTirada()

        Else
            lblTiempo.Text = nTiempoJugador - nTiempo
        End If

        ' Focus is moved back to the spin button after every tick, whether or not the turn ended.
        btnSortear.Focus()
    End Sub

    ''' <summary>
    ''' One-shot timer: it restores the panel-type caption once and then disables itself.
    ''' </summary>
    Private Sub tInformacion2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tInformacion2.Tick

        lblInformacion2.Text = TipoPanel()
        tInformacion2.Enabled = False

    End Sub

    ''' <summary>
    ''' Blinks the spin button between light cyan and yellow. Any starting colour other than light
    ''' cyan turns light cyan first.
    ''' </summary>
    Private Sub tParpadearSorteo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tParpadearSorteo.Tick

        If btnSortear.BackColor = Color.LightCyan Then
            btnSortear.BackColor = Color.Yellow
        Else
            btnSortear.BackColor = Color.LightCyan
        End If

    End Sub

    ''' <summary>
    ''' Counts down a number kept in the label's own text, relying on implicit string-to-number
    ''' conversion in both directions. When the text becomes exactly "0", the timer stops, a notice
    ''' is shown and the game is ended through FinalizarPartida.
    ''' </summary>
    Private Sub tRegistro_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tRegistro.Tick
        lblTiempoRegistro.Text -= 1

        If lblTiempoRegistro.Text = "0" Then
            tRegistro.Enabled = False
            cCaja.MsgBoxExclamacion("EL juego no ha sido registrado. Las partidas sólo podrán durar 90 segundos. ¡Regístrelo a través de SMS! Visite: www.juegos-panel.example")
            FinalizarPartida()
        End If

    End Sub

    ''' <summary>
    ''' Blinks the finish-panel toolbar item between yellow and transparent.
    ''' </summary>
    Private Sub tContinuarPartida_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tContinuarPartida.Tick

        If tsFinalizarPanel.BackColor = Color.Yellow Then
            tsFinalizarPanel.BackColor = Color.Transparent
        Else
            tsFinalizarPanel.BackColor = Color.Yellow
        End If


    End Sub

    ''' <summary>
    ''' Vowel buttons check the letter lock first and then require ComprarVocal to succeed. The
    ''' order means a locked board never charges for a vowel. If the purchase fails, the button
    ''' stays enabled and the letter can be tried again.
    ''' </summary>
    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        If Not ComprarVocal() Then Exit Sub
        ProcesarLetra("A"c)
        ' The button is disabled only after ProcesarLetra, so each letter can be played once per
        ' panel until PanelFinalizado re-enables the buttons.
        btnA.Enabled = False

    End Sub
    ''' <summary>
    ''' Consonant buttons skip the vowel purchase. They only respect the lock, then process the
    ''' letter and disable themselves.
    ''' </summary>
    Private Sub btnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("B"c)
        btnB.Enabled = False

    End Sub
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("C"c)
        btnC.Enabled = False

    End Sub
    Private Sub btnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("D"c)
        btnD.Enabled = False

    End Sub

    Private Sub btnE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        If Not ComprarVocal() Then Exit Sub
        ProcesarLetra("E"c)
        btnE.Enabled = False

    End Sub

    Private Sub btnF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("F"c)
        btnF.Enabled = False

    End Sub

    Private Sub btnG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnG.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("G"c)
        btnG.Enabled = False

    End Sub

    Private Sub btnH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnH.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("H"c)
        btnH.Enabled = False

    End Sub

    ''' <summary>
    ''' Same vowel pattern as A and E: the lock check comes first, then a successful ComprarVocal,
    ''' then processing, then the button is disabled.
    ''' </summary>
    Private Sub btnI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnI.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        If Not ComprarVocal() Then Exit Sub
        ProcesarLetra("I"c)
        btnI.Enabled = False

    End Sub

    Private Sub btnJ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJ.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("J"c)
        btnJ.Enabled = False

    End Sub

    Private Sub btnK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnK.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("K"c)
        btnK.Enabled = False

    End Sub

    Private Sub btnL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnL.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("L"c)
        btnL.Enabled = False

    End Sub

    Private Sub btnM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnM.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("M"c)
        btnM.Enabled = False

    End Sub

    Private Sub btnN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnN.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("N"c)
        btnN.Enabled = False

    End Sub

    ''' <summary>
    ''' Ñ has its own button and is handled as a consonant, with no vowel purchase.
    ''' </summary>
    Private Sub btnÑ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnÑ.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("Ñ"c)
        btnÑ.Enabled = False

    End Sub

    ''' <summary>
    ''' Vowel button: it needs a successful ComprarVocal before the letter is processed.
    ''' </summary>
    Private Sub btnO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnO.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        If Not ComprarVocal() Then Exit Sub
        ProcesarLetra("O"c)
        btnO.Enabled = False

    End Sub

    Private Sub btnP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("P"c)
        btnP.Enabled = False

    End Sub

    Private Sub btnQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQ.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("Q"c)
        btnQ.Enabled = False

    End Sub

    Private Sub btnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnR.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("R"c)
        btnR.Enabled = False

    End Sub

    Private Sub btnS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnS.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("S"c)
        btnS.Enabled = False

    End Sub

    Private Sub btnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnT.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("T"c)
        btnT.Enabled = False

    End Sub

    ''' <summary>
    ''' Vowel button: a failed purchase exits before ProcesarLetra and leaves the button enabled.
    ''' </summary>
    Private Sub btnU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnU.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        If Not ComprarVocal() Then Exit Sub
        ProcesarLetra("U"c)
        btnU.Enabled = False

    End Sub

    Private Sub btnV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnV.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("V"c)
        btnV.Enabled = False

    End Sub

    Private Sub btnW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnW.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("W"c)
        btnW.Enabled = False

    End Sub

    Private Sub btnX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnX.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("X"c)
        btnX.Enabled = False

    End Sub

    Private Sub btnY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnY.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("Y"c)
        btnY.Enabled = False

    End Sub

    ''' <summary>
    ''' Last consonant button. Like the others, it is disabled after processing until the next panel
    ''' re-enables the letter buttons.
    ''' </summary>
    Private Sub btnZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZ.Click

        If bBotonesLetrasBloqueados Then Exit Sub
        ProcesarLetra("Z"c)
        btnZ.Enabled = False

    End Sub

#End Region

End Class
