' Stand-in for the Jet OLE DB provider, which Mono does not implement ("OleDb is not
' implemented"). Only the members that Access.Access calls are here. The connection string's
' Data Source file is kept as an SQLite database through Mono.Data.Sqlite. A reader takes its
' rows at once and lets the file go, so Close only ends the reading.
Imports System.Collections.Generic
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly cFichero As String

        Public Sub New(ByVal cadenaConexion As String)
            For Each parte As String In cadenaConexion.Split(";"c)
                Dim pareja() As String = parte.Split(New Char() {"="c}, 2)
                If pareja.Length = 2 AndAlso pareja(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    cFichero = pareja(1).Trim()
                End If
            Next
        End Sub

        ''' <summary>
        ''' Open only checks that the file exists and connects to nothing, unlike the OleDb class,
        ''' which opens the connection here; in this stub each command opens its own SQLite
        ''' connection through Abrir.
        ''' </summary>
        Public Sub Open()
            If Not IO.File.Exists(cFichero) Then
                Throw New IO.FileNotFoundException("No se encuentra la base de datos.", cFichero)
            End If
        End Sub

        ''' <summary>
        ''' Close does nothing in this stub, unlike OleDb, which closes the open connection; here no
        ''' connection stays open between commands.
        ''' </summary>
        Public Sub Close()
        End Sub

        Friend Function Abrir() As SqliteConnection
            Dim conexion As New SqliteConnection("Data Source=" & cFichero)
            conexion.Open()
            Return conexion
        End Function
    End Class

    ''' <summary>
    ''' Positional parameters, one for each "?" of the command in order; the names are not used.
    ''' </summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly aValores As New List(Of Object)

        Public Sub AddWithValue(ByVal nombre As String, ByVal valor As Object)
            aValores.Add(valor)
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly cSql As String
        Private ReadOnly cConexion As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal sql As String, ByVal conexion As OleDbConnection)
            cSql = sql
            cConexion = conexion
        End Sub

        Private Function Preparar(ByVal conexion As SqliteConnection) As SqliteCommand
            Dim comando As New SqliteCommand(cSql, conexion)
            For Each valor As Object In Parameters.aValores
                comando.Parameters.Add(New SqliteParameter() With {.Value = valor})
            Next
            Return comando
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using conexion As SqliteConnection = cConexion.Abrir(), comando As SqliteCommand = Preparar(conexion)
                Return comando.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim filas As New List(Of Dictionary(Of String, Object))
            Using conexion As SqliteConnection = cConexion.Abrir(), comando As SqliteCommand = Preparar(conexion), lector As SqliteDataReader = comando.ExecuteReader()
                While lector.Read()
                    Dim fila As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    For i As Integer = 0 To lector.FieldCount - 1
                        fila(lector.GetName(i)) = lector.GetValue(i)
                    Next
                    filas.Add(fila)
                End While
            End Using
            Return New OleDbDataReader(filas)
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly aFilas As List(Of Dictionary(Of String, Object))
        Private nFila As Integer = -1

        Friend Sub New(ByVal filas As List(Of Dictionary(Of String, Object)))
            aFilas = filas
        End Sub

        Public Function Read() As Boolean
            nFila += 1
            Return nFila < aFilas.Count
        End Function

        Public Sub Close()
            nFila = aFilas.Count
        End Sub

        Default Public ReadOnly Property Item(ByVal columna As String) As Object
            Get
                If Not aFilas(nFila).ContainsKey(columna) Then
                    Throw New IndexOutOfRangeException(columna)
                End If
                Return aFilas(nFila)(columna)
            End Get
        End Property
    End Class

End Namespace
