Imports System.Collections.Generic
Imports System.IO

''' <summary>
''' These tests drive frmPrincipal through Prueba's helpers. Sortear forces wheel places, and the
''' checks look at labels, cell visibility and message texts after each action.
''' </summary>
Public Class PartidaTests
    Inherits Prueba

    Private Const cTurnoAna As String = "Turno de Ana. Pulse en Sortear para continuar."
    Private Const cTurnoLuis As String = "Turno de Luis. Pulse en Sortear para continuar."

    <Fact>
    Public Sub NuevaPartidaGuardaLosJugadoresYMuestraElPanel()
        ' The options seed the players form with Ana and Luis and leave seat 2 unchecked. fra.txt
        ' holds the phrase that the panel shows.
        Opcion("jugador1", "Ana") : Opcion("jugador2", "Luis") : Opcion("jug2Activo", "No")
        File.WriteAllText(Ruta("fra.txt"), "TOMAR EL PELO")
        Dim t As New frmPrincipal(New Contraseña.Contraseña)
        t.Show()
        Dim cLeido As String = ""
        Respuestas.Cuando("frmJugadores", Sub(f)
                                              Dim j As frmJugadores = CType(f, frmJugadores)
                                              ' Records what the form loaded from the options,
                                              ' then checks seat 2, so jug2Activo should be saved
                                              ' as Si.
                                              cLeido = j.txtJugador1.Text & j.cbJugador1.Checked & j.txtJugador2.Text & j.cbJugador2.Checked
                                              j.cbJugador2.Checked = True
                                              j.btnAceptar.PerformClick()
                                          End Sub).Mensaje()
        t.tNuevaPartida.PerformClick()

        Assert.Equal("AnaTrueLuisFalse", cLeido)
        Assert.Equal("Si", LeerOpcion("jug2Activo"))
        Assert.Equal("Luis", t.lblJugador2.Text)
        Assert.Equal("La partida va a comenzar." & vbNewLine & "Ronda 1. Turno de Ana.", Respuestas.Mensajes(0))
        ' The 13-character phrase fills row 1, and one trailing blank cell makes 14.
        Assert.Equal("TOMAR EL PELO ", Fila(t, 1))
        Assert.Equal("Frase del panel: frases hechas", t.lblInformacion2.Text)

        ' Yes ends the running game, and the menu item reads Nueva partida again.
        Respuestas.Caja(DialogResult.Yes)
        t.tNuevaPartida.PerformClick()
        Assert.Equal("Hay una partida en juego. ¿Desea finalizarla?", Respuestas.Cajas(0))
        Assert.Equal("Nueva partida", t.tNuevaPartida.Text)
    End Sub

    <Fact>
    Public Sub SortearGiraLaRuletaYParaEnUnaCantidad()
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana", "Luis")
        Dim aVistas As New HashSet(Of Integer)
        ' Collects the top-left pixel of each frame until tReloj stops. More than 8 distinct
        ' colours shows that the wheel passed through several places.
        t.btnSortear.PerformClick()
        Esperar(Function()
                    If t.Pic.Image IsNot Nothing Then aVistas.Add(CType(t.Pic.Image, Bitmap).GetPixel(0, 0).ToArgb())
                    Return Not t.tReloj.Enabled
                End Function)

        Assert.True(aVistas.Count > 8)
        Dim nColor As Integer = CType(t.Pic.Image, Bitmap).GetPixel(0, 0).ToArgb()
        ' Matches the resting image to one of the 16 wheel images by its top-left pixel, which
        ' assumes that those pixels differ. The place then picks the outcome: 1000 loses the turn
        ' to Luis, 1001 shows the extra-turn label, and any other amount prompts for a letter.
        Dim nLugar As Integer = Enumerable.Range(0, 16).First(Function(i) CType(t.iImagenesRuleta.Images(i), Bitmap).GetPixel(0, 0).ToArgb() = nColor)
        Select Case Cantidades(nLugar)
            Case 1000
                Assert.Equal("Lo sentimos. Pierde su turno.", t.lblInformacion2.Text)
                Assert.Equal(cTurnoLuis, t.lblInformacion.Text)
            Case 1001
                Assert.True(t.lblTurnoExtra.Visible)
            Case Else
                Assert.Equal("Por " & Cantidades(nLugar) & " puntos, pulse en una consonante o compre una vocal.", t.lblInformacion.Text)
        End Select
    End Sub

    <Fact>
    Public Sub ConsonanteAciertaPuntuaYFallaPasandoElTurnoAlSiguienteAsiento()
        ' Seat 2 is empty, so Ana's miss must pass the turn to Eva in seat 3.
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana", Nothing, "Eva")
        Sortear(t, 0)
        Dim bUnaAUna As Boolean = False
        ' In TOMAR EL PELO the L's are cells 8 and 12. When cell 8 paints, the handler notes
        ' whether cell 12 was still hidden, which proves that the letters are uncovered one at a
        ' time. Cell 1, the T, stays covered.
        AddHandler Casilla(t, 8).Paint, Sub() bUnaAUna = bUnaAUna OrElse Not Casilla(t, 12).Visible
        t.btnL.PerformClick()
        Assert.True(bUnaAUna, "La primera L se dibuja antes de destapar la segunda.")
        Assert.True(Casilla(t, 8).Visible AndAlso Casilla(t, 12).Visible)
        Assert.False(Casilla(t, 1).Visible)
        Assert.Equal("600", t.lblPuntosPanel1.Text)
        Assert.Equal("¡Enhorabuena! Hay 2 letras. Total: 2 x 300 = 600 puntos.", t.lblInformacion2.Text)

        Sortear(t, 0)
        t.btnZ.PerformClick()
        Assert.Equal("No hay ninguna letra Z en el panel.", t.lblInformacion2.Text)
        Assert.Equal("Turno de Eva. Pulse en Sortear para continuar.", t.lblInformacion.Text)
        Assert.Equal("600", t.lblPuntosPanel1.Text)
    End Sub

    <Fact>
    Public Sub LaUltimaLetraResuelveElPanelYTerminaLaPartida()
        ' With one round and PSST at place 0, P gives 300, the two S's give 600 and T gives 300,
        ' for 1200 panel points. Solving with the last letter adds 5000, making 6200.
        Opcion("rondas", 1)
        Dim t As frmPrincipal = Partida("PSST", "Ana")
        Sortear(t, 0) : t.btnP.PerformClick()
        Sortear(t, 0) : t.btnS.PerformClick()
        Sortear(t, 0)
        Respuestas.Mensaje().Mensaje()
        t.btnT.PerformClick()

        Assert.Equal("¡¡¡Enhorabuena Ana, ha resuelto el panel!!! " & vbNewLine & "Sumará 5000 puntos.", Respuestas.Mensajes(1))
        Assert.Equal("¡FIN DE LA PARTIDA! Ha ganado Ana.", Respuestas.Mensajes.Last)
        Assert.Equal("6200", t.lblPuntos1.Text)
        Assert.Equal("Nueva partida", t.tNuevaPartida.Text)
    End Sub

    <Fact>
    Public Sub VocalSeCompraConElBoteDelPanelYSeRechazaSinPuntos()
        ' Each vowel costs 300 panel points. The two L's give 600, A (cell 4) leaves 300 and O
        ' (cell 2) leaves 0.
        Opcion("puntos_comprar_vocal", 300)
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana", "Luis")
        Sortear(t, 0) : t.btnL.PerformClick()
        Sortear(t, 0) : t.btnA.PerformClick()
        Assert.True(Casilla(t, 4).Visible)
        Assert.Equal("300", t.lblPuntosPanel1.Text)
        Sortear(t, 0) : t.btnO.PerformClick()
        Assert.True(Casilla(t, 2).Visible)
        Assert.Equal("0", t.lblPuntosPanel1.Text)

        Sortear(t, 0)
        ' With 0 panel points, buying E is refused by a box: cell 7 stays hidden, btnE stays
        ' enabled and nothing is charged.
        Respuestas.Caja()
        t.btnE.PerformClick()
        Assert.Equal("Necesita al menos 300 puntos del panel actual para comprar una vocal.", Respuestas.Cajas(0))
        Assert.False(Casilla(t, 7).Visible)
        Assert.True(t.btnE.Enabled)
        Assert.Equal("0", t.lblPuntosPanel1.Text)
    End Sub

    <Fact>
    Public Sub ResolverPanelFallaOAciertaYGanaElMayorTotal()
        Opcion("rondas", 1)
        ' The phrase has 20 letters. Ana's one T gives 300 and her two N's give 600, so she holds
        ' 900, and 17 letters stay covered; that is why each answer has 17 characters.
        Dim t As frmPrincipal = Partida("MAS VALE TARDE QUE NUNCA", "Ana", "Luis")
        Sortear(t, 0) : t.btnT.PerformClick()
        Sortear(t, 0) : t.btnN.PerformClick()
        Sortear(t, 0)
        Respuestas.Cuando("frmResolver", Sub(f) Resolver(CType(f, frmResolver), New String("X"c, 17))).Caja()
        t.btnResolver.PerformClick()
        Assert.Equal("El panel no se ha resuelto corréctamente. Perderá su turno.", Respuestas.Cajas(0))
        Assert.Equal(cTurnoLuis, t.lblInformacion.Text)

        ' Blank cells stand inside the first row and at both ends of the second.
        Sortear(t, 0)
        ' The correct answer lists only the still-covered letters in reading order, leaving out
        ' the T and both N's already shown.
        Respuestas.Cuando("frmResolver", Sub(f) Resolver(CType(f, frmResolver), "MASVALEARDEQUEUCA")).Mensaje().Mensaje()
        t.btnResolver.PerformClick()
        Assert.Equal("¡¡¡Enhorabuena Luis, ha resuelto el panel!!! " & vbNewLine & "Sumará 5000 puntos.", Respuestas.Mensajes(1))
        Assert.Equal("La partida continua." & vbNewLine & "Ronda 1. Turno de Luis.", Respuestas.Mensajes(2))
        ' When the panel ends, Ana's 900 panel points move to her total, Luis takes the 5000 bonus
        ' and the panel points go back to 0.
        Assert.Equal("900", t.lblPuntos1.Text)
        Assert.Equal("5000", t.lblPuntos2.Text)
        Assert.Equal("0", t.lblPuntosPanel1.Text)

        ' The first click, answered Yes, opens the next panel whole. The second ends the one-round
        ' game, which Luis wins 5000 to 900.
        Respuestas.Caja(DialogResult.Yes)
        t.tsFinalizarPanel.PerformClick()
        Respuestas.Mensaje().Mensaje()
        t.tsFinalizarPanel.PerformClick()
        Assert.Equal("¡FIN DE LA PARTIDA! Ha ganado Luis.", Respuestas.Mensajes.Last)
    End Sub

    <Fact>
    Public Sub FinalizarPanelLoMuestraEntero()
        Opcion("rondas", 1)
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana", "Luis")
        Respuestas.Caja(DialogResult.Yes)
        t.tsFinalizarPanel.PerformClick()
        Assert.Equal("¿Desea finalizar el panel de forma automática? ", Respuestas.Cajas(0))
        ' All 13 cells show, and cell 6, the blank after TOMAR, keeps its black cover.
        Assert.True(Enumerable.Range(1, 13).All(Function(n) Casilla(t, n).Visible))
        Assert.Equal(Color.Black.ToArgb(), Tapa(t, 6).ToArgb())
        Assert.Equal("Continuar partida", t.tsFinalizarPanel.Text)

        ' Continuing starts a new covered panel with the same phrase, and the last message gives
        ' Luis the turn in round 1.
        Respuestas.Mensaje().Mensaje()
        t.tsFinalizarPanel.PerformClick()
        Assert.Equal("La partida continua." & vbNewLine & "Ronda 1. Turno de Luis.", Respuestas.Mensajes.Last)
        Assert.Equal("Finalizar Panel", t.tsFinalizarPanel.Text)
        Assert.False(Casilla(t, 1).Visible)
        Assert.Equal("TOMAR EL PELO ", Fila(t, 1))

        ' Ana opens again: the round goes past the last one and the game ends, both at 0 points.
        Respuestas.Caja(DialogResult.Yes)
        t.tsFinalizarPanel.PerformClick()
        Respuestas.Mensaje().Mensaje()
        t.tsFinalizarPanel.PerformClick()
        Assert.Equal("¡FIN DE LA PARTIDA! Hay un empate a puntos.", Respuestas.Mensajes.Last)
        Assert.Equal("Nueva partida", t.tNuevaPartida.Text)
    End Sub

    <Fact>
    Public Sub PanelRepartidoEnFilasCentradasSinSignosNiAcentos()
        ' Accents are dropped, letters are upper-cased, and signs, the comma and the 7 are
        ' removed. Rows hold 14 cells, so MAS VALE PAJARO (15 characters) can't share row 1.
        Dim t As frmPrincipal = Partida("¡Más vale pájaro en mano, que cien7to volando!", "Ana")
        ' MAS VALE leaves 6 blanks, 3 on each side; QUE CIENTO leaves 2 on each side. VOLANDO
        ' leaves 7, placed 4 before and 3 after.
        Assert.Equal("   MAS VALE   ", Fila(t, 1))
        Assert.Equal("PAJARO EN MANO", Fila(t, 2))
        Assert.Equal("  QUE CIENTO  ", Fila(t, 3))
        Assert.Equal("    VOLANDO   ", Fila(t, 4))
        ' The padding cell 1 has a black cover, and cell 4, the M, does not.
        Assert.Equal(Color.Black.ToArgb(), Tapa(t, 1).ToArgb())
        Assert.NotEqual(Color.Black.ToArgb(), Tapa(t, 4).ToArgb())
    End Sub

    <Fact>
    Public Sub CadaLugarDeLaRuletaTieneSuCantidad()
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana", "Luis")
        ' Uses a distinct consonant for each wheel place, none of them in the panel, so every
        ' press misses and passes the turn.
        Dim cFallos As String = "BCDFGHJKNQSVWXYZ"
        Dim bAna As Boolean = True
        ' Place 13 goes last because it grants an extra turn; a miss after it would keep the turn
        ' and break the alternation tracked in bAna.
        For Each nLugar As Integer In {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 14, 15, 13}
            Sortear(t, nLugar)
            If Cantidades(nLugar) = 1000 Then
                bAna = Not bAna
                Assert.Equal("Lo sentimos. Pierde su turno.", t.lblInformacion2.Text)
                Assert.Equal(If(bAna, cTurnoAna, cTurnoLuis), t.lblInformacion.Text)
            ElseIf Cantidades(nLugar) = 1001 Then
                Assert.True(t.lblTurnoExtra.Visible)
            Else
                Assert.Equal("Por " & Cantidades(nLugar) & " puntos, pulse en una consonante o compre una vocal.", t.lblInformacion.Text)
                CType(t.Controls("btn" & cFallos(nLugar)), Button).PerformClick()
                bAna = Not bAna
                Assert.Equal(If(bAna, cTurnoAna, cTurnoLuis), t.lblInformacion.Text)
            End If
        Next
    End Sub

    <Fact>
    Public Sub ElTurnoExtraSeUsaUnaVezYNoSeAcumula()
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana", "Luis")
        ' The extra turn from place 13 lets Ana keep the turn after missing with Z.
        Sortear(t, 13)
        Assert.True(t.lblTurnoExtra.Visible)
        t.btnZ.PerformClick()
        Assert.Equal(cTurnoAna, t.lblInformacion.Text)

        ' Landing on 13 again shows a 50-point prompt. Ana still keeps the turn after missing with
        ' X, the label is gone, and only the next miss at place 0 passes the turn to Luis.
        Sortear(t, 13)
        Assert.Equal("Por 50 puntos, pulse en una consonante o compre una vocal.", t.lblInformacion.Text)
        t.btnX.PerformClick()
        Assert.Equal(cTurnoAna, t.lblInformacion.Text)
        Assert.False(t.lblTurnoExtra.Visible)

        Sortear(t, 0)
        t.btnK.PerformClick()
        Assert.Equal(cTurnoLuis, t.lblInformacion.Text)
    End Sub

    <Fact>
    Public Sub ElRelojDelTurnoCuentaSegundosYPasaElTurno()
        ' With tiempoJugador at 2000, the counter must reach 1 and the turn pass to Luis between
        ' 1.5 and 4 seconds after the spin.
        Opcion("tiempoJugador", 2000)
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana", "Luis")
        Sortear(t, 0)
        Dim dInicio As Date = Date.Now
        Esperar(Function() t.lblTiempo.Text = "1", 5)
        Esperar(Function() t.lblInformacion.Text = cTurnoLuis, 5)
        Assert.InRange((Date.Now - dInicio).TotalSeconds, 1.5, 4)
    End Sub

    <Fact>
    Public Sub JugadoresRechazaNingunoOUnoSinNombre()
        Dim j As New frmJugadores
        j.Show()
        ' With every seat unchecked, Aceptar reports that a player is needed. Seat 3 checked with
        ' an empty name gets the second box. The form stays open, and jug3Activo remains No.
        j.cbJugador1.Checked = False : j.cbJugador2.Checked = False : j.cbJugador3.Checked = False : j.cbJugador4.Checked = False
        Respuestas.Caja().Caja()
        j.btnAceptar.PerformClick()
        j.cbJugador3.Checked = True
        j.txtJugador3.Text = ""
        j.btnAceptar.PerformClick()
        Assert.Equal({"Debe seleccionar al menos un jugador.", "Por favor, escriba un nombre para el jugador 3 o desmarque su casilla."}, Respuestas.Cajas)
        Assert.True(j.Visible)
        Assert.Equal("No", LeerOpcion("jug3Activo"))
    End Sub

End Class
