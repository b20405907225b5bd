' Lets the user edit up to four player names and choose which of them take part, reading them from
' and saving them to the Opciones table in opc.mdb. Load opens a connection that stays open for
' the form's life, fills the text boxes and ticks each box whose active column reads "Si". Each
' check box then enables or disables its own text box. On accept, the enabled state of the text
' boxes decides which names are copied into frmPrincipal's fields and which "Si"/"No" flags are
' written back, and FormClosing closes the connection.
Imports System.Data.OleDb
Public Class frmJugadores
    ''' <summary>
    ''' The connection opened in Load is kept in cBBDD.Conexion and reused by SalvarEstadoActual, so
    ''' saving relies on Load having run first.
    ''' </summary>
    Dim cBBDD As New Access.Access
    Dim cCaja As New CajaTexto.CajaTexto
    Private Sub frmJugadores_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs for both Cerrar and Aceptar, since both end in Me.Close, so the connection is
        ' closed whichever way the form is left.
        cBBDD.CerrarConexion(cBBDD.Conexion)

    End Sub
    Private Sub frmJugadores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lector As OleDbDataReader

        cBBDD.AbrirConexion(Access.Access.RutaConexion.Raiz, "opc.mdb")

        ' Only one row is read: the form treats Opciones as holding a single settings record.
        lector = cBBDD.Ejecutar_SQL("select jugador1,jugador2,jugador3,jugador4, jug1Activo,jug2Activo,jug3Activo,Jug4Activo from Opciones", cBBDD.Conexion)
        lector.Read()

        txtJugador1.Text = lector("jugador1").ToString
        txtJugador2.Text = lector("jugador2").ToString
        txtJugador3.Text = lector("jugador3").ToString
        txtJugador4.Text = lector("jugador4").ToString

        ' Only the exact text "Si" counts as active. Any other value, including a null column
        ' (DBNull.ToString gives ""), leaves the player unticked and its text box disabled.
        If lector("jug1Activo").ToString = "Si" Then
            cbJugador1.Checked = True
            txtJugador1.Enabled = True
        Else
            cbJugador1.Checked = False
            txtJugador1.Enabled = False
        End If

        If lector("jug2Activo").ToString = "Si" Then
            cbJugador2.Checked = True
            txtJugador2.Enabled = True
        Else
            cbJugador2.Checked = False
            txtJugador2.Enabled = False
        End If

        If lector("jug3Activo").ToString = "Si" Then
            cbJugador3.Checked = True
            txtJugador3.Enabled = True
        Else
            cbJugador3.Checked = False
            txtJugador3.Enabled = False
        End If

        If lector("jug4Activo").ToString = "Si" Then
            cbJugador4.Checked = True
            txtJugador4.Enabled = True
        Else
            cbJugador4.Checked = False
            txtJugador4.Enabled = False
        End If
        lector.Close()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        'Si no hay seleccionado ningun jugador, muestra mensaje
        If txtJugador1.Enabled = False And txtJugador2.Enabled = False And txtJugador3.Enabled = False And txtJugador4.Enabled = False Then
            cCaja.MsgBoxInformacion("Debe seleccionar al menos un jugador.")
            Exit Sub
        End If

        ' Checked and Enabled are kept in step by the CheckedChanged handlers, so a ticked player
        ' with an empty name blocks the save. Only "" is tested, so a name made only of spaces
        ' passes.
        If cbJugador1.Checked = True And txtJugador1.Text = "" Then
            cCaja.MsgBoxInformacion("Por favor, escriba un nombre para el jugador 1 o desmarque su casilla.")
            Exit Sub

        End If
        If cbJugador2.Checked = True And txtJugador2.Text = "" Then
            cCaja.MsgBoxInformacion("Por favor, escriba un nombre para el jugador 2 o desmarque su casilla.")
            Exit Sub

        End If
        If cbJugador3.Checked = True And txtJugador3.Text = "" Then
            cCaja.MsgBoxInformacion("Por favor, escriba un nombre para el jugador 3 o desmarque su casilla.")
            Exit Sub

        End If
        If cbJugador4.Checked = True And txtJugador4.Text = "" Then
            cCaja.MsgBoxInformacion("Por favor, escriba un nombre para el jugador 4 o desmarque su casilla.")
            Exit Sub

        End If

        'Si hay al menos un nombre, sigue ejecutando cdo les indique
        PonerNombres()                                                       'Rellena los campo de frmPrincipal
        ' frmPrincipal already has the new names before saving. If the save fails,
        ' SalvarEstadoActual shows its own message, and the next line still closes the form.
        SalvarEstadoActual()
        Me.Close()                                                          'con los nuevos nombres


    End Sub

    Private Sub cbJugador1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJugador1.CheckedChanged

        ' Enabled must mirror Checked because btnAceptar, PonerNombres and SalvarEstadoActual read
        ' Enabled, not Checked, to decide who plays.
        If cbJugador1.Checked = True Then
            txtJugador1.Enabled = True
        Else
            txtJugador1.Enabled = False
        End If

    End Sub

    Private Sub cbJugador2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJugador2.CheckedChanged
        If cbJugador2.Checked = True Then
            txtJugador2.Enabled = True
        Else
            txtJugador2.Enabled = False
        End If
    End Sub

    Private Sub cbJugador3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJugador3.CheckedChanged
        If cbJugador3.Checked = True Then
            txtJugador3.Enabled = True
        Else
            txtJugador3.Enabled = False
        End If
    End Sub

    Private Sub cbJugador4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbJugador4.CheckedChanged
        If cbJugador4.Checked = True Then
            txtJugador4.Enabled = True
        Else
            txtJugador4.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A disabled player gets "" and False, so frmPrincipal never keeps a name for an unticked
    ''' player.
    ''' </summary>
    Private Sub PonerNombres()
        'Este procedimiento pone los nombres de los jugadores en los campos de frmPrincipal

        If txtJugador1.Enabled = True Then
            frmPrincipal.cJugador1 = txtJugador1.Text
            frmPrincipal.bJugador1 = True

        Else
            frmPrincipal.cJugador1 = ""
            frmPrincipal.bJugador1 = False
        End If
        If txtJugador2.Enabled = True Then
            frmPrincipal.cJugador2 = txtJugador2.Text
            frmPrincipal.bJugador2 = True
        Else
            frmPrincipal.cJugador2 = ""
            frmPrincipal.bJugador2 = False
        End If

        If txtJugador3.Enabled = True Then
            frmPrincipal.cJugador3 = txtJugador3.Text
            frmPrincipal.bJugador3 = True
        Else
            frmPrincipal.cJugador3 = ""
            frmPrincipal.bJugador3 = False
        End If

        If txtJugador4.Enabled = True Then
            frmPrincipal.cJugador4 = txtJugador4.Text
            frmPrincipal.bJugador4 = True
        Else
            frmPrincipal.cJugador4 = ""
            frmPrincipal.bJugador4 = False
        End If

    End Sub

    Private Sub SalvarEstadoActual()
        ' The three lists are parallel: index i of campos, valores and tipos describes the same
        ' column. For example, index 4 is jug1Activo, with value "Si" or "No" and type texto. The
        ' order of the Adds must match across all three lists.
        Dim campos As New ArrayList
        Dim valores As New ArrayList
        Dim tipos As New ArrayList

        campos.Add("jugador1")
        campos.Add("jugador2")
        campos.Add("jugador3")
        campos.Add("jugador4")
        campos.Add("jug1Activo")
        campos.Add("jug2Activo")
        campos.Add("jug3Activo")
        campos.Add("jug4Activo")

        ' Names are saved even for disabled players, so an unticked name is kept in the database
        ' and shows again, greyed out, on the next Load.
        valores.Add(txtJugador1.Text)
        valores.Add(txtJugador2.Text)
        valores.Add(txtJugador3.Text)
        valores.Add(txtJugador4.Text)

        If txtJugador1.Enabled = True Then
            valores.Add("Si")

        Else
            valores.Add("No")
        End If

        If txtJugador2.Enabled = True Then
            valores.Add("Si")

        Else
            valores.Add("No")
        End If

        If txtJugador3.Enabled = True Then
            valores.Add("Si")
        Else
            valores.Add("No")
        End If

        If txtJugador4.Enabled = True Then
            valores.Add("Si")

        Else
            valores.Add("No")
        End If

        tipos.Add(Access.Access.TipoDeValores.texto)
        tipos.Add(Access.Access.TipoDeValores.texto)
        tipos.Add(Access.Access.TipoDeValores.texto)
        tipos.Add(Access.Access.TipoDeValores.texto)
        tipos.Add(Access.Access.TipoDeValores.texto)
        tipos.Add(Access.Access.TipoDeValores.texto)
        tipos.Add(Access.Access.TipoDeValores.texto)
        tipos.Add(Access.Access.TipoDeValores.texto)

        ' The condition jugador1='' or jugador1<>'' matches every row whose jugador1 is not null,
        ' so the single settings row is updated without needing a key. A result of 0 is treated as
        ' failure.
        If cBBDD.ModificarRegistros(cBBDD.Conexion, "Opciones", campos, valores, tipos, "jugador1='' or jugador1<>''") = 0 Then
            MsgBox("Error001. Consulte con su proveedor.", MsgBoxStyle.Critical)
            Exit Sub
        End If
    End Sub
End Class
