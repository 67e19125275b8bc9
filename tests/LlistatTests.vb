' Each test seeds the server through Dades, drives the form with FerLlistat, and checks either the
' rows of the grid inside the report viewer or, through MsgBoxCloser, the message shown. The seed
' gives technician 1 a second route the next day and technician 2 a route the same day, so a
' result only matches when both the technician and the day are filtered.
Imports ZenroRix
Imports CrystalDecisions.Windows.Forms

' Gestió → Llistat Rutes: the visits of a technician's routes on a day, through LlistatRuta.
Public Class LlistatTests

    Private Shared Sub Dades(srv As TestServer)
        srv.Execute("INSERT INTO TECNIC (idTecnic, nom, cognoms) VALUES (1, 'Joan', 'Puig')")
        srv.Execute("INSERT INTO TECNIC (idTecnic, nom, cognoms) VALUES (2, 'Anna', 'Vila')")
        srv.Execute("INSERT INTO CLIENT (idClient, nom, cognoms, localitat) VALUES (7, 'Pere', 'Soler', 'Vic')")
        srv.Execute("INSERT INTO TIPRUTA (idtipRuta, nom) VALUES (3, 'Mensual')")
        srv.Execute("INSERT INTO MAQUINA (idMaquina, model, idtipRuta, idClient) VALUES (9, 'X100', 3, 7)")
        ' Technician 1's route on 5 March at 8:30, technician 2's on the same day, technician 1's the next day.
        srv.Execute("INSERT INTO RUTA (idRuta, idTecnic, data) VALUES (1, 1, @p0)", New Date(2024, 3, 5, 8, 30, 0))
        srv.Execute("INSERT INTO RUTA (idRuta, idTecnic, data) VALUES (2, 2, @p0)", New Date(2024, 3, 5, 9, 0, 0))
        srv.Execute("INSERT INTO RUTA (idRuta, idTecnic, data) VALUES (3, 1, @p0)", New Date(2024, 3, 6, 8, 0, 0))
        ' Route 1 gets two visits. The avis text of the other routes' lines tells why each must
        ' stay out of the first test's list.
        srv.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, idClient, idMaquina, avis) VALUES (1, 1, 7, 9, 'Fuita')")
        srv.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, idClient, idMaquina, avis) VALUES (1, 2, 7, 9, 'Revisio')")
        srv.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, idClient, idMaquina, avis) VALUES (2, 1, 7, 9, 'Altre tecnic')")
        srv.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, idClient, idMaquina, avis) VALUES (3, 1, 7, 9, 'Altre dia')")
    End Sub

    ' Chooses technician and day on the form and clicks "Fer Llistat"; returns the viewer.
    Private Shared Function FerLlistat(f As LlistatRuta, tecnic As Integer, dia As Date) As CrystalReportViewer
        f.Show()
        ' Lets the newly shown form process its queued messages before its controls are set.
        Application.DoEvents()
        CType(f.Controls("ComboTecnic"), ComboBox).SelectedValue = tecnic
        CType(f.Controls("DateTimePicker1"), DateTimePicker).Value = dia
        CType(f.Controls("FerLlistat"), Button).PerformClick()
        ' Pumps messages again after the click, so the viewer is read after the work the click
        ' queued has run.
        Application.DoEvents()
        Return CType(f.Controls("CrystalReportViewer1"), CrystalReportViewer)
    End Function

    <Fact>
    Public Sub Llistat_mostra_les_visites_del_tecnic_aquell_dia()
        Using srv As New TestServer(), f As New LlistatRuta(), m As New MsgBoxCloser()
            Dades(srv)
            ' At 17:45, not the route's 8:30, both lines still appear. So the form matches routes
            ' on the day, not the exact time.
            Dim visor = FerLlistat(f, 1, New Date(2024, 3, 5, 17, 45, 0))
            ' Single fails the test unless the viewer holds exactly one grid.
            Dim graella = visor.Controls.OfType(Of DataGridView)().Single()
            Dim files = graella.Rows.Cast(Of DataGridViewRow)().ToList()
            Assert.Equal({"Fuita", "Revisio"}, files.Select(Function(r) CStr(r.Cells("avis").Value)))
            Assert.All(files, Sub(r)
                                  Assert.Equal("Joan", r.Cells("nom").Value)
                                  Assert.Equal("Pere", r.Cells("nomcli").Value)
                                  Assert.Equal("X100", r.Cells("model").Value)
                                  Assert.Equal("Mensual", r.Cells("tipruta").Value)
                              End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Llistat_dun_dia_sense_rutes_ho_diu()
        Using srv As New TestServer(), f As New LlistatRuta(), m As New MsgBoxCloser()
            Dades(srv)
            ' Technician 2's only route is on 5 March, and the 6 March route belongs to technician
            ' 1, so no route matches both.
            Dim visor = FerLlistat(f, 2, New Date(2024, 3, 6))
            Assert.Equal({"No existeix cap ruta per aquest Tecnic i aquesta data"}, m.Texts)
            ' When nothing matches, no report is bound to the viewer.
            Assert.Null(visor.ReportSource)
        End Using
    End Sub
End Class
