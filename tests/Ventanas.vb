Imports System.Collections.Generic
Imports System.IO
Imports System.Reflection

''' <summary>
''' Base of the tests that drive the program's windows. It keeps the files the program writes
''' beside itself and puts them back after each test, and closes every window a test leaves open.
''' </summary>
Public MustInherit Class Prueba
    Implements IDisposable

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
''' of that type (MessageBoxForm for a message box) and acts on it by its controls. A timer looks for
''' them, and ticks inside their modal loops too.
''' </summary>
Public Class Respuestas
    Implements IDisposable

    Private WithEvents tReloj As New Timer With {.Interval = 50, .Enabled = True}
    ''' <summary>Past this time every window is closed, so that a test that went wrong ends.</summary>
    Private ReadOnly dLimite As Date = Date.Now.AddSeconds(180)
    Private ReadOnly aPasos As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    ''' <summary>The texts of the message boxes answered, in order.</summary>
    Public ReadOnly Cajas As New List(Of String)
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
                                            Boton(f, respuesta).PerformClick()
                                        End Sub)
    End Function

    Public ReadOnly Property Pendientes As Integer
        Get
            Return aPasos.Count
        End Get
    End Property

    Public Shared Function Boton(ByVal f As Form, ByVal respuesta As DialogResult) As Button
        Return f.Controls.OfType(Of Button).First(Function(b) b.Text = respuesta.ToString())
    End Function

    Private Sub tReloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tReloj.Tick
        If Date.Now > dLimite Then
            If Errores.Count = 0 Then Errores.Add(New TimeoutException("La prueba no terminó a tiempo."))
            CerrarTodo()
        End If
        If aPasos.Count = 0 Then Exit Sub
        Dim paso As KeyValuePair(Of String, Action(Of Form)) = aPasos.Peek()
        For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
            If f.Visible AndAlso f.GetType().Name = paso.Key Then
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
