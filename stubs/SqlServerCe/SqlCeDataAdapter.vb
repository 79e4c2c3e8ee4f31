' Stands in for System.Data.SqlServerCe.SqlCeDataAdapter (Microsoft SQL Server Compact): the ADO.NET data adapter
' over the SqlCeCommand stand-ins, which run on SQLite.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
