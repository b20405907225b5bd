Public Class frmInsertarPanel

    Dim cCaja As New CajaTexto.CajaTexto

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim strArchivo As String = ""

        ' Comprobaciones iniciales de validez de los datos
        If txtTexto.Text = "" Then
            cCaja.MsgBoxInformacion("Por favor, escriba el texto para el panel.")
        Else
            ' Preparación de la inserción
            If rbRefranes.Checked Then
                ' The name starts with a backslash because it is joined straight onto
                ' Application.StartupPath, and the text is then appended with a leading line
                ' break, so every entry lands on its own line.
                strArchivo = "\ref.txt"
            ElseIf rbCitas.Checked Then
                strArchivo = "\cit.txt"
            ElseIf rbFrases.Checked Then
                strArchivo = "\fra.txt"
            End If

            ' Inserción
            System.IO.File.AppendAllText(Application.StartupPath & strArchivo, vbCrLf & txtTexto.Text)

            ' Mensaje final e inicialización para siguiente inserción
            cCaja.MsgBoxInformacion("El texto se ha introducido correctamente.")
            ' Clearing the box also resets the counter to 0 through TextChanged, ready for the
            ' next entry.
            txtTexto.Text = ""
        End If

    End Sub

    Private Sub txtTexto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTexto.KeyPress
        ' Only digits are rejected here; every other key goes on to the accent mapping below.
        If Char.IsLetter(e.KeyChar) Then
            ' Es letra del alfabeto. Permitido.
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            ' Tecla de control. Rutina aceptada
            e.Handled = False
        ElseIf Char.IsSeparator(e.KeyChar) Then
            ' Tecla que coloca un espacio. Aceptada
            e.Handled = False
        ElseIf Char.IsDigit(e.KeyChar) Then
            ' Dígitos. No se aceptan por nos ser letras
            e.Handled = True
        Else
            ' Permitir letra con acento o letras de otro alfabeto.
            e.Handled = False
        End If

        ' Restricción de letras. Ya que el sistema las acepta, hay que re-asignar el correcto valor a las letras especiales encontradas.
        If e.KeyChar = "Á" Then
            ' Handled drops the accented key, and the plain vowel takes its place at the caret.
            e.Handled = True
            txtTexto.SelectedText = "A"
        ElseIf e.KeyChar = "É" Then
            e.Handled = True
            txtTexto.SelectedText = "E"
        ElseIf e.KeyChar = "Í" Then
            e.Handled = True
            txtTexto.SelectedText = "I"
        ElseIf e.KeyChar = "Ó" Then
            e.Handled = True
            txtTexto.SelectedText = "O"
        ElseIf e.KeyChar = "Ú" Then
            e.Handled = True
            txtTexto.SelectedText = "U"
        End If
    End Sub

    Private Sub ContarCaracteres()
        ' Cuenta del número de caracteres para que no sobrepase los valores permitidos
        If txtTexto.Text = "" Then
            lblCaracteres.Text = "Número de caractéres usados: 0"
        Else
            lblCaracteres.Text = "Número de caractéres usados: " & txtTexto.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' This also runs when the code itself changes the text.
    ''' </summary>
    Private Sub txtTexto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTexto.TextChanged
        ContarCaracteres()
    End Sub

End Class
