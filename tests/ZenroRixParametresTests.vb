' Paràmetres: Instal·ladors (with their workers), Contractes, Tipus Ruta and Estat Serveis,
' through the forms against the SQL Server stand-in.
Public Class ZenroRixParametresTests

    Private Shared Function Busca(Of T As Control)(f As Form, nom As String) As T
        Return CType(f.Controls.Find(nom, True).Single(), T)
    End Function

    Private Shared Sub Clica(f As Form, navegador As String, boto As String)
        Busca(Of BindingNavigator)(f, navegador).Items(boto).PerformClick()
        Application.DoEvents()
    End Sub

    ' Shows the form, renames the first row, names the new row and clicks save; reads the table
    ' back. Mono's grid opens on its new row (a pending AddNew, with the next id), so the new row
    ' is the BindingSource's current one.
    Private Shared Sub ComprovaQueDesa(srv As TestServer, f As Form, taula As String)
        f.Show()
        Application.DoEvents()
        Dim bs = CType(f.Controls.OfType(Of DataGridView)().Single().DataSource, BindingSource)
        bs(0)(1) = "Canviat"
        bs.Current(1) = "Nou"
        Clica(f, taula & "BindingNavigator", taula & "BindingNavigatorSaveItem")
        Dim files = srv.Query("SELECT * FROM " & taula & " ORDER BY 1").Rows.Cast(Of DataRow)
        Assert.Equal({"1 Canviat", "2 Nou"}, files.Select(Function(r) r(0) & " " & r(1)))
    End Sub

    <Fact>
    Public Sub Contractes_desa_canvis_i_files_noves()
        Using srv As New TestServer(), f As New ZenroRix.Contractes()
            srv.Execute("INSERT INTO CONTRACTE (idContracte, nom) VALUES (1, 'Basic')")
            ComprovaQueDesa(srv, f, "CONTRACTE")
        End Using
    End Sub

    <Fact>
    Public Sub TipRuta_desa_canvis_i_files_noves()
        Using srv As New TestServer(), f As New ZenroRix.TipRuta()
            srv.Execute("INSERT INTO TIPRUTA (idtipRuta, nom) VALUES (1, 'Mensual')")
            ComprovaQueDesa(srv, f, "TIPRUTA")
        End Using
    End Sub

    <Fact>
    Public Sub EstatSeveis_desa_canvis_i_files_noves()
        Using srv As New TestServer(), f As New ZenroRix.EstatSeveis()
            srv.Execute("INSERT INTO SERVEIS (idServei, valor) VALUES (1, 'Pendent')")
            ComprovaQueDesa(srv, f, "SERVEIS")
        End Using
    End Sub

    ' Ids differ from the navigator's positions, so a list by position shows the wrong workers.
    Private Shared Function Instaladors(srv As TestServer) As ZenroRix.Instaladors
        srv.Execute("INSERT INTO INSTALADOR (idInstal, nom) VALUES (10, 'Fred SL')")
        srv.Execute("INSERT INTO INSTALADOR (idInstal, nom) VALUES (20, 'Clima SA')")
        srv.Execute("INSERT INTO OPERARI (idOperari, nom, idInstal) VALUES (1, 'Pau', 10)")
        srv.Execute("INSERT INTO OPERARI (idOperari, nom, idInstal) VALUES (2, 'Laia', 20)")
        Dim f As New ZenroRix.Instaladors()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' The DataTable that a grid shows through its BindingSource (rows go there: under Mono,
    ' BindingSource.AddNew leaves the position on the first row).
    Private Shared Function Taula(f As Form, graella As String) As DataTable
        Return CType(CType(Busca(Of DataGridView)(f, graella).DataSource, BindingSource).List, DataView).Table
    End Function

    Private Shared Function Operaris(f As Form) As String()
        Return Busca(Of DataGridView)(f, "OPERARIDataGridView").Rows.Cast(Of DataGridViewRow) _
            .Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Instaladors_mostra_els_operaris_de_cada_instalador()
        Using srv As New TestServer(), f = Instaladors(srv)
            Assert.Equal({"Pau"}, Operaris(f))
            Clica(f, "INSTALADORBindingNavigator", "BindingNavigatorMoveNextItem")
            Assert.Equal({"Laia"}, Operaris(f))
        End Using
    End Sub

    <Fact>
    Public Sub Instaladors_desa_linstalador_i_li_assigna_loperari_nou()
        Using srv As New TestServer(), f = Instaladors(srv)
            Taula(f, "INSTALADORDataGridView").Rows.Add(30, "Aire SL")
            Clica(f, "INSTALADORBindingNavigator", "BindingNavigatorMoveLastItem")
            Clica(f, "INSTALADORBindingNavigator", "INSTALADORBindingNavigatorSaveItem")
            Taula(f, "OPERARIDataGridView").Rows.Add(3, "Marta")
            Clica(f, "BindingNavigator1", "SalvarOperari")
            Assert.Equal("Aire SL", srv.Query("SELECT nom FROM INSTALADOR WHERE idInstal = 30").Rows(0)(0))
            Assert.Equal(30, srv.Query("SELECT idInstal FROM OPERARI WHERE idOperari = 3").Rows(0)(0))
        End Using
    End Sub
End Class
