''' <summary>
''' Confirms a valid licence and, on closing, opens the main window with the stored Contraseña,
''' unless the form was built with nReiniciar True, in which case closing opens nothing. The web
''' button launches explorer with a fixed address and waits for that process, up to 100000
''' milliseconds, before returning.
''' </summary>
Public Class frmLicenciaCorrecta
	
	#Region "Propiedades de la clase"

	Private cContraseña As Contraseña.Contraseña
	
	Private cIrPantalla As Boolean
	
	Private cReiniciar As Boolean
	
	#End Region
	
	#Region "Constructores"
	
	Public Sub New(ByVal nContraseña As Contraseña.Contraseña, ByVal nReiniciar As Boolean)
		InitializeComponent()
		cContraseña = nContraseña
		cReiniciar = nReiniciar
	End Sub
	
	#End Region
	
	#Region "Botones"
	
	Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
		Me.Close()
	End Sub
	
	Private Sub btnWeb_Click(sender As Object, e As EventArgs) Handles btnWeb.Click
		Shell("""explorer.exe"" http://www.renvitro.com", AppWinStyle.MinimizedFocus, True, 100000)
	End Sub


''' <summary>
''' Runs for every way of closing, whether by btnCerrar or the window's own close box.
''' </summary>
Private Sub frmLicenciaCorrecta_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    If Not cReiniciar Then
        Dim fPantalla As New frmPrincipal(cContraseña)
        fPantalla.Show()
        Return
    End If
End Sub
#End Region
End Class
