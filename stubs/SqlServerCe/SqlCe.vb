' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which has no build for Linux: the
' connection, command, parameters and data adapter that the program's table adapters call, each
' handing its work on to Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Friend ReadOnly Inner As New SqliteConnection()

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' |DataDirectory| is the folder the application domain names, else the executable's
        ''' folder. SQLite here cannot apply a password, so that keyword is dropped.
        ''' </summary>
        Public Property ConnectionString() As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(ByVal value As String)
                Dim builder As New Common.DbConnectionStringBuilder()
                builder.ConnectionString = value
                builder.Remove("Password")
                Dim folder As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
                If folder Is Nothing Then folder = AppDomain.CurrentDomain.BaseDirectory
                Dim source As String = CStr(builder("Data Source")).Replace("|DataDirectory|", folder)
                builder("Data Source") = source.Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
                Inner.ConnectionString = builder.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class SqlCeCommand
        Friend ReadOnly Inner As New SqliteCommand()
        Private _connection As SqlCeConnection
        Private ReadOnly _parameters As New SqlCeParameterCollection(Inner.Parameters)

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Inner.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Property Connection() As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As SqlCeConnection)
                _connection = value
                Inner.Connection = value.Inner
            End Set
        End Property

        Public ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function
    End Class

    Public Class SqlCeParameterCollection
        Private ReadOnly _list As New List(Of SqlCeParameter)
        Private ReadOnly _inner As SqliteParameterCollection

        Friend Sub New(ByVal inner As SqliteParameterCollection)
            _inner = inner
        End Sub

        Public Function Add(ByVal value As SqlCeParameter) As SqlCeParameter
            _list.Add(value)
            _inner.Add(value.Inner)
            Return value
        End Function

        Default Public ReadOnly Property Item(ByVal index As Integer) As SqlCeParameter
            Get
                Return _list(index)
            End Get
        End Property
    End Class

    Public Class SqlCeParameter
        Friend ReadOnly Inner As New SqliteParameter()

        Public Property ParameterName() As String
            Get
                Return Inner.ParameterName
            End Get
            Set(ByVal value As String)
                Inner.ParameterName = value
            End Set
        End Property

        ''' <summary>The column of a row that Update takes this parameter's value from.</summary>
        Public Property SourceColumn() As String
            Get
                Return Inner.SourceColumn
            End Get
            Set(ByVal value As String)
                Inner.SourceColumn = value
            End Set
        End Property

        Public Property SourceVersion() As DataRowVersion
            Get
                Return Inner.SourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                Inner.SourceVersion = value
            End Set
        End Property

        Public Property Value() As Object
            Get
                Return Inner.Value
            End Get
            Set(ByVal value As Object)
                Inner.Value = value
            End Set
        End Property
    End Class

    Public Class SqlCeDataAdapter
        Private ReadOnly Inner As New SqliteDataAdapter()

        Public WriteOnly Property SelectCommand() As SqlCeCommand
            Set(ByVal value As SqlCeCommand)
                Inner.SelectCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property InsertCommand() As SqlCeCommand
            Set(ByVal value As SqlCeCommand)
                Inner.InsertCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property UpdateCommand() As SqlCeCommand
            Set(ByVal value As SqlCeCommand)
                Inner.UpdateCommand = value.Inner
            End Set
        End Property

        Public WriteOnly Property DeleteCommand() As SqlCeCommand
            Set(ByVal value As SqlCeCommand)
                Inner.DeleteCommand = value.Inner
            End Set
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Inner.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function
    End Class

End Namespace
