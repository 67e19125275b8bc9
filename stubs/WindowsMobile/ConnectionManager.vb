' Stand-in for OpenNETCF.Net's connection manager of the Windows Mobile device.
' This machine is always on its network: Status reads "Connected", so the program
' never asks for a connection nor waits for one.
Namespace OpenNETCF.Net

    Public Enum ConnectionStatus
        Connected
    End Enum

    Public Enum ConnectionMode
        Asynchronous
    End Enum

    Public Class DestinationInfo
        Private _description As String
        Private _guid As Guid

        Public Sub New(ByVal description As String, ByVal guid As Guid)
            _description = description
            _guid = guid
        End Sub

        Public ReadOnly Property Description() As String
            Get
                Return _description
            End Get
        End Property

        Public ReadOnly Property Guid() As Guid
            Get
                Return _guid
            End Get
        End Property
    End Class

    Public Class DestinationInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of DestinationInfo)
    End Class

    Public Class ConnectionManager

        ''' <summary>
        ''' The one destination of this machine: its own network, described as "Internet".
        ''' </summary>
        Public Function EnumDestinations() As DestinationInfoCollection
            Dim destinacions As New DestinationInfoCollection
            destinacions.Add(New DestinationInfo("Internet", Guid.Empty))
            Return destinacions
        End Function

        Public ReadOnly Property Status() As ConnectionStatus
            Get
                Return ConnectionStatus.Connected
            End Get
        End Property

        ''' <summary>
        ''' Nothing to dial: the machine is already connected.
        ''' </summary>
        Public Sub Connect(ByVal destination As Guid, ByVal exclusive As Boolean, ByVal mode As ConnectionMode)
        End Sub

        ''' <summary>
        ''' The machine's network stays up.
        ''' </summary>
        Public Sub RequestDisconnect()
        End Sub

    End Class

End Namespace
