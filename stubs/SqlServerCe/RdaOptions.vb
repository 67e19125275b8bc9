' Stand-in for SQL Server Compact's Remote Data Access options.
Namespace System.Data.SqlServerCe

    ' Whether Pull keeps what it pulled so that Push can send the changes made since.
    Public Enum RdaTrackOption
        TrackingOff = 0
        TrackingOn = 1
    End Enum

    ' Whether Push sends all the changes in one server transaction.
    Public Enum RdaBatchOption
        BatchingOff = 0
        BatchingOn = 1
    End Enum

End Namespace
