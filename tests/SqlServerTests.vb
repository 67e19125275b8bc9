' Runs ZenroRix's TECNIC table adapter and plain SqlClient against a fresh TestServer per test.
' The tests cover an update batch that mixes insert, change and delete, an insert with a duplicate
' key, and the failure raised when another writer changes a row after Fill.
Imports System.Data.SqlClient
Imports ZenroRix
Imports ZenroRix.PCBDDataSetTableAdapters

Public Class SqlServerTests

    <Fact>
    Public Sub TECNICTableAdapter_desa_altes_canvis_i_baixes()
        Using srv As New TestServer()
            srv.Execute("INSERT INTO TECNIC (idTecnic, nom) VALUES (1, 'Anna'), (2, 'Pere')")
            Dim adapter As New TECNICTableAdapter()
            Dim taula As New PCBDDataSet.TECNICDataTable()
            adapter.Fill(taula)
            taula.FindByidTecnic(1).nom = "Joana"
            taula.FindByidTecnic(2).Delete()
            ' No id is passed, so the saved row takes its key from the server; the assertion below
            ' shows it gets 3 after the existing 1 and 2.
            taula.AddTECNICRow("Marc", "Puig", Nothing, Nothing, 0, 0)

            ' Update returns the rows it affected: one changed, one deleted and one added make 3.
            Assert.Equal(3, adapter.Update(taula))

            Dim desat = srv.Query("SELECT idTecnic, nom FROM TECNIC ORDER BY idTecnic")
            Assert.Equal({"1 Joana", "3 Marc"}, desat.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
        End Using
    End Sub

    <Fact>
    Public Sub Error_SQL_arriba_com_SqlException()
        Using srv As New TestServer()
            srv.Execute("INSERT INTO TECNIC (idTecnic) VALUES (@p0)", 1)
            ' Inserting key 1 a second time breaks the key, and the server's error reaches the
            ' caller as a SqlException.
            Assert.Throws(Of SqlException)(Sub() srv.Execute("INSERT INTO TECNIC (idTecnic) VALUES (@p0)", 1))
            ' The failed insert leaves only the first row.
            Assert.Equal(1, srv.Query("SELECT * FROM TECNIC").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Fila_canviada_per_un_altre_fa_fallar_Update()
        Using srv As New TestServer()
            srv.Execute("INSERT INTO TECNIC (idTecnic, nom) VALUES (1, 'Anna')")
            Dim adapter As New TECNICTableAdapter()
            Dim taula As New PCBDDataSet.TECNICDataTable()
            adapter.Fill(taula)
            ' The row changes on the server after Fill, so the copy in taula no longer matches it.
            srv.Execute("UPDATE TECNIC SET nom = 'Altre' WHERE idTecnic = 1")
            taula(0).nom = "Joana"

            ' The adapter's UPDATE finds no row still matching the values it read, so Update
            ' throws DBConcurrencyException instead of overwriting.
            Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(taula))
        End Using
    End Sub
End Class
