' Loads game options from the Opciones table of opc.mdb into the form's checkboxes, text boxes and
' numeric controls, and writes them back when the user accepts. The connection is opened on load,
' and EstablecerDatos fills the controls from the first row read. On accept, Campos, Valores and
' TipoValores build three parallel lists whose entries must stay aligned by position, and
' ModificarRegistros applies them as one update. Player time is kept in milliseconds in the table
' but shown in seconds.
Imports Access.Access

Public Class frmOpciones

    ''' <summary>
    ''' Shared by load and accept; the connection opened on load is reused by both the query and the
    ''' update.
    ''' </summary>
    Dim cBBDD As New Access.Access

    Private Sub frmOpciones_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cBBDD.AbrirConexion(RutaConexion.Vinculada, "opc.mdb")

        EstablecerDatos()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' At least one phrase type must be enabled, otherwise nothing is saved.
        If cbRefranes.Checked = False And cbCitas.Checked = False And cbFrases.Checked = False Then
            MsgBox("Debes seleccionar a menos un tipo de frase que deseas para los paneles.", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' A result of zero is treated as failure. The filter matches rows whose refranes is
        ' non-empty, and since only "Si" or "No" is ever written there, the row keeps matching on
        ' later saves.
        If cBBDD.ModificarRegistros(cBBDD.Conexion, "Opciones", Campos(), Valores(), TipoValores(), "refranes<>''") = 0 Then
            MsgBox("Error al modificar los datos.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        MsgBox("Los datos se han modificado correctamente.", MsgBoxStyle.Information)

    End Sub

    Private Sub EstablecerDatos()
        Dim leerResultados As OleDb.OleDbDataReader
        leerResultados = cBBDD.Ejecutar_SQL("select refranes,citas,frases,puntos_comprar_vocal," _
        & "puntos_necesarios_resolver_panel,puntos_resolver_panel,sonido,tiempoJugador,rondas from Opciones", _
                                                                                            cBBDD.Conexion)
        ' Only the first row is read. A checkbox is set only when its field equals "Si", otherwise
        ' it keeps its current state.
        leerResultados.Read()

        If leerResultados.Item("refranes").ToString = "Si" Then cbRefranes.Checked = True
        If leerResultados.Item("citas").ToString = "Si" Then cbCitas.Checked = True
        If leerResultados.Item("frases").ToString = "Si" Then cbFrases.Checked = True
        If leerResultados.Item("sonido") = "Si" Then cbSonido.Checked = True

        txtPuntosNecesariosVocal.Text = CStr(leerResultados.Item("puntos_comprar_vocal"))

        txtPuntosResolverPanel.Text = CStr(leerResultados.Item("puntos_necesarios_resolver_panel"))

        txtPanelResuelto.Text = CStr(leerResultados.Item("puntos_resolver_panel"))

        ' Stored in milliseconds, so 30000 shows as 30 seconds, and Valores multiplies it back to
        ' 30000 on save.
        nTiempoJugador.Value = CInt(leerResultados.Item("tiempoJugador") / 1000)

        nNumeroRondas.Value = CInt(leerResultados.Item("rondas"))
        leerResultados.Close()

    End Sub

    ''' <summary>
    ''' Nine column names, whose order must match Valores and TipoValores entry by entry.
    ''' </summary>
    Private Function Campos() As ArrayList
        Dim listaCampos As New ArrayList

        listaCampos.Add("refranes")
        listaCampos.Add("citas")
        listaCampos.Add("frases")
        listaCampos.Add("sonido")
        listaCampos.Add("rondas")
        listaCampos.Add("puntos_comprar_vocal")
        listaCampos.Add("puntos_necesarios_resolver_panel")
        listaCampos.Add("puntos_resolver_panel")
        listaCampos.Add("tiempoJugador")

        Return listaCampos

    End Function

    Private Function Valores() As ArrayList
        Dim listaValores As New ArrayList
        If cbRefranes.Checked Then
            listaValores.Add("Si")
        Else
            listaValores.Add("No")
        End If

        If cbCitas.Checked Then
            listaValores.Add("Si")
        Else
            listaValores.Add("No")
        End If

        If cbFrases.Checked Then
            listaValores.Add("Si")
        Else
            listaValores.Add("No")
        End If

        If cbSonido.Checked Then
            listaValores.Add("Si")
        Else
            listaValores.Add("No")
        End If

        ' Rondas comes fifth here, after the four flags, to match Campos rather than the column
        ' order of the select in EstablecerDatos.
        listaValores.Add(nNumeroRondas.Value)
        listaValores.Add(txtPuntosNecesariosVocal.Text)
        listaValores.Add(txtPuntosResolverPanel.Text)
        listaValores.Add(txtPanelResuelto.Text)
        listaValores.Add(nTiempoJugador.Value * 1000)

        Return listaValores

    End Function

    ''' <summary>
    ''' The first four entries mark the Si/No flags as text, and the last five mark rondas, the
    ''' three point fields and tiempoJugador as numbers.
    ''' </summary>
    Private Function TipoValores() As ArrayList
        Dim listaTipos As New ArrayList
        listaTipos.Add(TipoDeValores.Alfanumerico)
        listaTipos.Add(TipoDeValores.Alfanumerico)
        listaTipos.Add(TipoDeValores.Alfanumerico)
        listaTipos.Add(TipoDeValores.Alfanumerico)
        listaTipos.Add(TipoDeValores.Numerico)
        listaTipos.Add(TipoDeValores.Numerico)
        listaTipos.Add(TipoDeValores.Numerico)
        listaTipos.Add(TipoDeValores.Numerico)
        listaTipos.Add(TipoDeValores.Numerico)

        Return listaTipos

    End Function

End Class
