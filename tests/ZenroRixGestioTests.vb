' Runs ZenroRix's management forms against a fresh TestServer per test. Each test seeds rows with
' Execute, shows a form and edits it through its controls or the BindingSource behind them. It
' then clicks a save item and reads the tables back with Query. The helpers find controls by name
' at any depth and let queued window messages run after showing and clicking. MsgBoxCloser gathers
' the message-box texts so each test can assert which ones appeared.
Imports ZenroRix

' Tècnics, Clients, Màquines, Rutes (with their visits, LiniaRuta) and the PDA's parameters,
' through the forms against the SQL Server stand-in.
Public Class ZenroRixGestioTests

    Private Shared Function Busca(Of T As Control)(f As Form, nom As String) As T
        ' Single fails if the name is missing or found twice, and the cast fails if the control is
        ' of another type.
        Return CType(f.Controls.Find(nom, True).Single(), T)
    End Function

    Private Shared Sub Mostra(f As Form)
        f.Show()
        ' DoEvents lets queued messages run, so bindings settle before the test reads or sets
        ' controls.
        Application.DoEvents()
    End Sub

    Private Shared Sub Clica(f As Form, navegador As String, boto As String)
        ' Items(boto) looks the item up by name, and DoEvents lets the click's effects settle.
        Busca(Of BindingNavigator)(f, navegador).Items(boto).PerformClick()
        Application.DoEvents()
    End Sub

    ' The BindingSource behind a bound box: the row the form shows is its Current.
    Private Shared Function Font(f As Form, caixa As String) As BindingSource
        ' Uses the control's first binding; this assumes its DataSource is a BindingSource.
        Return CType(Busca(Of Control)(f, caixa).DataBindings(0).DataSource, BindingSource)
    End Function

    Private Shared Function Fila(srv As TestServer, sql As String) As DataRow
        ' Single also asserts that the query returns exactly one row.
        Return srv.Query(sql).Rows.Cast(Of DataRow).Single()
    End Function

    <Fact>
    Public Sub Tecnics_desa_el_tecnic_nou()
        Using srv As New TestServer(), f As New Tecnics()
            Mostra(f)
            ' The new row is edited directly as a DataRowView and stays pending until the form's
            ' save commits it.
            Dim nova = CType(Font(f, "IdTecnicTextBox").AddNew(), DataRowView)
            nova("idTecnic") = 5
            nova("nom") = "Joan"
            Clica(f, "TECNICBindingNavigator", "TECNICBindingNavigatorSaveItem")
            Assert.Equal("Joan", Fila(srv, "SELECT nom FROM TECNIC WHERE idTecnic = 5")(0))
        End Using
    End Sub

    <Fact>
    Public Sub Clients_desa_el_canvi_del_client()
        Using srv As New TestServer(), f As New Clients()
            srv.Execute("INSERT INTO CLIENT (idClient, nom, codip) VALUES (1, 'Pere', 8500)")
            Mostra(f)
            Assert.Equal("Pere", Busca(Of TextBox)(f, "NomTextBox").Text)
            ' The column is changed on the current row itself, not through a box, and the save
            ' must still write it.
            Font(f, "NomTextBox").Current("localitat") = "Vic"
            Clica(f, "CLIENTBindingNavigator", "CLIENTBindingNavigatorSaveItem")
            Dim desat = Fila(srv, "SELECT nom, codip, localitat FROM CLIENT")
            ' codip was stored as the number 8500; CStr turns every column to text so one array
            ' can compare them.
            Assert.Equal({"Pere", "8500", "Vic"}, desat.ItemArray.Select(Function(v) CStr(v)))
        End Using
    End Sub

    <Fact>
    Public Sub Maquines_refusa_la_matricula_buida_o_amb_lletres()
        Using srv As New TestServer(), f As New Maquines(), m As New MsgBoxCloser()
            Mostra(f)
            Dim matricula = Busca(Of TextBox)(f, "IdMaquinaTextBox")
            matricula.Text = ""
            ' The first save, with the box empty, must give the empty-plate message; the second,
            ' with "12A", gives the letters message, in that order.
            Clica(f, "MAQUINABindingNavigator", "MAQUINABindingNavigatorSaveItem")
            matricula.Text = "12A"
            Clica(f, "MAQUINABindingNavigator", "MAQUINABindingNavigatorSaveItem")
            Assert.Equal({"Cal introduir la Matrícula de la màquina", "La matrícula de màquina no pot contenir caràcters"}, m.Texts)
            ' Neither save reached the server.
            Assert.Equal(0, srv.Query("SELECT * FROM MAQUINA").Rows.Count)
        End Using
    End Sub

    ' Two of each, and the machine has the second ones: the combos must show its own values on
    ' opening, not the first of each list, and save what they show, as often as the user saves.
    <Fact>
    Public Sub Maquines_mostra_i_desa_els_valors_dels_combos()
        Using srv As New TestServer(), f As New Maquines(), m As New MsgBoxCloser()
            For Each t In {"INSTALADOR (idInstal", "CONTRACTE (idContracte", "TIPRUTA (idtipRuta", "CLIENT (idClient"}
                ' For the first item this runs INSERT INTO INSTALADOR (idInstal, nom) VALUES (1,
                ' 'u'), (2, 'dos').
                srv.Execute("INSERT INTO " & t & ", nom) VALUES (1, 'u'), (2, 'dos')")
            Next
            ' Operator 5 belongs to installer 2, the same installer the machine uses.
            srv.Execute("INSERT INTO OPERARI (idOperari, nom, idInstal) VALUES (5, 'Pau', 2)")
            ' With a date: the date picker's binding cannot show a NULL datamant.
            srv.Execute("INSERT INTO MAQUINA (idMaquina, model, datamant, idInstal, idOperari, idtipRuta, idContracte, idClient) VALUES (10, 'X100', @p0, 2, 5, 2, 2, 2)", Date.Today)
            Mostra(f)
            Dim combos = {"ComboInst", "ComboOper", "ComboTipR", "ComboContr", "ComboCli"}.Select(Function(c) Busca(Of ComboBox)(f, c)).ToArray()
            ' The combos' order matches the machine's columns: installer 2, operator 5, route type
            ' 2, contract 2, client 2.
            Assert.Equal({2, 5, 2, 2, 2}, combos.Select(Function(c) CInt(c.SelectedValue)))
            ' combos(4) is ComboCli; only the client changes, from 2 to 1.
            combos(4).SelectedValue = 1
            Clica(f, "MAQUINABindingNavigator", "MAQUINABindingNavigatorSaveItem")
            Dim desat = Fila(srv, "SELECT idInstal, idOperari, idtipRuta, idContracte, idClient FROM MAQUINA")
            ' The save kept the other four combos at their loaded values and stored client 1.
            Assert.Equal({2, 5, 2, 2, 1}, desat.ItemArray.Select(Function(v) CInt(v)))
            Dim model = Busca(Of TextBox)(f, "ModelTextBox")
            model.Focus()
            model.Text = "X100 Eco"
            ' Leaving the box validates it, so the binding writes "X100 Eco" into the row before
            ' the second save.
            f.SelectNextControl(model, True, True, True, True)
            Clica(f, "MAQUINABindingNavigator", "MAQUINABindingNavigatorSaveItem")
            desat = Fila(srv, "SELECT model, idInstal, idOperari, idtipRuta, idContracte, idClient FROM MAQUINA")
            ' After a save that touched only the model, the combos still hold what they show,
            ' including client 1.
            Assert.Equal({"X100 Eco", "2", "5", "2", "2", "1"}, desat.ItemArray.Select(Function(v) CStr(v)))
            Assert.Empty(m.Texts)
        End Using
    End Sub

    ' A new route: its row goes in through Update, its technician (a combo outside the binding)
    ' through UpdateTecnic. A route without one keeps none.
    <Fact>
    Public Sub Rutes_desa_la_ruta_amb_el_seu_tecnic()
        Using srv As New TestServer(), f As New Rutes()
            srv.Execute("INSERT INTO TECNIC (idTecnic, nom, cognoms) VALUES (1, 'Joan', 'Puig'), (2, 'Anna', 'Vila')")
            Mostra(f)
            ' idRuta is not set; the assertion below expects 1 to be stored.
            Dim nova = CType(Font(f, "IdRutaTextBox").AddNew(), DataRowView)
            nova("data") = New Date(2024, 3, 5)
            ' Value 2 is Anna Vila; UpdateTecnic must save it apart from the row.
            Busca(Of ComboBox)(f, "ComboTec").SelectedValue = 2
            Clica(f, "BindingNavigator1", "GuardaRuta")
            Dim desat = Fila(srv, "SELECT idRuta, idTecnic, data FROM RUTA")
            Assert.Equal({1, 2}, {CInt(desat(0)), CInt(desat(1))})
            Assert.Equal(New Date(2024, 3, 5), desat(2))

            ' Route 2 has no technician: picked after route 1, it shows none and saves none.
            srv.Execute("INSERT INTO RUTA (idRuta, data) VALUES (2, @p0)", New Date(2024, 3, 6))
            ' A new form reads route 2, which was inserted after f had loaded its data.
            Using g As New Rutes()
                Mostra(g)
                Dim graella = Busca(Of DataGridView)(g, "RUTADataGridView")
                ' Moving to row 1 after route 1, which has technician 2, must not carry that
                ' technician over to route 2.
                graella.CurrentCell = graella.Rows(1).Cells(0)
                Clica(g, "BindingNavigator1", "GuardaRuta")
            End Using
            Assert.True(IsDBNull(Fila(srv, "SELECT idTecnic FROM RUTA WHERE idRuta = 2")(0)))
        End Using
    End Sub

    ' Two new visits of route 1, each added with the navigator (the form numbers it; under Mono
    ' the navigator stays on the current row, so the user moves to the last), then the first
    ' shown again, changed and saved over.
    <Fact>
    Public Sub LiniaRuta_insereix_les_visites_noves_i_actualitza_la_que_hi_es()
        Using srv As New TestServer(), m As New MsgBoxCloser()
            ' A route with no technician, so the visits do not depend on one.
            srv.Execute("INSERT INTO RUTA (idRuta, idTecnic) VALUES (1, NULL)")
            srv.Execute("INSERT INTO CLIENT (idClient, nom, cognoms) VALUES (7, 'Pere', 'Soler')")
            srv.Execute("INSERT INTO MAQUINA (idMaquina, model, idClient) VALUES (9, 'X100', 7)")
            Using f As New LiniaRuta()
                f.CarregaInicial(1)
                Mostra(f)
                For Each avis In {"Fuita", "Soroll"}
                    Clica(f, "LINIARUTABindingNavigator", "BindingNavigatorAddNewItem")
                    ' Moves to the added row so the boxes below edit it and not the current one.
                    Clica(f, "LINIARUTABindingNavigator", "BindingNavigatorMoveLastItem")
                    Busca(Of ComboBox)(f, "ComboCli").SelectedValue = 7
                    Busca(Of ComboBox)(f, "ComboMaq").SelectedValue = 9
                    Busca(Of TextBox)(f, "AvisTextBox").Text = avis
                    Busca(Of TextBox)(f, "DatavisTextBox").Text = New Date(2024, 3, 5).ToShortDateString()
                    ' Each visit is saved right after it is filled, so the second visit is added
                    ' after the first is stored.
                    Clica(f, "LINIARUTABindingNavigator", "LINIARUTABindingNavigatorSaveItem")
                Next
            End Using
            Using f As New LiniaRuta()
                f.CarregaInicial(1)
                Mostra(f)
                ' A new form reloads from the server and opens on the first visit.
                Assert.Equal("Fuita", Busca(Of TextBox)(f, "AvisTextBox").Text)
                Busca(Of TextBox)(f, "AvisTextBox").Text = "Revisio"
                Clica(f, "LINIARUTABindingNavigator", "LINIARUTABindingNavigatorSaveItem")
            End Using
            Dim desat = srv.Query("SELECT idVisita, idClient, idMaquina, avis, datavis FROM LINIARUTA WHERE idRuta = 1 ORDER BY idVisita").Rows.Cast(Of DataRow)
            ' Visits are numbered from 0 within the route; the edit changed visit 0 in place,
            ' leaving two rows, not three.
            Assert.Equal({"0 7 9 Revisio", "1 7 9 Soroll"}, desat.Select(Function(r) String.Join(" ", r.ItemArray.Take(4))))
            ' datavis is checked apart, as a date, since its text form depends on the culture.
            Assert.All(desat, Sub(r) Assert.Equal(New Date(2024, 3, 5), r(4)))
            Assert.Empty(m.Texts)
        End Using
    End Sub

    ' Each box is saved under its key (1, 3..10): inserted the first time, updated after, and
    ' shown again when the form opens.
    <Fact>
    Public Sub Parametres_desa_i_torna_a_mostrar_els_parametres_de_la_PDA()
        ' In order these map to keys 1 and 3 to 10, so TextPass is key 1 and BDPass is key 10.
        Dim caixes = {"TextPass", "TextSyncLocal", "TextPortLocal", "TextSyncRemot", "TextPortRemot", "TextGPRS", "BDNom", "BDUsuari", "BDPass"}
        Using srv As New TestServer(), m As New MsgBoxCloser()
            Using f As New Parametres()
                Mostra(f)
                For Each c In caixes
                    Busca(Of TextBox)(f, c).Text = c
                Next
                Busca(Of Button)(f, "Salvar").PerformClick()
                Busca(Of TextBox)(f, "TextPass").Text = "clau"
                ' The second save, with one box changed, must update key 1 and not insert it
                ' again.
                Busca(Of Button)(f, "Salvar").PerformClick()
            End Using
            Assert.Equal({"Parametres Gravats!", "Parametres Gravats!"}, m.Texts)
            Dim files = srv.Query("SELECT idParam, valor FROM PARAMETRES ORDER BY idParam").Rows.Cast(Of DataRow)
            ' Key 1 holds "clau" and there are still nine rows, so the second save updated the
            ' existing rows.
            Assert.Equal({"1 clau", "3 TextSyncLocal", "4 TextPortLocal", "5 TextSyncRemot", "6 TextPortRemot", "7 TextGPRS", "8 BDNom", "9 BDUsuari", "10 BDPass"},
                         files.Select(Function(r) r(0) & " " & r(1)))
            Using f As New Parametres()
                Mostra(f)
                ' A new form loads each box back from its key.
                Assert.Equal({"clau", "TextSyncLocal", "TextPortLocal", "TextSyncRemot", "TextPortRemot", "TextGPRS", "BDNom", "BDUsuari", "BDPass"},
                             caixes.Select(Function(c) Busca(Of TextBox)(f, c).Text))
            End Using
        End Using
    End Sub
End Class
