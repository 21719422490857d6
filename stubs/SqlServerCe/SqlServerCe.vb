' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which has no build for this platform and
' is not served by NuGet. It hands the work to SQLite through Microsoft.Data.Sqlite, with only the members
' that BDReminder's table adapter calls. Left out: SQLite keeps no password, so the connection string's
' Password is not checked; keywords other than Data Source are not read.
Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits SqliteConnection

        ''' <summary>Takes the Data Source of a SQL Server Compact connection string to the file it
        ''' means (a path with either separator, with or without the file: prefix that CodeBase gives)
        ''' and opens that file, which must exist, with SQLite.</summary>
        Public Overrides Property ConnectionString As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then ' as SqliteConnection's own constructor sets it
                    MyBase.ConnectionString = value
                    Return
                End If
                Dim given As New DbConnectionStringBuilder With {.ConnectionString = value}
                Dim dataSource As String = CStr(given("Data Source")).Replace("\"c, "/"c)
                If dataSource.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then
                    dataSource = dataSource.Substring("file:".Length)
                End If
                MyBase.ConnectionString = New SqliteConnectionStringBuilder With {
                    .DataSource = dataSource, .Mode = SqliteOpenMode.ReadWrite}.ToString()
            End Set
        End Property
    End Class

    Public Class SqlCeCommand
        Inherits SqliteCommand
    End Class

    Public Class SqlCeParameter
        Inherits SqliteParameter

        ''' <summary>SQLite types each value itself, so dbType is not needed; a size of 0 leaves Size
        ''' unset, as SQLite would otherwise cut text to that size.</summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            MyBase.New(parameterName, value)
            If size > 0 Then Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
