' Stand-in for System.Data.SqlServerCe (SQL Server Compact), which no registry serves and whose
' engine is a Windows DLL. It holds only the members that the program calls and hands the work on
' to SQLite through Mono.Data.Sqlite; the database file named by the connection string is a
' SQLite file. Values come back typed by the declared column type (Date for datetime, Integer
' for int), as SQL Server Compact gives them.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Implements IDisposable

        Friend ReadOnly Conexion As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim cadena As New Common.DbConnectionStringBuilder()
            cadena.ConnectionString = connectionString
            Dim ruta As String = CStr(cadena("Data Source"))
            ' |DataDirectory| resolves as .NET resolves it: the AppDomain's value, else the
            ' application's folder.
            Dim carpeta As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(carpeta) Then carpeta = AppDomain.CurrentDomain.BaseDirectory
            ruta = ruta.Replace("|DataDirectory|", carpeta.TrimEnd("\"c, "/"c) & "\")
            ruta = ruta.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Conexion = New SqliteConnection("Data Source=" & ruta)
        End Sub

        Public Sub Open()
            Conexion.Open()
        End Sub

        Public Sub Close()
            Conexion.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Conexion.Dispose()
        End Sub
    End Class

    Public Class SqlCeCommand
        Implements IDisposable

        Private ReadOnly Comando As New SqliteCommand()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Property CommandText() As String
            Get
                Return Comando.CommandText
            End Get
            Set(ByVal value As String)
                Comando.CommandText = value
            End Set
        End Property

        Public WriteOnly Property Connection() As SqlCeConnection
            Set(ByVal value As SqlCeConnection)
                Comando.Connection = value.Conexion
            End Set
        End Property

        Public ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return New SqlCeParameterCollection(Comando.Parameters)
            End Get
        End Property

        Public Function ExecuteReader() As SqlCeDataReader
            Return New SqlCeDataReader(Comando.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Comando.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Comando.ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Comando.Dispose()
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Private ReadOnly Parametros As SqliteParameterCollection

        Friend Sub New(ByVal parametros As SqliteParameterCollection)
            Me.Parametros = parametros
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Parametros.AddWithValue(parameterName, value)
        End Sub
    End Class

    Public Class SqlCeDataReader
        Private ReadOnly Lector As SqliteDataReader

        Friend Sub New(ByVal lector As SqliteDataReader)
            Me.Lector = lector
        End Sub

        Public ReadOnly Property IsClosed() As Boolean
            Get
                Return Lector.IsClosed
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Lector(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return Lector(ordinal)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Lector.Read()
        End Function

        Public Sub Close()
            Lector.Close()
        End Sub
    End Class

End Namespace
