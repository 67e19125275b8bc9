' Stand-in for SQL Server Compact's SqlCeRemoteDataAccess. The server agent behind InternetUrl is
' folded in: Pull, Push and SubmitSql reach the server of the OLE DB connection string (without its
' Provider) through SqlClient. A tracked pull keeps a copy of the pulled rows in the local file,
' table __RDA_<table>; Push sends what differs from that copy, keyed by the table's primary key.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeRemoteDataAccess
        Implements IDisposable

        Public Property InternetUrl As String
        Public Property InternetLogin As String
        Public Property InternetPassword As String
        Public Property LocalConnectionString As String

        ' Creates the local table from the result of sqlSelectString on the server (fails if the
        ' table exists) and fills it; with tracking, it gets the server table's primary key.
        Public Sub Pull(ByVal localTableName As String, ByVal sqlSelectString As String, ByVal oledbConnectionString As String, ByVal trackOption As RdaTrackOption)
            Try
                Using servidor As SqlConnection = ConnexioServidor(oledbConnectionString), local As New SqliteConnection(SqlCeConnection.CadenaSqlite(LocalConnectionString))
                    servidor.Open()
                    local.Open()
                    Dim columnes As New List(Of String)
                    Dim clau As New List(Of String)
                    If trackOption = RdaTrackOption.TrackingOn Then
                        Using ordre As New SqlCommand("sp_pkeys", servidor)
                            ordre.CommandType = CommandType.StoredProcedure
                            ordre.Parameters.AddWithValue("@table_name", localTableName)
                            Using lector As SqlDataReader = ordre.ExecuteReader()
                                While lector.Read()
                                    clau.Add("[" & CStr(lector("COLUMN_NAME")) & "]")
                                End While
                            End Using
                        End Using
                    End If
                    Using ordre As New SqlCommand(sqlSelectString, servidor), lector As SqlDataReader = ordre.ExecuteReader(), trans As SqliteTransaction = local.BeginTransaction()
                        Dim esquema As DataTable = lector.GetSchemaTable()
                        Dim valors As New List(Of String)
                        For i As Integer = 0 To lector.FieldCount - 1
                            columnes.Add("[" & lector.GetName(i) & "] " & TipusLocal(lector.GetDataTypeName(i), lector.GetFieldType(i), CInt(esquema.Rows(i)("ColumnSize"))))
                            valors.Add("@p" & i)
                        Next
                        If clau.Count > 0 Then columnes.Add("PRIMARY KEY (" & String.Join(", ", clau) & ")")
                        Executa(local, "CREATE TABLE [" & localTableName & "] (" & String.Join(", ", columnes) & ")")
                        While lector.Read()
                            Using insert As New SqliteCommand("INSERT INTO [" & localTableName & "] VALUES (" & String.Join(", ", valors) & ")", local)
                                For i As Integer = 0 To lector.FieldCount - 1
                                    insert.Parameters.Add(New SqliteParameter("@p" & i, lector.GetValue(i)))
                                Next
                                insert.ExecuteNonQuery()
                            End Using
                        End While
                        If trackOption = RdaTrackOption.TrackingOn Then
                            ' A copy left by a tracked table since dropped is stale.
                            Executa(local, "DROP TABLE IF EXISTS [__RDA_" & localTableName & "]")
                            Executa(local, "CREATE TABLE [__RDA_" & localTableName & "] AS SELECT * FROM [" & localTableName & "]")
                        End If
                        trans.Commit()
                    End Using
                End Using
            Catch ex As DbException
                Throw SqlCeException.De(ex)
            End Try
        End Sub

        ' Sends to the server the rows of a tracked table deleted, inserted or changed since the
        ' pull (or the last push), keyed by its primary key; then these rows are the new baseline.
        Public Sub Push(ByVal localTableName As String, ByVal oledbConnectionString As String, ByVal batchOption As RdaBatchOption)
            Dim taula As String = "[" & localTableName & "]"
            Dim copia As String = "[__RDA_" & localTableName & "]"
            Try
                Using servidor As SqlConnection = ConnexioServidor(oledbConnectionString), local As New SqliteConnection(SqlCeConnection.CadenaSqlite(LocalConnectionString))
                    servidor.Open()
                    local.Open()
                    Dim tipus As New Dictionary(Of String, String)
                    Dim clau As New SortedList(Of Integer, String)
                    Using ordre As New SqliteCommand("PRAGMA table_info(" & taula & ")", local), lector As SqliteDataReader = ordre.ExecuteReader()
                        While lector.Read()
                            tipus.Add(CStr(lector("name")), CStr(lector("type")))
                            If CInt(lector("pk")) > 0 Then clau.Add(CInt(lector("pk")), CStr(lector("name")))
                        End While
                    End Using
                    Dim columnes As List(Of String) = tipus.Keys.ToList()
                    Dim resta As List(Of String) = columnes.Except(clau.Values).ToList()
                    Dim mateixaClau As String = String.Join(" AND ", clau.Values.Select(Function(c) "s.[" & c & "] = l.[" & c & "]"))
                    Dim igual As String = String.Join(" AND ", columnes.Select(Function(c) "s.[" & c & "] IS l.[" & c & "]"))
                    Using trans As SqlTransaction = If(batchOption = RdaBatchOption.BatchingOn, servidor.BeginTransaction(), Nothing)
                        Envia(local, "s", clau.Values, copia & " s WHERE NOT EXISTS (SELECT 1 FROM " & taula & " l WHERE " & mateixaClau & ")", tipus, _
                              New SqlCommand("DELETE FROM " & taula & " WHERE " & Parells(clau.Values, 0, " AND "), servidor, trans))
                        Envia(local, "l", columnes, taula & " l WHERE NOT EXISTS (SELECT 1 FROM " & copia & " s WHERE " & mateixaClau & ")", tipus, _
                              New SqlCommand("INSERT INTO " & taula & " ([" & String.Join("], [", columnes) & "]) VALUES (" & _
                                             String.Join(", ", columnes.Select(Function(c, i) "@p" & i)) & ")", servidor, trans))
                        Envia(local, "l", resta.Concat(clau.Values), taula & " l JOIN " & copia & " s ON " & mateixaClau & " WHERE NOT (" & igual & ")", tipus, _
                              New SqlCommand("UPDATE " & taula & " SET " & Parells(resta, 0, ", ") & " WHERE " & Parells(clau.Values, resta.Count, " AND "), servidor, trans))
                        If trans IsNot Nothing Then trans.Commit()
                    End Using
                    Using trans As SqliteTransaction = local.BeginTransaction()
                        Executa(local, "DELETE FROM " & copia)
                        Executa(local, "INSERT INTO " & copia & " SELECT * FROM " & taula)
                        trans.Commit()
                    End Using
                End Using
            Catch ex As DbException
                Throw SqlCeException.De(ex)
            End Try
        End Sub

        ' Runs sql on the server.
        Public Sub SubmitSql(ByVal sqlString As String, ByVal oledbConnectionString As String)
            Try
                Using servidor As SqlConnection = ConnexioServidor(oledbConnectionString), ordre As New SqlCommand(sqlString, servidor)
                    servidor.Open()
                    ordre.ExecuteNonQuery()
                End Using
            Catch ex As DbException
                Throw SqlCeException.De(ex)
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ' The OLE DB connection string without Provider is the SqlClient one.
        Private Shared Function ConnexioServidor(ByVal oledbConnectionString As String) As SqlConnection
            Dim cadena As New DbConnectionStringBuilder()
            cadena.ConnectionString = oledbConnectionString
            cadena.Remove("Provider")
            Return New SqlConnection(cadena.ConnectionString)
        End Function

        ' The local column type: the server's, with the length of text, and image for binary data.
        Private Shared Function TipusLocal(ByVal nom As String, ByVal tipus As Type, ByVal mida As Integer) As String
            If tipus Is GetType(Byte()) Then Return "image"
            If tipus IsNot GetType(String) Then Return nom
            If mida > 0 AndAlso mida <= 4000 Then Return nom & "(" & mida & ")"
            Return "ntext"
        End Function

        ' "[a] = @p<primer>, [b] = @p<primer+1>..." joined by separador.
        Private Shared Function Parells(ByVal columnes As IEnumerable(Of String), ByVal primer As Integer, ByVal separador As String) As String
            Return String.Join(separador, columnes.Select(Function(c, i) "[" & c & "] = @p" & (primer + i)))
        End Function

        ' Runs ordre on the server for each local row of "SELECT <alies>.<columnes> FROM <desde>",
        ' with the row's columns as @p0, @p1... typed by their local types.
        Private Shared Sub Envia(ByVal local As SqliteConnection, ByVal alies As String, ByVal columnes As IEnumerable(Of String), ByVal desde As String, _
                                 ByVal tipus As Dictionary(Of String, String), ByVal ordre As SqlCommand)
            Dim llista As List(Of String) = columnes.ToList()
            For i As Integer = 0 To llista.Count - 1
                ordre.Parameters.Add("@p" & i, CType([Enum].Parse(GetType(SqlDbType), tipus(llista(i)).Split("("c)(0), True), SqlDbType))
            Next
            Using ordre
                Using lectura As New SqliteCommand("SELECT " & String.Join(", ", llista.Select(Function(c) alies & ".[" & c & "]")) & " FROM " & desde, local), _
                      lector As SqliteDataReader = lectura.ExecuteReader()
                    While lector.Read()
                        For i As Integer = 0 To llista.Count - 1
                            ordre.Parameters(i).Value = lector.GetValue(i)
                        Next
                        ordre.ExecuteNonQuery()
                    End While
                End Using
            End Using
        End Sub

        Private Shared Sub Executa(ByVal local As SqliteConnection, ByVal sql As String)
            Using ordre As New SqliteCommand(sql, local)
                ordre.ExecuteNonQuery()
            End Using
        End Sub
    End Class

End Namespace
