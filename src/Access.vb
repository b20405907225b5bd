Imports System.Data.OleDb

Namespace Global.Access

    ''' <summary>
    ''' Opens the options database (a Jet file beside the program) and runs its queries and updates.
    ''' </summary>
    Public Class Access

        ''' <summary>
        ''' Where the file is looked for. The three windows that open opc.mdb share the one file beside
        ''' the program, so every value leads to the program's own folder.
        ''' </summary>
        Public Enum RutaConexion
            ARCHIVO_SELECCIONADO
            Raiz
            Vinculada
        End Enum

        Public Enum TipoDeValores
            texto
            Alfanumerico
            Numerico
        End Enum

        Private cConexion As OleDbConnection

        Public ReadOnly Property Conexion() As OleDbConnection
            Get
                Return cConexion
            End Get
        End Property

        Public Sub AbrirConexion(ByVal nRuta As RutaConexion, ByVal cArchivo As String)
            cConexion = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(Application.StartupPath, cArchivo))
            cConexion.Open()
        End Sub

        Public Sub CerrarConexion(ByVal oConexion As OleDbConnection)
            oConexion.Close()
        End Sub

        Public Function Ejecutar_SQL(ByVal cSql As String, ByVal oConexion As OleDbConnection) As OleDbDataReader
            Return New OleDbCommand(cSql, oConexion).ExecuteReader()
        End Function

        ''' <summary>
        ''' Sets each field to its value, passed as a parameter of its kind, in the rows that meet the
        ''' condition. Returns the number of rows changed, or 0 when the update fails (a numeric value
        ''' that is not a number, say).
        ''' </summary>
        Public Function ModificarRegistros(ByVal oConexion As OleDbConnection, ByVal cTabla As String, ByVal aCampos As ArrayList,
                                           ByVal aValores As ArrayList, ByVal aTipos As ArrayList, ByVal cCondicion As String) As Integer
            Dim aAsignaciones As New Generic.List(Of String)
            For Each cCampo As String In aCampos
                aAsignaciones.Add(cCampo & " = ?")
            Next
            Dim oComando As New OleDbCommand("update " & cTabla & " set " & String.Join(", ", aAsignaciones) & " where " & cCondicion, oConexion)

            Try
                For i As Integer = 0 To aValores.Count - 1
                    If aTipos(i) = TipoDeValores.Numerico Then
                        oComando.Parameters.AddWithValue("?", CDbl(aValores(i)))
                    Else
                        oComando.Parameters.AddWithValue("?", CStr(aValores(i)))
                    End If
                Next
                Return oComando.ExecuteNonQuery()
            Catch
                Return 0
            End Try
        End Function

    End Class

End Namespace
