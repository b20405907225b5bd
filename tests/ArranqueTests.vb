Imports System.Collections.Generic
''' <summary>
''' These tests cover startup and the licence form; the stub licence never validates, so every case
''' here runs unregistered.
''' </summary>
Public Class ArranqueTests
    Inherits Prueba

    <Fact>
    Public Sub SinLicenciaMuestraPublicidadLicenciaYTableroSinRegistrar()
        Dim fTablero As frmPrincipal = Nothing
        ' Queues one response for each dialog startup shows, in order: accept the advert, decline
        ' registering, dismiss one message box, then inspect the board and close it so that Main
        ' can return.
        Respuestas.Cuando("frmPublicidad", Sub(f) CType(f, frmPublicidad).btnAceptar.PerformClick()) _
                  .Cuando("frmLicencia", Sub(f) CType(f, frmLicencia).btnNoRegistrar.PerformClick()) _
                  .Caja() _
                  .Cuando("frmPrincipal", Sub(f)
                                              fTablero = CType(f, frmPrincipal)
                                              Assert.True(fTablero.lblRegistro.Visible)
                                              Assert.Equal("90", fTablero.lblTiempoRegistro.Text)
                                              f.Close()
                                          End Sub)

        Global.Panel_De_La_Suerte.My.MyApplication.Main(New String() {})

        ' Pendientes at 0 shows that every queued response was used, so no expected dialog was
        ' skipped.
        Assert.Equal(0, Respuestas.Pendientes)
        Assert.NotNull(fTablero)
        Assert.Equal("El programa no ha sido registrado. Sólo lo podrá usar con características limitadas.", Respuestas.Cajas(0))
    End Sub

    <Fact>
    Public Sub RegistrarPideTresCaracteresPorRecuadroYRechazaLaClave()
        Dim t As New frmPrincipal(New Contraseña.Contraseña)
        t.Show()
        Dim aAlturas As New List(Of Integer)
        ' In the licence form, btnMas makes it 283 pixels high and btnMenos takes it back to 187.
        ' A two-character second box is refused. With three characters in each box the entry is
        ' still rejected, because the stub key matches nothing.
        Respuestas.Cuando("frmLicencia", Sub(f)
                                             Dim l As frmLicencia = CType(f, frmLicencia)
                                             l.btnMas.PerformClick()
                                             aAlturas.Add(l.Height)
                                             l.btnMenos.PerformClick()
                                             aAlturas.Add(l.Height)
                                             l.txtCampo1.Text = "ABC" : l.txtCampo2.Text = "DE" : l.txtCampo3.Text = "GHI"
                                             l.btnRegistrar.PerformClick()
                                             l.txtCampo2.Text = "DEF"
                                             l.btnRegistrar.PerformClick()
                                             l.btnNoRegistrar.PerformClick()
                                         End Sub).Caja().Caja().Caja()
        t.btnRegistrar.PerformClick()

        Assert.Equal({283, 187}, aAlturas)
        Assert.Equal("Los recuadros no se han rellenado correctamente.Es necesario tres caractéres o números por recuadro.", Respuestas.Cajas(0))
        Assert.Equal("La licencia introducida es incorrecta. Por favor introduzca la licencia correcta.", Respuestas.Cajas(1))
        Assert.True(t.lblRegistro.Visible)
        ' Only the board is still open, so declining closed the licence form; lblRegistro stays
        ' visible.
        Assert.Equal(1, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub SinRegistrarLaPartidaTerminaALos90Segundos()
        ' A game ended by "Finalizar partida" leaves the counter at 90 and still.
        Dim t As frmPrincipal = Partida("TOMAR EL PELO", "Ana")
        Assert.NotEqual("90", t.lblTiempoRegistro.Text)
        ' Yes answers the "finish the game?" box that tNuevaPartida shows during a game.
        Respuestas.Caja(DialogResult.Yes)
        t.tNuevaPartida.PerformClick()
        ' Waiting two seconds shows that the reset counter stays at 90 instead of ticking.
        Dim dQuieto As Date = Date.Now.AddSeconds(2)
        Esperar(Function() Date.Now > dQuieto)
        Assert.Equal("90", t.lblTiempoRegistro.Text)

        ' The next game starts from 90 and ends when it runs out.
        Dim cAlEmpezar As String = ""
        ' For the second game, the counter is read when the players form opens and Ana is seated
        ' alone. The start message and the time-out box are then answered.
        Respuestas.Cuando("frmJugadores", Sub(f)
                                              cAlEmpezar = t.lblTiempoRegistro.Text
                                              Sentar(CType(f, frmJugadores), {"Ana"})
                                          End Sub).Mensaje().Caja()
        Dim dInicio As Date = Date.Now
        t.tNuevaPartida.PerformClick()
        Assert.Equal("90", cAlEmpezar)
        ' Cajas(0) is the earlier "finish?" box, so a count of 2 means the time-out box has
        ' appeared. The elapsed time must fall between 89 and 100 seconds.
        Esperar(Function() Respuestas.Cajas.Count = 2, 100)
        Assert.InRange((Date.Now - dInicio).TotalSeconds, 89, 100)
        Assert.Equal("EL juego no ha sido registrado. Las partidas sólo podrán durar 90 segundos. ¡Regístrelo a través de SMS! Visite: www.juegos-panel.example", Respuestas.Cajas(1))
        Esperar(Function() t.tNuevaPartida.Text = "Nueva partida")
        Assert.Equal("90", t.lblTiempoRegistro.Text)
    End Sub

    <Fact>
    Public Sub PublicidadSeCierraConCerrar()
        Dim p As New frmPublicidad
        p.Show()
        ' Clicking btnWeb first checks that it doesn't stop btnAceptar from hiding the advert.
        p.btnWeb.PerformClick()
        p.btnAceptar.PerformClick()
        Assert.False(p.Visible)
    End Sub

End Class
