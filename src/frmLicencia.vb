''' <summary>
''' A licence-entry dialog where the user types a nine-character key across three boxes of three
''' characters each, with focus moving on as each box fills. Registrar joins the three boxes and
''' compares the result with LicenciaPrograma on the Contraseña object passed to the constructor. A
''' match calls CrearFicheroContraseña and opens frmLicenciaCorrecta. Declining shows a limited-use
''' notice. The cReiniciar flag decides whether declining opens frmPrincipal, and it is handed on to
''' the confirmation form.
''' </summary>
Public Class frmLicencia

    Dim cContraseña As Contraseña.Contraseña
    Dim cReiniciar As Boolean

    Public Sub New(ByVal nContraseña As Contraseña.Contraseña, ByVal nReiniciar As Boolean)
        MyBase.New()
        InitializeComponent()
        cContraseña = nContraseña
        cReiniciar = nReiniciar
    End Sub

    Private Sub frmLicencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form starts collapsed at 187; btnMas expands it to 283 and btnMenos restores this
        ' height.
        Me.Height = 187
    End Sub

    Private Sub txtCampo1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCampo1.TextChanged
        ' This fires only when the length is exactly 3.
        If txtCampo1.TextLength = 3 Then
            txtCampo2.Focus()
        End If
    End Sub

    Private Sub txtCampo2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCampo2.TextChanged
        If txtCampo2.TextLength = 3 Then
            txtCampo3.Focus()
        End If
    End Sub

    Private Sub txtCampo3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCampo3.TextChanged
        If txtCampo3.TextLength = 3 Then
            btnRegistrar.Focus()
        End If
    End Sub

    Private Sub btnNoRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoRegistrar.Click
        MsgBox("El programa no ha sido registrado. Sólo lo podrá usar con características limitadas.", vbInformation, "Atención")

        ' frmPrincipal opens only when cReiniciar is False; either way this dialog then closes.
        If cReiniciar = False Then
            Dim frm As New frmPrincipal(cContraseña)
            frm.Show()
        End If

        Me.Close()
    End Sub

    Private Sub btnRegistrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistrar.Click
        ' Or evaluates all three checks, and any box not holding exactly three characters stops
        ' the attempt before the licence comparison.
        If txtCampo1.TextLength <> 3 Or txtCampo2.TextLength <> 3 Or txtCampo3.TextLength <> 3 Then
            MsgBox("Los recuadros no se han rellenado correctamente.Es necesario tres caractéres o números por recuadro.", vbInformation, "Atención")
            Exit Sub
        End If
        ' For example, the boxes "ABC", "123" and "XYZ" join to "ABC123XYZ", which must equal
        ' LicenciaPrograma.
        If txtCampo1.Text & txtCampo2.Text & txtCampo3.Text = cContraseña.LicenciaPrograma Then
            cContraseña.CrearFicheroContraseña(cContraseña.LicenciaPrograma)
            Dim frm As New frmLicenciaCorrecta(cContraseña, cReiniciar)
            frm.Show()
            Me.Close()
        Else
            MsgBox("La licencia introducida es incorrecta. Por favor introduzca la licencia correcta.", vbInformation, "Atención")
        End If
    End Sub

    Private Sub btnMas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMas.Click
        Me.Height = 283
    End Sub

    Private Sub btnMenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenos.Click
        Me.Height = 187
    End Sub
End Class
