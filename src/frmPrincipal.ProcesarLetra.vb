' Handles one guessed letter on a board of 56 tiles. ProcesarLetra compares the letter with the
' text of each label from lbl1 to lbl56. For every match it frames that tile's picture box, plays
' the hit sound, waits, reveals the label and records the tile number in aLetras. The number of
' matches and the value of nCantidadEnJuego then decide what happens: a consonant is scored
' through SumarPuntos and the board is checked with PanelResuelto, the value 1001 takes a path
' with no scoring, and a miss plays the error sound and passes the turn through SiguienteTurno.
' Form fields carry the state between calls, chiefly bBotonesLetrasBloqueados, which shuts out
' further letters, and the running total nLetrasAcertadas; the unsolved hit, 1001 and miss paths
' all end in NuevaTirada.
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

#Region "Procedimientos"

    ''' <summary>
    ''' A tile matches only when its whole label text equals the one-character string made from
    ''' cLetra. Tiles are checked in fixed order from 1 to 56, so aLetras ends up holding the
    ''' matching tile numbers in ascending order, and its Count is the only result the closing
    ''' decision uses. Visibility is not checked, so a letter already revealed matches its tiles
    ''' again: they are recounted, delayed and added to nLetrasAcertadas a second time.
    ''' </summary>
    Private Sub ProcesarLetra(ByVal cLetra As Char)

        'De la letra pulsada se comprueban todas las casillas del panel y si son correctas se 
        'pasan a ser visibles y se comprueban sus puntos.
        Dim aLetras As New ArrayList
        ' The delay in milliseconds before each matching tile is shown: 700 ms per tile.
        Const nTiempoEspera As Integer = 700

        ' When the flag is set, the method returns before touching the timer, the tiles or any
        ' counter. The flag is set on the unsolved hit path, the 1001 path and the miss path, so a
        ' second letter click is ignored until the flag is cleared; this method never clears it.
        If bBotonesLetrasBloqueados = True Then Exit Sub

        ' tJugador is stopped and lblTiempo is reset to nTiempoJugador before any tile is
        ' revealed. No branch below turns tJugador back on, so after this point only other code
        ' can restart it.
        tJugador.Enabled = False
        lblTiempo.Text = nTiempoJugador

        ' The block for each tile follows the same steps: frame the picture box, record the tile
        ' number, play the sound if bSonido is set, sleep, then show the label and add one to the
        ' running total. Because each block is a separate If, one letter can match any number of
        ' tiles.
        If lbl1.Text = cLetra Then
            pPic1.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(1)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            ' Play returns without waiting for the sound to end, so this sleep is what spaces the
            ' reveals apart. It runs on the UI thread, which handles no input meanwhile. Three
            ' matching tiles hold the form for 3 x 700 = 2100 ms.
            Threading.Thread.Sleep(nTiempoEspera)
            ' nLetrasAcertadas keeps adding up across calls, while aLetras starts empty on each
            ' call. Refresh paints the tile at once, so the tiles appear one by one.
            lbl1.Visible = True : nLetrasAcertadas += 1 : lbl1.Refresh()
        End If

        ' Tile 2 runs exactly like tile 1. Each later block differs only in the label, the picture
        ' box and the number added to aLetras, and these three must stay in step when a block is
        ' edited.
        If lbl2.Text = cLetra Then
            pPic2.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(2)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl2.Visible = True : nLetrasAcertadas += 1 : lbl2.Refresh()
        End If

        If lbl3.Text = cLetra Then
            pPic3.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(3)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl3.Visible = True : nLetrasAcertadas += 1 : lbl3.Refresh()
        End If

        If lbl4.Text = cLetra Then
            pPic4.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(4)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl4.Visible = True : nLetrasAcertadas += 1 : lbl4.Refresh()
        End If

        If lbl5.Text = cLetra Then
            pPic5.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(5)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl5.Visible = True : nLetrasAcertadas += 1 : lbl5.Refresh()
        End If

        If lbl6.Text = cLetra Then
            pPic6.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(6)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl6.Visible = True : nLetrasAcertadas += 1 : lbl6.Refresh()
        End If

        If lbl7.Text = cLetra Then
            pPic7.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(7)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl7.Visible = True : nLetrasAcertadas += 1 : lbl7.Refresh()
        End If

        If lbl8.Text = cLetra Then
            pPic8.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(8)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl8.Visible = True : nLetrasAcertadas += 1 : lbl8.Refresh()
        End If

        If lbl9.Text = cLetra Then
            pPic9.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(9)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl9.Visible = True : nLetrasAcertadas += 1 : lbl9.Refresh()
        End If

        ' The delay scales with the number of matches: a letter found on 10 tiles holds the UI
        ' thread for 10 x 700 = 7000 ms before the decision below is reached.
        If lbl10.Text = cLetra Then
            pPic10.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(10)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl10.Visible = True : nLetrasAcertadas += 1 : lbl10.Refresh()
        End If

        If lbl11.Text = cLetra Then
            pPic11.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(11)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl11.Visible = True : nLetrasAcertadas += 1 : lbl11.Refresh()
        End If

        If lbl12.Text = cLetra Then
            pPic12.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(12)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl12.Visible = True : nLetrasAcertadas += 1 : lbl12.Refresh()
        End If

        If lbl13.Text = cLetra Then
            pPic13.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(13)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl13.Visible = True : nLetrasAcertadas += 1 : lbl13.Refresh()
        End If

        If lbl14.Text = cLetra Then
            pPic14.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(14)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl14.Visible = True : nLetrasAcertadas += 1 : lbl14.Refresh()
        End If

        If lbl15.Text = cLetra Then
            pPic15.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(15)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl15.Visible = True : nLetrasAcertadas += 1 : lbl15.Refresh()
        End If

        If lbl16.Text = cLetra Then
            pPic16.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(16)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl16.Visible = True : nLetrasAcertadas += 1 : lbl16.Refresh()
        End If

        If lbl17.Text = cLetra Then
            pPic17.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(17)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl17.Visible = True : nLetrasAcertadas += 1 : lbl17.Refresh()
        End If

        If lbl18.Text = cLetra Then
            pPic18.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(18)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl18.Visible = True : nLetrasAcertadas += 1 : lbl18.Refresh()
        End If

        If lbl19.Text = cLetra Then
            pPic19.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(19)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl19.Visible = True : nLetrasAcertadas += 1 : lbl19.Refresh()
        End If

        If lbl20.Text = cLetra Then
            pPic20.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(20)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl20.Visible = True : nLetrasAcertadas += 1 : lbl20.Refresh()
        End If

        If lbl21.Text = cLetra Then
            pPic21.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(21)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl21.Visible = True : nLetrasAcertadas += 1 : lbl21.Refresh()
        End If

        If lbl22.Text = cLetra Then
            pPic22.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(22)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl22.Visible = True : nLetrasAcertadas += 1 : lbl22.Refresh()
        End If

        If lbl23.Text = cLetra Then
            pPic23.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(23)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl23.Visible = True : nLetrasAcertadas += 1 : lbl23.Refresh()
        End If

        If lbl24.Text = cLetra Then
            pPic24.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(24)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl24.Visible = True : nLetrasAcertadas += 1 : lbl24.Refresh()
        End If

        If lbl25.Text = cLetra Then
            pPic25.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(25)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl25.Visible = True : nLetrasAcertadas += 1 : lbl25.Refresh()
        End If

        If lbl26.Text = cLetra Then
            pPic26.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(26)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl26.Visible = True : nLetrasAcertadas += 1 : lbl26.Refresh()
        End If

        If lbl27.Text = cLetra Then
            pPic27.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(27)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl27.Visible = True : nLetrasAcertadas += 1 : lbl27.Refresh()
        End If

        ' If every one of the 56 tiles matched, the sleeps alone would block the form for 56 x 700
        ' = 39200 ms, with no repaint apart from the label refreshes.
        If lbl28.Text = cLetra Then
            pPic28.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(28)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl28.Visible = True : nLetrasAcertadas += 1 : lbl28.Refresh()
        End If

        If lbl29.Text = cLetra Then
            pPic29.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(29)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl29.Visible = True : nLetrasAcertadas += 1 : lbl29.Refresh()
        End If

        If lbl30.Text = cLetra Then
            pPic30.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(30)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl30.Visible = True : nLetrasAcertadas += 1 : lbl30.Refresh()
        End If

        If lbl31.Text = cLetra Then
            pPic31.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(31)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl31.Visible = True : nLetrasAcertadas += 1 : lbl31.Refresh()
        End If

        If lbl32.Text = cLetra Then
            pPic32.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(32)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl32.Visible = True : nLetrasAcertadas += 1 : lbl32.Refresh()
        End If

        If lbl33.Text = cLetra Then
            pPic33.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(33)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl33.Visible = True : nLetrasAcertadas += 1 : lbl33.Refresh()
        End If

        If lbl34.Text = cLetra Then
            pPic34.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(34)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl34.Visible = True : nLetrasAcertadas += 1 : lbl34.Refresh()
        End If

        If lbl35.Text = cLetra Then
            pPic35.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(35)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl35.Visible = True : nLetrasAcertadas += 1 : lbl35.Refresh()
        End If

        If lbl36.Text = cLetra Then
            pPic36.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(36)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl36.Visible = True : nLetrasAcertadas += 1 : lbl36.Refresh()
        End If

        If lbl37.Text = cLetra Then
            pPic37.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(37)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl37.Visible = True : nLetrasAcertadas += 1 : lbl37.Refresh()
        End If

        If lbl38.Text = cLetra Then
            pPic38.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(38)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl38.Visible = True : nLetrasAcertadas += 1 : lbl38.Refresh()
        End If

        If lbl39.Text = cLetra Then
            pPic39.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(39)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl39.Visible = True : nLetrasAcertadas += 1 : lbl39.Refresh()
        End If

        If lbl40.Text = cLetra Then
            pPic40.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(40)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl40.Visible = True : nLetrasAcertadas += 1 : lbl40.Refresh()
        End If

        If lbl41.Text = cLetra Then
            pPic41.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(41)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl41.Visible = True : nLetrasAcertadas += 1 : lbl41.Refresh()
        End If

        If lbl42.Text = cLetra Then
            pPic42.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(42)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl42.Visible = True : nLetrasAcertadas += 1 : lbl42.Refresh()
        End If

        If lbl43.Text = cLetra Then
            pPic43.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(43)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl43.Visible = True : nLetrasAcertadas += 1 : lbl43.Refresh()
        End If

        If lbl44.Text = cLetra Then
            pPic44.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(44)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl44.Visible = True : nLetrasAcertadas += 1 : lbl44.Refresh()
        End If

        If lbl45.Text = cLetra Then
            pPic45.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(45)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl45.Visible = True : nLetrasAcertadas += 1 : lbl45.Refresh()
        End If

        If lbl46.Text = cLetra Then
            pPic46.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(46)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl46.Visible = True : nLetrasAcertadas += 1 : lbl46.Refresh()
        End If

        If lbl47.Text = cLetra Then
            pPic47.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(47)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl47.Visible = True : nLetrasAcertadas += 1 : lbl47.Refresh()
        End If

        If lbl48.Text = cLetra Then
            pPic48.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(48)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl48.Visible = True : nLetrasAcertadas += 1 : lbl48.Refresh()
        End If

        If lbl49.Text = cLetra Then
            pPic49.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(49)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl49.Visible = True : nLetrasAcertadas += 1 : lbl49.Refresh()
        End If

        If lbl50.Text = cLetra Then
            pPic50.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(50)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl50.Visible = True : nLetrasAcertadas += 1 : lbl50.Refresh()
        End If

        If lbl51.Text = cLetra Then
            pPic51.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(51)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl51.Visible = True : nLetrasAcertadas += 1 : lbl51.Refresh()
        End If

        If lbl52.Text = cLetra Then
            pPic52.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(52)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl52.Visible = True : nLetrasAcertadas += 1 : lbl52.Refresh()
        End If

        If lbl53.Text = cLetra Then
            pPic53.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(53)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl53.Visible = True : nLetrasAcertadas += 1 : lbl53.Refresh()
        End If

        ' Tile 56 is the last one checked. A tile past it would be ignored unless it gets its own
        ' block, which also adds its number to aLetras and increments nLetrasAcertadas.
        If lbl54.Text = cLetra Then
            pPic54.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(54)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl54.Visible = True : nLetrasAcertadas += 1 : lbl54.Refresh()
        End If

        If lbl55.Text = cLetra Then
            pPic55.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(55)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl55.Visible = True : nLetrasAcertadas += 1 : lbl55.Refresh()
        End If

        If lbl56.Text = cLetra Then
            pPic56.BorderStyle = BorderStyle.FixedSingle
            aLetras.Add(56)
            If bSonido Then
                My.Computer.Audio.Play(cSonidoAcierto)
            End If
            Threading.Thread.Sleep(nTiempoEspera)
            lbl56.Visible = True : nLetrasAcertadas += 1 : lbl56.Refresh()
        End If

        ' btnSortear is enabled before the branching on every path. The scoring path then disables
        ' it again, and its unsolved and 1001 branches re-enable it, so it stays off only when the
        ' board is solved.
        btnSortear.Enabled = True

        'Si todas las letras que hay en el panel ya están resueltas, se termina el juego.
        'Para ello sólo es necesario que sea correcto el código de la letra.
        tParpadearSorteo.Enabled = True

        ' VB's And evaluates all three tests, which here is harmless. The routing works like this:
        ' matches with any amount other than 1000 or 1001 come here; 1001 goes to the next branch
        ' whether or not anything matched; everything else falls to the final Else. For example,
        ' 1001 with zero matches takes the 1001 path, not the miss path.
        If aLetras.Count > 0 And nCantidadEnJuego <> 1000 And nCantidadEnJuego <> 1001 Then

            ' On a hit, the second info label and its timer are switched on, and Resolver is
            ' enabled and highlighted in yellow, so the player may solve right after the reveal.
            lblInformacion2.Visible = True
            btnSortear.Enabled = False
            btnResolver.Enabled = True
            btnResolver.BackColor = Color.Yellow

            tInformacion2.Enabled = True

            ' The five vowels are excluded here; DarFormatoFrase has already made accented vowels
            ' plain, so every other letter that matched is a consonant and is scored. A vowel still
            ' reveals its tiles and keeps the turn, but earns nothing.
            If cLetra <> "A" And cLetra <> "E" And cLetra <> "I" And cLetra <> "O" And cLetra <> "U" Then

                ' Only the match count and False are passed; nCantidadEnJuego is not an argument.
                ' The message below shows the product itself: 3 tiles at an amount of 100 read "3
                ' x 100 = 300 puntos".
                Call SumarPuntos(aLetras.Count, False)

                ' The two messages differ only in "letra" versus "letras". Both repeat
                ' aLetras.Count as the multiplier, so one match at 50 reads "1 x 50 = 50 puntos".
                If aLetras.Count = 1 Then
                    lblInformacion2.Text = "¡Enhorabuena! Hay " & aLetras.Count & " letra. Total: " & aLetras.Count & " x " &
                                           nCantidadEnJuego & " = " & nCantidadEnJuego * aLetras.Count & " puntos."
                Else
                    lblInformacion2.Text = "¡Enhorabuena! Hay " & aLetras.Count & " letras. Total: " & aLetras.Count & " x " &
                                           nCantidadEnJuego & " = " & nCantidadEnJuego * aLetras.Count & " puntos."
                End If

            End If

            ' This check comes after scoring, so a consonant that completes the board is still
            ' scored first. A vowel that completes the board also reaches this check, because the
            ' vowel test only wraps the scoring.
            If PanelResuelto() = True Then
                ' The board is complete, so Resolver is turned off and loses its highlight.
                ' Because btnSortear was disabled above and is not re-enabled on this path, the
                ' player cannot spin or solve from here.
                btnResolver.BackColor = Color.Transparent
                btnResolver.Enabled = False
                lblTiempo.Text = nTiempoJugador
                ' Clearing the label wipes the score message that was just written, so on a
                ' finishing consonant the points are applied but not shown in lblInformacion2.
                lblInformacion2.Text = ""
                ' bPanelResuelto is set before ComprobarPanelResuelto runs, so that call already
                ' sees the board as solved. The letter buttons are not locked on this path.
                bPanelResuelto = True
                Call ComprobarPanelResuelto(False)
            Else
                ' The board is not finished, so letters are locked, Sortear is re-enabled and the
                ' player is told to solve or spin. NuevaTirada is called without SiguienteTurno,
                ' so the turn stays with the same player.
                bBotonesLetrasBloqueados = True
                btnSortear.Enabled = True
                lblInformacion.Text = "Resuelva el panel o vuelva a sortear."
                Call NuevaTirada()
            End If

        ElseIf nCantidadEnJuego = 1001 Then

            ' The 1001 path sets up the same buttons as a hit but never calls SumarPuntos or
            ' PanelResuelto, even when tiles matched, and it does not check for zero matches.
            lblInformacion2.Visible = True
            btnSortear.Enabled = False
            btnResolver.Enabled = True
            btnResolver.BackColor = Color.Yellow
            tInformacion2.Enabled = True

            ' As on the unsolved hit path, the lock comes before NuevaTirada, so a letter clicked
            ' meanwhile is rejected by the guard at the top.
            bBotonesLetrasBloqueados = True
            btnSortear.Enabled = True
            lblInformacion.Text = "Resuelva el panel o vuelva a sortear."

            Call NuevaTirada()

        Else

            ' Only a miss acts in this Else. With an amount of 1000 and at least one match, the
            ' tiles are revealed and nothing further happens: no points, no lock and no
            ' NuevaTirada.
            If aLetras.Count = 0 Then

                ' A miss gets the error sound only when bSonido is set, just as each hit plays
                ' cSonidoAcierto only under that flag.
                If bSonido = True Then
                    My.Computer.Audio.Play(cSonidoError)
                End If
                lblInformacion2.Visible = True
                tInformacion2.Enabled = True
                ' Resolver is disabled and its highlight removed, since the player who missed
                ' loses the turn and may not solve.
                btnResolver.BackColor = Color.Transparent
                btnResolver.Enabled = False

                ' The message names the letter that was tried, for example "No hay ninguna letra K
                ' en el panel." when no tile holds K.
                lblInformacion2.Text = "No hay ninguna letra " & cLetra & " en el panel."

                ' Letters are locked before the turn changes hands. SiguienteTurno runs first,
                ' lblInformacion is cleared next, and NuevaTirada runs last; this path is the only
                ' one here that passes the turn.
                bBotonesLetrasBloqueados = True
                btnSortear.Enabled = True
                Call SiguienteTurno()
                lblInformacion.Text = ""
                Call NuevaTirada()

            End If

        End If

    End Sub


#End Region

End Class
