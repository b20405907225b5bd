' Runs the main form's game flow: starting and ending a match, the draw button, solving or
' force-finishing a panel, the menu dialogs, and building each new phrase panel. Starting a match
' reads the players from a dialog, gives the first turn to the first filled seat, and then calls
' PrepararPanel. PrepararPanel draws a random phrase from one of three text files beside the
' executable, keeps only uppercase letters and spaces, splits it into words, packs them into rows
' of at most 14 cells, and writes each centered row into its labels. The handlers coordinate
' through shared form fields such as bBotonesLetrasBloqueados, bPanelResuelto, nTurno,
' cFrasePanel, nNumeroLetrasPanel and nLetrasAcertadas. cNombreFichero must be set before
' PrepararPanel runs, because FrasePanel chooses its file from it.
Option Explicit On
Imports System.IO

Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The draw only proceeds while the letter buttons are locked; otherwise the click is ignored.
    ''' It disables itself, picks the draw image, starts tReloj, disables Resolver, shows
    ''' nTiempoJugador as the time and restarts the nTiempo count at zero.
    ''' </summary>
    Private Sub btnSortear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortear.Click
        If Not bBotonesLetrasBloqueados Then
            Exit Sub
        End If

        ' A new Random is created on each click, so each draw is seeded from the system clock.
        Dim rnd As New Random  'Genera un nuevo numero aleatorio

        btnSortear.Enabled = False
        btnSortear.BackColor = Color.LightCyan

        ' Random.Next excludes its upper bound, so nImagenSorteo is always between 0 and 11.
        nImagenSorteo = rnd.Next(0, 12)
        tReloj.Enabled = True

        btnResolver.BackColor = Color.Transparent
        btnResolver.Enabled = False

        lblTiempo.Text = nTiempoJugador
        nTiempo = 0

    End Sub

    ''' <summary>
    ''' The menu item's text holds the match state: "Finalizar partida" means a match is running,
    ''' and after confirmation it is ended. Any other text starts a new match.
    ''' </summary>
    Private Sub tNuevaPartida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tNuevaPartida.Click

        If tNuevaPartida.Text = "Finalizar partida" Then
            If cCaja.MsgBoxConRespuestaSiNo("Hay una partida en juego. ¿Desea finalizarla?") = vbYes Then
                FinalizarPartida()
            End If
        Else

            ' tRegistro is only started when bLicencia is False.
            If Not bLicencia Then
                tRegistro.Enabled = True
            End If

            OcultarMostrarLetras(False)
            PonerTapasColor(True)

            ' Both sets of score labels are reset to "0" before the players are chosen.
            lblPuntos1.Text = "0" : lblPuntos2.Text = "0" : lblPuntos3.Text = "0" : lblPuntos4.Text = "0"
            lblPuntosPanel1.Text = "0" : lblPuntosPanel2.Text = "0" : lblPuntosPanel3.Text = "0" : lblPuntosPanel4.Text = "0"

            Dim fCrearJugadores As New frmJugadores()
            fCrearJugadores.ShowDialog()
            fCrearJugadores.Dispose()

            ' Jugadores() runs after the player dialog closes, and the check below reads the four
            ' player labels after that call.
            Jugadores()

            ' With no player names the method returns before the menu text changes, so the next
            ' click tries to start a match again.
            If lblJugador1.Text = "" And lblJugador2.Text = "" And lblJugador3.Text = "" And lblJugador4.Text = "" Then
                btnResolver.Enabled = False
                Exit Sub
            End If

            lblInformacion.Text = ""

            btnResolver.Enabled = False

            nRonda = 1

            tNuevaPartida.Text = "Finalizar partida"

            ' The first non-empty seat, checked in order 1 to 4, takes the first turn. For
            ' example, if only seats 3 and 4 have names, nTurno and nTurnoJugadorPanel become 3.
            If lblJugador1.Text <> "" Then
                nTurno = 1
                cNombreComienzaPartida = lblJugador1.Text
                nTurnoJugadorPanel = 1
            ElseIf lblJugador2.Text <> "" Then
                nTurno = 2
                cNombreComienzaPartida = lblJugador2.Text
                nTurnoJugadorPanel = 2
            ElseIf lblJugador3.Text <> "" Then
                nTurno = 3
                cNombreComienzaPartida = lblJugador3.Text
                nTurnoJugadorPanel = 3
            ElseIf lblJugador4.Text <> "" Then
                nTurno = 4
                cNombreComienzaPartida = lblJugador4.Text
                nTurnoJugadorPanel = 4
            End If

            ' The turn message is shown modally, with this form as the owner, before the panel is
            ' built.
            Dim fMensaje As New frmMensaje(True, False, False, 1, TurnoJugador(), 0, My.Application.OpenForms.Item("frmPrincipal"))
            fMensaje.ShowDialog()

            lblTurnoExtra.Visible = False

            ' bPanelResuelto is cleared here because btnResolver_Click and tsFinalizarPanel_Click
            ' both read it later.
            bPanelResuelto = False

            tsFinalizarPanel.Enabled = True
            nLetrasAcertadas = 0

            nMaximoRondas = MaximoRondas()

            HabilitarBotonesLetras()
            ' cNombreFichero is set before PrepararPanel because FrasePanel uses it to choose the
            ' phrase file. SiguienteTipoPanel is called here and again at the start of
            ' PrepararPanel.
            cNombreFichero = TipoFicheroPanel(0)
            SiguienteTipoPanel()
            PrepararPanel()
            lblInformacion2.Visible = True
            ' TipoPanel() is displayed after PrepararPanel, so it reflects the state left by both
            ' SiguienteTipoPanel calls.
            lblInformacion2.Text = TipoPanel()
            NuevaTirada()

            tParpadearSorteo.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' tJugador is stopped while the solve dialog is open. cFrasePanel, the formatted phrase stored
    ''' by DarFormatoFrase, is passed to the dialog.
    ''' </summary>
    Private Sub btnResolver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResolver.Click

        tJugador.Enabled = False
        Dim fResolver As New frmResolver(cFrasePanel, My.Application.OpenForms.Item("frmPrincipal"))
        fResolver.ShowDialog()
        fResolver.Dispose()
        btnResolver.BackColor = Color.Transparent
        btnResolver.Enabled = False
        lblTiempo.Text = nTiempoJugador
        lblInformacion2.Text = ""

        ' bPanelResuelto is read after the modal dialog returns, so its value at that point
        ' decides whether every letter is revealed.
        If bPanelResuelto Then
            MostrarTodasLetrasPanel()
        End If

        ' ComprobarPanelResuelto(False) is called whether or not the panel was solved.
        ComprobarPanelResuelto(False)

    End Sub

    ''' <summary>
    ''' A two-state toggle keyed on the item's text. "Continuar partida" restores the item, stops
    ''' tContinuarPartida and calls ComprobarPanelResuelto(True). Any other text asks for
    ''' confirmation and then finishes the panel automatically.
    ''' </summary>
    Private Sub tsFinalizarPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsFinalizarPanel.Click
        If tsFinalizarPanel.Text = "Continuar partida" Then
            tsFinalizarPanel.Text = "Finalizar Panel"
            tsFinalizarPanel.BackColor = Color.Transparent
            tContinuarPartida.Enabled = False
            ComprobarPanelResuelto(True)
            Exit Sub

        Else
            If cCaja.MsgBoxConRespuestaSiNo("¿Desea finalizar el panel de forma automática? ", "Atención") = vbNo Then
                Exit Sub
            End If

            ' The timers, the draw button and the letters are all frozen before the panel is
            ' marked solved, so the turn cannot change while every letter is revealed.
            tJugador.Enabled = False
            tReloj.Enabled = False
            btnSortear.Enabled = False
            bBotonesLetrasBloqueados = True

            btnResolver.BackColor = Color.Transparent
            btnResolver.Enabled = False

            bPanelResuelto = True

            ' tContinuarPartida is started and the item turns yellow, so the next click takes the
            ' "Continuar partida" branch above.
            tContinuarPartida.Enabled = True
            tsFinalizarPanel.BackColor = Color.Yellow
            tsFinalizarPanel.Text = "Continuar partida"

            MostrarTodasLetrasPanel()

        End If
    End Sub

    Private Sub tsOpciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsOpciones.Click
        Dim fOpciones As New frmOpciones
        fOpciones.ShowDialog()
        fOpciones.Dispose()
        ' DatosBBDD() runs after the options dialog closes, so any changes made there are read
        ' back into the form.
        DatosBBDD()
    End Sub

    Private Sub tsInsertarPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsInsertarPanel.Click
        Dim fInsertarPanel As New frmInsertarPanel
        fInsertarPanel.ShowDialog()
        fInsertarPanel.Dispose()
    End Sub

    Private Sub tsReglas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReglas.Click
        Dim fReglas As New frmReglas
        fReglas.ShowDialog()
    End Sub

    Private Sub tsAcercaDe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAcercaDe.Click
        Dim fAcercaDe As New frmAcercaDe(cContraseña)
        fAcercaDe.ShowDialog()

    End Sub

    ''' <summary>
    ''' The licence file is checked before and after the licence dialog. If it is only valid
    ''' afterwards, the user is told to restart and the form closes.
    ''' </summary>
    Private Sub btnRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrar.Click

        If Not cContraseña.ComprobarLicenciaCorrectaFichero Then
            Dim fLicencia As New frmLicencia(cContraseña, True)
            fLicencia.ShowDialog()
            fLicencia.Dispose()

            If cContraseña.ComprobarLicenciaCorrectaFichero Then
                MsgBox("Debes volver a arrancar la aplicación para que los cambios tengan efecto.", MsgBoxStyle.Information, "Atención")
                Me.Close()
            End If
        Else
            MsgBox("La aplicación ya se encuentra registrada.", MsgBoxStyle.Information, "Atención")
        End If

    End Sub

    Private Sub tsAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAyuda.Click

        ' The help file is expected in the executable's folder. Process.Start opens it through its
        ' shell association, and any exception shows a message instead.
        Dim cPath As String = Application.StartupPath & "\El panel de la suerte.chm"

        Try
            Process.Start(cPath)

        Catch
            MsgBox("No se ha podido localizar el fichero de la ayuda.", MsgBoxStyle.Information, "Atención")
        End Try
    End Sub

#Region "PANEL"

    ''' <summary>
    ''' FrasePanel returns "" for a phrase that is too long, so the draw is repeated until it
    ''' returns a non-empty phrase.
    ''' </summary>
    Private Sub PrepararPanel()
        Dim cFrase As String = ""
        Dim aPalabras As New ArrayList

        SiguienteTipoPanel()
        cFrase = FrasePanel()

        While cFrase = "" 'Coge frases cuyo tamaño es menor 50
            cFrase = FrasePanel()
        End While

        ' DarFormatoFrase also stores its result in cFrasePanel, which btnResolver_Click later
        ' passes to the solve dialog.
        cFrase = DarFormatoFrase(cFrase)

        ' SacarPalabrasFrase resets the letter counters. EscribirLetrasPanel then empties
        ' aPalabras as it places words.
        aPalabras = SacarPalabrasFrase(cFrase)
        EscribirLetrasPanel(aPalabras)

    End Sub

    ''' <summary>
    ''' Each call reads the whole file again and draws a line index from 0 up to, but not including,
    ''' the line count. "ref" and "cit" only ever use even-numbered lines, while "fra" may use any
    ''' line. Any other cNombreFichero returns "".
    ''' </summary>
    Private Function FrasePanel() As String
        Dim cFrase As String = ""
        Dim aCuenta() As String
        Dim fRandom As New Random()

        If cNombreFichero = "ref" Then

            aCuenta = File.ReadAllLines(Application.StartupPath & "\ref.txt")
            nLineaFrase = fRandom.Next(0, aCuenta.GetLength(0))

            If nLineaFrase <> 0 Then
                If nLineaFrase Mod 2 = 1 Then
                    nLineaFrase -= 1
                End If
            End If

            cFrase = aCuenta(nLineaFrase)

        ElseIf cNombreFichero = "cit" Then
            aCuenta = File.ReadAllLines(Application.StartupPath & "\cit.txt")
            nLineaFrase = fRandom.Next(0, aCuenta.GetLength(0))

            If nLineaFrase <> 0 Then
                If nLineaFrase Mod 2 = 1 Then
                    nLineaFrase -= 1
                End If
            End If

            cFrase = aCuenta(nLineaFrase)

        ElseIf cNombreFichero = "fra" Then
            aCuenta = File.ReadAllLines(Application.StartupPath & "\fra.txt")
            nLineaFrase = fRandom.Next(0, aCuenta.GetLength(0))

            cFrase = aCuenta(nLineaFrase)
        End If

        ' The 50-character limit is applied to the raw line, so punctuation and accents count
        ' toward it even though formatting later removes the punctuation.
        If cFrase.Length > 50 Then
            cFrase = ""
        End If

        Return cFrase
    End Function

    ''' <summary>
    ''' The phrase is rebuilt one character at a time, so the result contains only uppercase letters
    ''' and spaces.
    ''' </summary>
    Private Function DarFormatoFrase(ByVal cFrase As String)
        Dim cFraseFormateada As String = ""

        For I As Integer = 0 To cFrase.Length - 1

            If cFrase.Chars(I) <> " " Then
                ' Letters are uppercased, spaces are kept, and digits and punctuation are dropped.
                ' For example, "¡Hola, mundo!" becomes "HOLA MUNDO". Accented vowels are tested
                ' first, since they are letters too, and become plain ones.
                If cFrase(I).ToString = "á" Or cFrase(I).ToString = "Á" Then
                    cFraseFormateada += "A"
                ElseIf cFrase(I).ToString = "é" Or cFrase(I).ToString = "É" Then
                    cFraseFormateada += "E"
                ElseIf cFrase(I).ToString = "í" Or cFrase(I).ToString = "Í" Then
                    cFraseFormateada += "I"
                ElseIf cFrase(I).ToString = "ó" Or cFrase(I).ToString = "Ó" Then
                    cFraseFormateada += "O"
                ElseIf cFrase(I).ToString = "ú" Or cFrase(I).ToString = "Ú" Then
                    cFraseFormateada += "U"
                ElseIf Char.IsLetter(cFrase(I)) Then
                    cFraseFormateada += Char.ToUpper(cFrase(I))
                End If
            Else
                cFraseFormateada += " "
            End If

        Next

        ' LTrim removes only leading spaces. For example, "¿ Qué?" becomes " QUE" and then "QUE".
        ' Trailing and repeated inner spaces are kept.
        cFraseFormateada = LTrim(cFraseFormateada)

        cFrasePanel = cFraseFormateada

        Return cFraseFormateada
    End Function

    ''' <summary>
    ''' Splits on every single space. Two spaces in a row therefore give an empty entry, so "HOLA
    ''' MUNDO" yields "HOLA", "" and "MUNDO".
    ''' </summary>
    Private Function SacarPalabrasFrase(ByVal cFrase As String) As ArrayList
        Dim aPalabras As New ArrayList
        Dim cPalabra As String = ""
        Dim nLimite As Integer = 0

        cFrase = cFrase + " " 'Para que tambien coja la ultima palabra.

        Dim nI As Integer
        Dim nJ As Integer
        ' Each space ends a word that starts at nLimite, and the next word starts just after that
        ' space.
        For nI = 0 To cFrase.Length - 1
            If cFrase(nI) = " " Then
                aPalabras.Add(cFrase.Substring(nLimite, nI - nLimite))
                nLimite = nI + 1
            End If
        Next

        ' nNumeroLetrasPanel counts letters only, excluding spaces. For example, "LA CASA" gives
        ' 6. nLetrasAcertadas is reset at the same time for the new panel.
        nNumeroLetrasPanel = 0
        nLetrasAcertadas = 0

        For nI = 0 To aPalabras.Count - 1
            cPalabra = aPalabras.Item(nI).ToString()

            For nJ = 0 To cPalabra.Length - 1
                nNumeroLetrasPanel += 1
            Next
        Next

        Return aPalabras
    End Function

    ''' <summary>
    ''' An ArrayList is a reference type, so each EscribirLinea call removes words from the caller's
    ''' aPalabras. The four calls therefore take consecutive words in phrase order, and words left
    ''' after the fourth row are not placed.
    ''' </summary>
    Private Sub EscribirLetrasPanel(ByVal aPalabras As ArrayList)
        Dim aPalabrasLinea1 As New ArrayList
        Dim aPalabrasLinea2 As New ArrayList
        Dim aPalabrasLinea3 As New ArrayList
        Dim aPalabrasLinea4 As New ArrayList
        Dim nLetraInicio As Integer

        aPalabrasLinea1 = EscribirLinea(aPalabrasLinea1, aPalabras)
        aPalabrasLinea2 = EscribirLinea(aPalabrasLinea2, aPalabras)
        aPalabrasLinea3 = EscribirLinea(aPalabrasLinea3, aPalabras)
        aPalabrasLinea4 = EscribirLinea(aPalabrasLinea4, aPalabras)

        nLetraInicio = NumeroLetraEmpiezaEscribir(aPalabrasLinea1)
        EscribirLinea1(aPalabrasLinea1, nLetraInicio)

        nLetraInicio = NumeroLetraEmpiezaEscribir(aPalabrasLinea2)
        EscribirLinea2(aPalabrasLinea2, nLetraInicio)

        nLetraInicio = NumeroLetraEmpiezaEscribir(aPalabrasLinea3)
        EscribirLinea3(aPalabrasLinea3, nLetraInicio)

        nLetraInicio = NumeroLetraEmpiezaEscribir(aPalabrasLinea4)
        EscribirLinea4(aPalabrasLinea4, nLetraInicio)

    End Sub

    Private Function EscribirLinea(ByVal aLinea As ArrayList, ByVal aPalabras As ArrayList) As ArrayList
        Dim nLetras As Integer = 0

        While nLetras < 15
            If aPalabras.Count = 0 Then
                Exit While
            End If

            If aPalabras.Item(0).ToString.Length + nLetras < 15 Then
                aLinea.Add(aPalabras.Item(0).ToString)
                nLetras += aPalabras.Item(0).ToString.Length + 1
                aPalabras.RemoveAt(0)
            Else
                nLetras = 15
            End If
        End While

        Return aLinea
    End Function

    ''' <summary>
    ''' Row width is the sum of the word lengths plus one space between each pair of words. For
    ''' example, "BUENOS DIAS A" is 13 wide.
    ''' </summary>
    Private Function NumeroLetraEmpiezaEscribir(ByVal aPalabrasLineaX As ArrayList) As Integer
        Dim nNumLetras As Integer
        Dim nNumLetrasEscritas As Integer
        Dim nNumLetraEmpieza As Integer

        For nNumLetras = 0 To aPalabrasLineaX.Count - 1
            nNumLetrasEscritas += aPalabrasLineaX.Item(nNumLetras).ToString.Length
            If nNumLetras < aPalabrasLineaX.Count - 1 Then
                nNumLetrasEscritas += 1
            End If
        Next

        ' "/" divides as floating point and the result is rounded to the nearest even integer when
        ' stored. A width of 13 gives 0.5, which becomes 0. A width of 4 gives 5, and an empty row
        ' gives 7.
        nNumLetraEmpieza = (14 - nNumLetrasEscritas) / 2

        Return nNumLetraEmpieza
    End Function

    'Escribe las letras en la primera linea de letras (de abajo a arriba)
    Private Sub EscribirLinea1(ByVal aPalabrasLinea1 As ArrayList, ByVal nLetraInicio As Integer)
        ' Builds the whole row as a 16-character string of left padding, words and trailing
        ' padding, then copies its first 14 characters into lbl1 to lbl14. This works because a
        ' row is never wider than 14 and its start is never below 0.
        Dim cLinea1 As String = ""
        Dim nLetra As Integer

        'Espacios que hay por delante de la palabra hasta la letra de inicio
        For nLetra = 0 To nLetraInicio - 1
            cLinea1 += " "
        Next

        'Cargamos las palabras que van a salir en esa linea en el cLinea1.
        'En una variable string porque es más comodo recoger cada letra en un Array 
        'o variable para cada letra.
        For nLetra = 0 To aPalabrasLinea1.Count - 1
            cLinea1 += aPalabrasLinea1.Item(nLetra).ToString

            If nLetra <> aPalabrasLinea1.Count - 1 Then
                cLinea1 += " "
            End If
        Next

        'Para rellenar con espacios el final de la variable.
        For nLetra = 0 To 14 - (cLinea1.Length - 1)
            ' The loop runs 16 minus the current length times, so the string reaches 16
            ' characters. For example, a 13-character row gets 3 more spaces, and only indexes 0
            ' to 13 are read below.
            cLinea1 += " "
        Next

        ' nLetra is reused from here on as the cell index, and each block below advances it by
        ' one.
        nLetra = 0

        lbl1.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            ' Blank cells get image 1 from iImagenes. The picture of a cell that holds a letter is
            ' not changed here.
            pPic1.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl2.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic2.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl3.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic3.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl4.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic4.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl5.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic5.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl6.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic6.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl7.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic7.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl8.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic8.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl9.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic9.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl10.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic10.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl11.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic11.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl12.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic12.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl13.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic13.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl14.Text = cLinea1.Chars(nLetra)
        If cLinea1.Chars(nLetra) = " " Then
            pPic14.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1
    End Sub

    ''' <summary>
    ''' Works the same way as EscribirLinea1, but writes the second row into lbl15 to lbl28 and
    ''' pPic15 to pPic28.
    ''' </summary>
    Private Sub EscribirLinea2(ByVal aPalabrasLinea2 As ArrayList, ByVal nLetraInicio As Integer)
        Dim cLinea2 As String = ""
        Dim nLetra As Integer

        'Espacios que hay por delante de la palabra hasta la letra de inicio
        For nLetra = 0 To nLetraInicio - 1
            cLinea2 += " "
        Next

        'Cargamos las palabras que van a salir en esa linea en el cLinea2.
        'En una variable string porque es más comodo recoger cada letra en un Array 
        'o variable para cada letra.
        For nLetra = 0 To aPalabrasLinea2.Count - 1
            cLinea2 += aPalabrasLinea2.Item(nLetra).ToString

            If nLetra <> aPalabrasLinea2.Count - 1 Then
                cLinea2 += " "
            End If
        Next

        'Para rellenar con espacios el final de la variable.
        For nLetra = 0 To 14 - (cLinea2.Length - 1)
            cLinea2 += " "
        Next

        nLetra = 0

        ' Index 0 of the row string maps to lbl15, so lbl(14 + n) shows character n - 1.
        lbl15.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic15.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl16.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic16.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl17.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic17.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl18.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic18.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl19.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic19.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl20.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic20.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl21.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic21.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl22.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic22.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl23.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic23.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl24.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic24.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl25.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic25.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl26.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic26.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl27.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic27.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

        lbl28.Text = cLinea2.Chars(nLetra)
        If cLinea2.Chars(nLetra) = " " Then
            pPic28.Image = iImagenes.Images.Item(1)
        End If
        nLetra += 1

    End Sub

#End Region

End Class
