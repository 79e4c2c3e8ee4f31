' Stands in for System.Data.SqlServerCe.SqlCeCommand (Microsoft SQL Server Compact): runs its text on the SQLite
' database of its SqlCeConnection through Mono.Data.Sqlite. Dates go to SQLite as "yyyy-MM-dd HH:mm:ss" text (the
' form Mono.Data.Sqlite reads back from DATETIME columns), decimals as REAL.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Inherits DbCommand

        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Private _commandText As String = ""
        Private _connection As SqlCeConnection
        Private _transaction As SqlCeTransaction
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer

        Public Overrides Property CommandType As CommandType = CommandType.Text

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As SqlCeConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As SqlCeTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, SqlCeTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Function CreateParameter() As SqlCeParameter
            Return New SqlCeParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), SqlCeDataReader)
        End Function

        ''' <summary>Reads the whole result into memory, so that the SQLite statement is done with before the
        ''' reader is handed back (the caller may close the connection at any time after).</summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim result As New DataTable()
            Dim recordsAffected As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        result.Columns.Add(reader.GetName(i), GetType(Object))
                    Next
                    Dim values(reader.FieldCount - 1) As Object
                    While (behavior And CommandBehavior.SchemaOnly) = 0 AndAlso reader.Read()
                        reader.GetValues(values)
                        result.Rows.Add(values)
                        If (behavior And CommandBehavior.SingleRow) <> 0 Then Exit While
                    End While
                    reader.Close()
                    recordsAffected = reader.RecordsAffected
                End Using
            End Using
            If (behavior And CommandBehavior.CloseConnection) <> 0 Then _connection.Close()
            Return New SqlCeDataReader(result, recordsAffected)
        End Function

        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim cmd As New SqliteCommand(_commandText, _connection.Inner)
            If _transaction IsNot Nothing Then cmd.Transaction = _transaction.Inner
            For Each p As SqlCeParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter(p.ParameterName, ToSqliteValue(p)))
            Next
            Return cmd
        End Function

        ''' <summary>The value as SQLite stores it: dates as text, decimals as REAL; text handed to a DateTime
        ''' parameter is read as a date first, as SQL Server Compact does.</summary>
        Friend Shared Function ToSqliteValue(ByVal p As SqlCeParameter) As Object
            Dim v As Object = p.Value
            If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
            If TypeOf v Is String AndAlso p.SqlDbType = SqlDbType.DateTime Then v = Convert.ToDateTime(v, CultureInfo.CurrentCulture)
            If TypeOf v Is DateTime Then Return CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
            If TypeOf v Is Decimal Then Return Convert.ToDouble(v)
            Return v
        End Function
    End Class

End Namespace
