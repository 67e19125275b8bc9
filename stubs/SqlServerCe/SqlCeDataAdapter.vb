' Stand-in for SQL Server Compact's SqlCeDataAdapter: DbDataAdapter's Fill and Update through
' SqlCeCommands.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    ''' <summary>
    ''' Only a parameterless constructor here; SQL Server Compact's adapter also takes a select
    ''' command, or select text and a connection.
    ''' </summary>
    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As SqlCeCommand
            Get
                Return MyBase.SelectCommand
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SqlCeCommand
            Get
                Return MyBase.InsertCommand
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SqlCeCommand
            Get
                Return MyBase.UpdateCommand
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SqlCeCommand
            Get
                Return MyBase.DeleteCommand
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
