''' <summary>
''' Shows the program's name, its version and whether this copy is registered.
''' </summary>
Public Class frmAcercaDe

    ''' <summary>
    ''' Set only by the constructor and read by the load handler, so it must not be Nothing when the
    ''' form is shown.
    ''' </summary>
    Dim cContraseña As Contraseña.Contraseña

    Public Sub New(ByVal nContraseña As Contraseña.Contraseña)
        InitializeComponent()
        cContraseña = nContraseña
    End Sub

    Private Sub frmAcercaDe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The version is read from the running assembly's metadata, so it follows the build with
        ' no edit here.
        lblVersion.Text = "Versión " & Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
        ' The check runs on every load, so the label shows the state at the moment the form opens.
        If cContraseña.ComprobarLicenciaCorrectaFichero Then
            lblRegistro.Text = "Copia registrada."
        Else
            lblRegistro.Text = "Copia no registrada."
        End If
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
