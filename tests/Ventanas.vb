Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection

''' <summary>
''' Base of the tests that drive the program's windows. It keeps the files the program writes
''' beside itself and puts them back after each test, and closes every window a test leaves open.
''' </summary>
Public MustInherit Class Prueba
    Implements IDisposable

    ''' <summary>What each stopping place of the wheel is worth: 1000 loses the turn, 1001 is an extra turn.</summary>
    Public Shared ReadOnly Cantidades() As Integer = {300, 25, 225, 100, 50, 250, 75, 25, 500, 1000, 150, 350, 200, 1001, 50, 175}

    Private ReadOnly aCopias As New Dictionary(Of String, Byte())
    Protected ReadOnly Respuestas As New Respuestas

    Protected Sub New()
        For Each cFichero As String In {"opc.mdb", "ref.txt", "cit.txt", "fra.txt"}
            aCopias(cFichero) = File.ReadAllBytes(Ruta(cFichero))
        Next
    End Sub

    Public Shared Function Ruta(ByVal cFichero As String) As String
        Return Path.Combine(Application.StartupPath, cFichero)
    End Function

    ''' <summary>Processes the window messages until the condition holds, or fails after the time given.</summary>
    Public Shared Sub Esperar(ByVal condicion As Func(Of Boolean), Optional ByVal nSegundos As Integer = 30)
        Dim limite As Date = Date.Now.AddSeconds(nSegundos)
        While Not condicion()
            If Date.Now > limite Then Throw New TimeoutException("La condición no se cumplió a tiempo.")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Sets one field of the row of Opciones in opc.mdb.</summary>
    Public Shared Sub Opcion(ByVal cCampo As String, ByVal oValor As Object)
        Dim cBBDD As New Access.Access
        cBBDD.AbrirConexion(Access.Access.RutaConexion.Raiz, "opc.mdb")
        Dim nTipo As Access.Access.TipoDeValores = If(TypeOf oValor Is String, Access.Access.TipoDeValores.texto, Access.Access.TipoDeValores.Numerico)
        cBBDD.ModificarRegistros(cBBDD.Conexion, "Opciones", New ArrayList({cCampo}), New ArrayList({oValor}), New ArrayList({nTipo}), "1=1")
    End Sub

    Public Shared Function LeerOpcion(ByVal cCampo As String) As String
        Dim cBBDD As New Access.Access
        cBBDD.AbrirConexion(Access.Access.RutaConexion.Raiz, "opc.mdb")
        Dim lector = cBBDD.Ejecutar_SQL("select " & cCampo & " from Opciones", cBBDD.Conexion)
        lector.Read()
        Return lector(cCampo).ToString
    End Function

    ''' <summary>
    ''' Makes the phrase the only one of every kind, opens the board, and starts a game of these
    ''' players (seats 1 to 4, Nothing for an empty seat) from "Nueva partida"; returns once the start
    ''' message has gone.
    ''' </summary>
    Protected Function Partida(ByVal cFrase As String, ParamArray cJugadores() As String) As frmPrincipal
        File.WriteAllText(Ruta("fra.txt"), cFrase)
        File.WriteAllText(Ruta("ref.txt"), cFrase & vbCrLf & "SIGNIFICADO")
        File.WriteAllText(Ruta("cit.txt"), cFrase & vbCrLf & "AUTOR")
        Dim fTablero As New frmPrincipal(New Contraseña.Contraseña)
        fTablero.Show()
        Respuestas.Cuando("frmJugadores", Sub(f) Sentar(CType(f, frmJugadores), cJugadores)).Mensaje()
        fTablero.tNuevaPartida.PerformClick()
        Return fTablero
    End Function

    Protected Shared Sub Sentar(ByVal f As frmJugadores, ByVal cJugadores() As String)
        Dim aCasillas() As CheckBox = {f.cbJugador1, f.cbJugador2, f.cbJugador3, f.cbJugador4}
        Dim aNombres() As TextBox = {f.txtJugador1, f.txtJugador2, f.txtJugador3, f.txtJugador4}
        For i As Integer = 0 To 3
            Dim cNombre As String = If(i < cJugadores.Length, cJugadores(i), Nothing)
            aCasillas(i).Checked = cNombre IsNot Nothing
            aNombres(i).Text = If(cNombre, "")
        Next
        f.btnAceptar.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks "Sortear" and lets the wheel stop at the place given: the random start is replaced by
    ''' the place two steps before it, and the wheel is made to slow down for its last two steps.
    ''' </summary>
    Protected Shared Sub Sortear(ByVal fTablero As frmPrincipal, ByVal nLugar As Integer)
        fTablero.btnSortear.PerformClick()
        frmPrincipal.nImagenSorteo = (nLugar + 14) Mod 16
        fTablero.tReloj.Interval = 196
        Esperar(Function() Not fTablero.tReloj.Enabled)
    End Sub

    ''' <summary>The text of the tiles of a row (1 to 4), a space for each blank cell.</summary>
    Protected Shared Function Fila(ByVal fTablero As frmPrincipal, ByVal nFila As Integer) As String
        Dim cFila As String = ""
        For n As Integer = (nFila - 1) * 14 + 1 To nFila * 14
            cFila &= Casilla(fTablero, n).Text
        Next
        Return cFila
    End Function

    Protected Shared Function Casilla(ByVal fTablero As frmPrincipal, ByVal n As Integer) As Label
        Return CType(fTablero.Controls.Find("lbl" & n, True)(0), Label)
    End Function

    ''' <summary>The colour that covers tile n.</summary>
    Protected Shared Function Tapa(ByVal fTablero As frmPrincipal, ByVal n As Integer) As Color
        Return CType(CType(fTablero.Controls.Find("pPic" & n, True)(0), PictureBox).Image, Bitmap).GetPixel(0, 0)
    End Function

    ''' <summary>Fills the hidden boxes of frmResolver with the letters given, in board order, and clicks "Resolver".</summary>
    Protected Shared Sub Resolver(ByVal f As frmResolver, ByVal cLetras As String)
        Dim i As Integer = 0
        For n As Integer = 1 To 56
            Dim txt As TextBox = CType(f.Controls.Find("txt" & n, True)(0), TextBox)
            If txt.Enabled AndAlso Not txt.ReadOnly Then
                txt.Text = cLetras(i)
                i += 1
            End If
        Next
        f.btnResolver.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Respuestas.Dispose()
        Respuestas.CerrarTodo()
        For Each par In aCopias
            File.WriteAllBytes(Ruta(par.Key), par.Value)
        Next
        If Respuestas.Errores.Count > 0 Then Throw New Exception("Una respuesta falló.", Respuestas.Errores(0))
    End Sub

End Class

''' <summary>
''' Answers the windows the program opens, in order, as a user would: each step waits for a window
''' of that type (MessageBoxForm for a message box) that it has not answered yet, and acts on it by
''' its controls. A timer looks for them, and ticks inside their modal loops too.
''' </summary>
Public Class Respuestas
    Implements IDisposable

    Private WithEvents tReloj As New Timer With {.Interval = 50, .Enabled = True}
    ''' <summary>Past this time every window is closed, so that a test that went wrong ends.</summary>
    Private ReadOnly dLimite As Date = Date.Now.AddSeconds(180)
    Private ReadOnly aPasos As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly aVistas As New HashSet(Of Form)
    ''' <summary>The texts of the message boxes answered, in order.</summary>
    Public ReadOnly Cajas As New List(Of String)
    ''' <summary>Every text that the frmMensaje windows showed, in order.</summary>
    Public ReadOnly Mensajes As New List(Of String)
    ''' <summary>What the actions threw; the test fails with the first.</summary>
    Public ReadOnly Errores As New List(Of Exception)

    Public Function Cuando(ByVal cVentana As String, ByVal accion As Action(Of Form)) As Respuestas
        aPasos.Enqueue(New KeyValuePair(Of String, Action(Of Form))(cVentana, accion))
        Return Me
    End Function

    ''' <summary>Answers a message box with the button of that result, keeping its text.</summary>
    Public Function Caja(Optional ByVal respuesta As DialogResult = DialogResult.OK) As Respuestas
        Return Cuando("MessageBoxForm", Sub(f)
                                            Cajas.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                            f.Controls.OfType(Of Button).First(Function(b) b.Text = respuesta.ToString()).PerformClick()
                                        End Sub)
    End Function

    ''' <summary>Watches a frmMensaje until it closes by itself, keeping each text it shows.</summary>
    Public Function Mensaje() As Respuestas
        Return Cuando("frmMensaje", Sub(f)
                                        Dim lbl As Label = CType(f, frmMensaje).lblMensaje
                                        While Not f.IsDisposed AndAlso f.Visible
                                            If lbl.Text <> "" AndAlso (Mensajes.Count = 0 OrElse Mensajes(Mensajes.Count - 1) <> lbl.Text) Then Mensajes.Add(lbl.Text)
                                            Application.DoEvents()
                                            Threading.Thread.Sleep(10)
                                        End While
                                    End Sub)
    End Function

    Public ReadOnly Property Pendientes As Integer
        Get
            Return aPasos.Count
        End Get
    End Property

    Private Sub tReloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tReloj.Tick
        If Date.Now > dLimite Then
            If Errores.Count = 0 Then Errores.Add(New TimeoutException("La prueba no terminó a tiempo."))
            CerrarTodo()
        End If
        If aPasos.Count = 0 Then Exit Sub
        Dim paso As KeyValuePair(Of String, Action(Of Form)) = aPasos.Peek()
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            If f.Visible AndAlso f.GetType().Name = paso.Key AndAlso aVistas.Add(f) Then
                aPasos.Dequeue()
                ' Acting from the message loop, not from this tick, lets the timer go on ticking
                ' in any modal window the action opens.
                f.BeginInvoke(New Action(Sub()
                                             Try
                                                 paso.Value.Invoke(f)
                                             Catch ex As Exception
                                                 Errores.Add(ex)
                                                 CerrarTodo()
                                             End Try
                                         End Sub))
                Exit Sub
            End If
        Next
    End Sub

    Public Shared Sub CerrarTodo()
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            f.Dispose()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tReloj.Dispose()
    End Sub

End Class
