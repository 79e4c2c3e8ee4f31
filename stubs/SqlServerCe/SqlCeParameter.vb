' Stands in for System.Data.SqlServerCe.SqlCeParameter (Microsoft SQL Server Compact): a command parameter with its
' SqlDbType; SqlCeCommand hands its value on to SQLite.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public Class SqlCeParameter
        Inherits DbParameter

        Private _name As String = ""
        ''' <summary>
        ''' Stays NVarChar until set, whatever Value holds; the SQL Server Compact class infers the
        ''' type from Value when none is set.
        ''' </summary>
        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.SqlDbType = dbType
            Me.Size = size
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Property SqlDbType As SqlDbType
            Get
                Return _sqlDbType
            End Get
            Set(ByVal value As SqlDbType)
                _sqlDbType = value
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Select Case _sqlDbType
                    Case SqlDbType.Int : Return DbType.Int32
                    Case SqlDbType.BigInt : Return DbType.Int64
                    Case SqlDbType.SmallInt : Return DbType.Int16
                    Case SqlDbType.TinyInt : Return DbType.Byte
                    Case SqlDbType.Bit : Return DbType.Boolean
                    Case SqlDbType.DateTime : Return DbType.DateTime
                    Case SqlDbType.Float : Return DbType.Double
                    Case SqlDbType.Real : Return DbType.Single
                    Case SqlDbType.Money : Return DbType.Currency
                    Case SqlDbType.Decimal : Return DbType.Decimal
                    Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                    Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary : Return DbType.Binary
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Int32 : _sqlDbType = SqlDbType.Int
                    Case DbType.Int64 : _sqlDbType = SqlDbType.BigInt
                    Case DbType.Int16 : _sqlDbType = SqlDbType.SmallInt
                    Case DbType.Byte : _sqlDbType = SqlDbType.TinyInt
                    Case DbType.Boolean : _sqlDbType = SqlDbType.Bit
                    Case DbType.DateTime, DbType.Date : _sqlDbType = SqlDbType.DateTime
                    Case DbType.Double : _sqlDbType = SqlDbType.Float
                    Case DbType.Single : _sqlDbType = SqlDbType.Real
                    Case DbType.Currency : _sqlDbType = SqlDbType.Money
                    Case DbType.Decimal : _sqlDbType = SqlDbType.Decimal
                    Case DbType.Guid : _sqlDbType = SqlDbType.UniqueIdentifier
                    Case DbType.Binary : _sqlDbType = SqlDbType.VarBinary
                    Case Else : _sqlDbType = SqlDbType.NVarChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _sqlDbType = SqlDbType.NVarChar
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property Size As Integer

        Public Shadows Property Precision As Byte

        Public Shadows Property Scale As Byte

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property
    End Class

End Namespace
