' Stand-in for the MySQLDriverCS driver, which no package registry serves. It keeps only the
' members the program calls and hands the real work on to the MySqlConnector package.
Imports System.Data
Imports MySqlConnector

Namespace MySQLDriverCS

    Public Class MySQLException
        Inherits Exception
        Public Sub New(ByVal inner As Exception)
            MyBase.New(inner.Message, inner)
        End Sub
    End Class

    ''' <summary>Builds a connection string; an empty server name means this machine.</summary>
    Public Class MySQLConnectionString
        Private ReadOnly texto As String
        Public Sub New(ByVal server As String, ByVal database As String, ByVal user As String, ByVal password As String, ByVal port As Integer)
            Dim b As New MySqlConnectionStringBuilder()
            b.Server = If(String.IsNullOrEmpty(server), "localhost", server)
            b.Database = database
            b.UserID = user
            b.Password = If(password, "")
            b.Port = CUInt(port)
            b.ConvertZeroDateTime = True
            texto = b.ConnectionString
        End Sub
        Public ReadOnly Property AsString As String
            Get
                Return texto
            End Get
        End Property
    End Class

    Public Class MySQLConnection
        Friend ReadOnly Real As MySqlConnector.MySqlConnection
        Public Sub New(ByVal connectionString As String)
            Real = New MySqlConnector.MySqlConnection(connectionString)
        End Sub
        Public Sub Open()
            Try
                Real.Open()
            Catch ex As MySqlConnector.MySqlException
                Throw New MySQLException(ex)
            End Try
        End Sub
        Public Sub Close()
            Real.Close()
        End Sub
    End Class

    ''' <summary>
    ''' Runs SQL on a connection. A closed connection is opened first. Readers hold their rows
    ''' client-side, so the connection can run another command while the caller still reads.
    ''' </summary>
    Public Class MySQLCommand
        Friend ReadOnly Real As New MySqlConnector.MySqlCommand()
        Private conexion As MySQLConnection
        Public Property CommandText As String
            Get
                Return Real.CommandText
            End Get
            Set(ByVal value As String)
                Real.CommandText = value
            End Set
        End Property
        ''' <summary>
        ''' The value is kept here but never handed to the wrapped MySqlConnector command, so in
        ''' this stub every command runs as plain SQL text whatever it is set to; an ADO.NET
        ''' command, as IDbCommand defines it, would instead call a stored procedure by name when
        ''' this is set to StoredProcedure.
        ''' </summary>
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As MySQLConnection
            Get
                Return conexion
            End Get
            Set(ByVal value As MySQLConnection)
                conexion = value
                Real.Connection = If(value Is Nothing, Nothing, value.Real)
            End Set
        End Property
        ''' <summary>Values for the @names of new SQL.</summary>
        Public ReadOnly Property Parameters As MySqlParameterCollection
            Get
                Return Real.Parameters
            End Get
        End Property
        Friend Sub Preparar()
            If conexion Is Nothing Then Throw New MySQLException(New InvalidOperationException("Connection must be valid and open."))
            If conexion.Real.State <> ConnectionState.Open Then conexion.Open()
        End Sub
        Public Function ExecuteReader() As IDataReader
            Dim tabla As New DataTable()
            Preparar()
            Try
                Using lector = Real.ExecuteReader()
                    tabla.Load(lector)
                End Using
            Catch ex As MySqlConnector.MySqlException
                Throw New MySQLException(ex)
            End Try
            Return tabla.CreateDataReader()
        End Function
        Public Function ExecuteNonQuery() As Integer
            Preparar()
            Try
                Return Real.ExecuteNonQuery()
            Catch ex As MySqlConnector.MySqlException
                Throw New MySQLException(ex)
            End Try
        End Function
    End Class

    Public Class MySQLDataAdapter
        Private ReadOnly comando As MySQLCommand
        Public Sub New(ByVal command As MySQLCommand)
            comando = command
        End Sub
        Public Sub New(ByVal selectCommand As String, ByVal connection As MySQLConnection)
            comando = New MySQLCommand()
            comando.CommandText = selectCommand
            comando.Connection = connection
        End Sub
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            comando.Preparar()
            Try
                Return New MySqlConnector.MySqlDataAdapter(comando.Real).Fill(dataSet)
            Catch ex As MySqlConnector.MySqlException
                Throw New MySQLException(ex)
            End Try
        End Function
    End Class

End Namespace
