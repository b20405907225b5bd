Imports System.IO
Imports System.Reflection

''' <summary>
''' Each test inherits Prueba, so the data files are restored and leftover windows closed after it,
''' and the windows the clicks open are answered by the queued Respuestas steps.
''' </summary>
Public Class VentanasTests
    Inherits Prueba

    <Fact>
    Public Sub OpcionesMuestraYGuardaLaFilaYElTableroLaRelee()
        Dim t As New frmPrincipal(New Contraseña.Contraseña)
        t.Show()
        Dim cLeido As String = ""
        ' Steps are taken in order: this form first, then the message box that its Aceptar opens.
        Respuestas.Cuando("frmOpciones", Sub(f)
                                             Dim o As frmOpciones = CType(f, frmOpciones)
                                             cLeido = o.cbCitas.Checked & o.cbSonido.Checked & o.txtPuntosNecesariosVocal.Text & o.txtPuntosResolverPanel.Text &
                                                      o.txtPanelResuelto.Text & o.nTiempoJugador.Value & o.nNumeroRondas.Value
                                             o.cbCitas.Checked = False
                                             o.txtPuntosNecesariosVocal.Text = "300"
                                             o.nTiempoJugador.Value = 30
                                             o.btnAceptar.PerformClick()
                                             o.btnCerrar.PerformClick()
                                         End Sub).Caja()
        ' The assertions below rely on the queued answers having run before this click returns,
        ' because the timer ticks inside the modal loops of the windows it opens.
        t.tsOpciones.PerformClick()

        Assert.Equal("TrueTrue20005005000203", cLeido)
        Assert.Equal("Los datos se han modificado correctamente.", Respuestas.Cajas(0))
        Assert.Equal("No", LeerOpcion("citas"))
        Assert.Equal("300", LeerOpcion("puntos_comprar_vocal"))
        ' The 30 entered is stored as 30000, a factor of 1000, while frmPrincipal.nTiempoJugador
        ' holds 30.
        Assert.Equal("30000", LeerOpcion("tiempoJugador"))
        Assert.Equal(300, frmPrincipal.nPuntosComprarVocal)
        Assert.Equal(30, frmPrincipal.nTiempoJugador)
    End Sub

    <Fact>
    Public Sub OpcionesRechazaNingunTipoYUnBoteVacio()
        Dim o As New frmOpciones
        o.Show()
        ' One box is queued for each of the two rejected Aceptar clicks.
        Respuestas.Caja().Caja()
        o.cbRefranes.Checked = False : o.cbCitas.Checked = False : o.cbFrases.Checked = False
        o.btnAceptar.PerformClick()
        o.cbFrases.Checked = True
        o.txtPanelResuelto.Text = ""
        o.btnAceptar.PerformClick()

        Assert.Equal({"Debes seleccionar a menos un tipo de frase que deseas para los paneles.", "Error al modificar los datos."}, Respuestas.Cajas)
        ' Neither rejected Aceptar saved anything: refranes stays "Si" and the panel prize keeps
        ' 5000.
        Assert.Equal("Si", LeerOpcion("refranes"))
        Assert.Equal("5000", LeerOpcion("puntos_resolver_panel"))
    End Sub

    <Fact>
    Public Sub InsertarPanelAnadeLaFraseSinDigitosYCuentaCaracteres()
        Dim f As New frmInsertarPanel
        f.Show()
        f.rbFrases.Checked = True
        ' Teclear goes through the character message, so the box's key handling runs: letters
        ' become capitals and the 2 is dropped, leaving "DAR  LATA" with two spaces and the caret
        ' at 5 between "DAR  " and "LATA".
        Teclear(f.txtTexto, "dar 2 lata")
        ' An accented capital becomes its plain vowel at the caret, which then stands after it.
        f.txtTexto.SelectionStart = 5
        Teclear(f.txtTexto, "lÁ ")
        Assert.Equal("DAR  LA LATA", f.txtTexto.Text)
        ' The count is the length of "DAR  LA LATA", both spaces included: 12.
        Assert.Equal("Número de caractéres usados: 12", f.lblCaracteres.Text)
        Respuestas.Caja()
        f.btnAceptar.PerformClick()

        Assert.Equal("El texto se ha introducido correctamente.", Respuestas.Cajas(0))
        ' The phrase is appended as the last line of fra.txt, the file chosen by rbFrases.
        Assert.Equal("DAR  LA LATA", File.ReadAllLines(Ruta("fra.txt")).Last)
        Assert.Equal("", f.txtTexto.Text)
    End Sub

    <Fact>
    Public Sub InsertarPanelRechazaElTextoVacioYEligeElFichero()
        ' The text is kept so the test can show that an empty Aceptar writes nothing to the file.
        Dim cRefranes As String = File.ReadAllText(Ruta("ref.txt"))
        Dim f As New frmInsertarPanel
        f.Show()
        Respuestas.Caja().Caja()
        f.btnAceptar.PerformClick()
        Assert.Equal("Por favor, escriba el texto para el panel.", Respuestas.Cajas(0))
        Assert.Equal(cRefranes, File.ReadAllText(Ruta("ref.txt")))

        f.rbRefranes.Checked = True
        Teclear(f.txtTexto, "agua pasada")
        f.btnAceptar.PerformClick()
        ' The refrán is appended after a line break, in capitals.
        Assert.Equal(cRefranes & vbCrLf & "AGUA PASADA", File.ReadAllText(Ruta("ref.txt")))
    End Sub

    <Fact>
    Public Sub ReglasMuestraLasReglas()
        Dim f As New frmReglas
        f.Show()
        Assert.StartsWith("Las reglas oficiales del juego El panel de la suerte", f.txtReglas.Text)
        f.btnCerrar.PerformClick()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub AcercaDeMuestraNombreVersionYRegistro()
        Dim t As New frmPrincipal(New Contraseña.Contraseña)
        t.Show()
        Dim cLeido As String = ""
        Respuestas.Cuando("frmAcercaDe", Sub(f)
                                             Dim a As frmAcercaDe = CType(f, frmAcercaDe)
                                             cLeido = a.lblNombre.Text & "|" & a.lblVersion.Text & "|" & a.lblRegistro.Text
                                             a.btnCerrar.PerformClick()
                                         End Sub)
        t.tsAcercaDe.PerformClick()
        Assert.Equal("El panel de la suerte|Versión 1.0.0.0|Copia no registrada.", cLeido)
    End Sub

    <Fact>
    Public Sub AyudaDiceSiNoPuedeAbrirElFichero()
        ' The help file is present, yet the message is still expected.
        Assert.True(File.Exists(Ruta("El panel de la suerte.chm")))
        Dim t As New frmPrincipal(New Contraseña.Contraseña)
        t.Show()
        Respuestas.Caja()
        t.tsAyuda.PerformClick()
        Assert.Equal("No se ha podido localizar el fichero de la ayuda.", Respuestas.Cajas(0))
    End Sub

    ''' <summary>Types the text into the box as the keyboard would, a character message each.</summary>
    Private Shared Sub Teclear(ByVal txt As TextBox, ByVal cTexto As String)
        ' WndProc is protected, so it is reached by reflection; invoking the method of Control
        ' still runs the TextBox override.
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each c As Char In cTexto
            ' &H102 is WM_CHAR, with the character code in wParam; txt.Handle creates the window
            ' handle if the box has none yet.
            wndProc.Invoke(txt, New Object() {Message.Create(txt.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

End Class
