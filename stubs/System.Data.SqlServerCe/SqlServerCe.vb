' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which cannot be had on Linux.
' It holds only the members that the program's TableAdapters call and hands the work on to
' SQLite through Microsoft.Data.Sqlite: the .sdf file that the connection string names is a
' SQLite database.
Imports System.Data.Common
Imports System.IO
Imports Microsoft.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits SqliteConnection

        ' |DataDirectory| is the AppDomain's "DataDirectory" where it is set, else the program's
        ' folder; "\" separates folders. A missing file fails to open, as in SQL Server Compact.
        Public Overrides Property ConnectionString As String
            Get
                Return MyBase.ConnectionString
            End Get
            Set(value As String)
                Dim builder As New SqliteConnectionStringBuilder(value)
                Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                If builder.DataSource.StartsWith("|DataDirectory|") Then
                    builder.DataSource = Path.Combine(dataDirectory, builder.DataSource.Substring("|DataDirectory|".Length).TrimStart("\"c, "/"c))
                End If
                builder.DataSource = builder.DataSource.Replace("\"c, Path.DirectorySeparatorChar)
                builder.Mode = SqliteOpenMode.ReadWrite
                MyBase.ConnectionString = builder.ToString()
            End Set
        End Property
    End Class

    Public Class SqlCeCommand
        Inherits SqliteCommand
    End Class

    ' SQLite takes each value's type from the value itself, so the SqlDbType, size, precision and
    ' scale are not needed.
    Public Class SqlCeParameter
        Inherits SqliteParameter

        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
            MyBase.New(parameterName, value)
            Me.Direction = direction
            Me.IsNullable = isNullable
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
