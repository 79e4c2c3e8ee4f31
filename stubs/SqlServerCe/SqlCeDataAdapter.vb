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

        ' Fills the table with the views on it holding back their new row meanwhile. Under Mono, a grid bound to an
        ' empty table moves onto its new row (adding a pending row) when the table's first rows arrive, and then
        ' shows none of them; with the new row held back it shows the rows, then the new row after them.
        Public Shadows Function Fill(ByVal dataTable As DataTable) As Integer
            Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            Dim views As New Collections.Generic.List(Of DataView)
            Dim listeners = TryCast(GetType(DataTable).GetField("_dataViewListeners", flags)?.GetValue(dataTable), Collections.IEnumerable)
            If listeners IsNot Nothing Then
                For Each listener As Object In listeners
                    Dim weak = TryCast(listener.GetType().GetField("_dvWeak", flags)?.GetValue(listener), WeakReference)
                    Dim view = TryCast(weak?.Target, DataView)
                    If view IsNot Nothing AndAlso view.AllowNew Then views.Add(view)
                Next
            End If
            For Each view As DataView In views
                view.AllowNew = False
            Next
            Try
                Return MyBase.Fill(dataTable)
            Finally
                Dim reset As Reflection.MethodInfo = GetType(DataView).GetMethod("Reset", flags)
                For Each view As DataView In views
                    view.AllowNew = True
                    ' Mono's grid lays out the returning new row twice; a second reset lays the rows out anew.
                    reset?.Invoke(view, Nothing)
                Next
            End Try
        End Function
    End Class

End Namespace
