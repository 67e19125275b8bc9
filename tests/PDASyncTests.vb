Imports System.IO
Imports System.Reflection
Imports PDASync

''' <summary>
''' PDASync's jobs from its menu: Autenticar → Config, Sync, Ruta → liniaRuta (intervention, Foto,
''' HistorialMaq), against the SQL Server stand-in and the local BD.sdf.
''' </summary>
Public Class PDASyncTests
    Implements IDisposable

    Private ReadOnly servidor As New TestServer

    Public Sub New()
        ' The device's folder and the test output share one BD.sdf, as SqlServerCeTests lays them out.
        Dim dispositiu As New SqlServerCeTests()
        TancaFinestres()
        ' Technician 7 has route 3 today: client 1 and both his machines. Route 2 (2008) is the
        ' earlier visit to machine 10.
        servidor.Execute("INSERT INTO PARAMETRES VALUES (1, '1234')")
        servidor.Execute("INSERT INTO TECNIC (idTecnic, nom, cognoms) VALUES (7, 'Joan', 'Puig')")
        servidor.Execute("INSERT INTO CLIENT (idClient, nom, cognoms, telfp) VALUES (1, 'Anna', 'Vila', 972000000)")
        servidor.Execute("INSERT INTO INSTALADOR (idInstal, nom) VALUES (1, 'Calor SL')")
        servidor.Execute("INSERT INTO OPERARI (idOperari, nom, idInstal) VALUES (1, 'Pere', 1)")
        servidor.Execute("INSERT INTO TIPRUTA VALUES (1, 'Anual')")
        servidor.Execute("INSERT INTO CONTRACTE VALUES (1, 'Bàsic')")
        servidor.Execute("INSERT INTO MAQUINA VALUES (10, 'Roca', 2005, @p0, 0, 0, 1, 1, 1, 1, 1)", New Date(2008, 1, 1))
        servidor.Execute("INSERT INTO MAQUINA VALUES (11, 'Ferroli', 2006, @p0, 0, 0, 1, 1, 1, 1, 1)", New Date(2008, 1, 1))
        servidor.Execute("INSERT INTO RUTA VALUES (2, 7, @p0)", New Date(2008, 5, 6))
        servidor.Execute("INSERT INTO RUTA VALUES (3, 7, @p0)", Date.Today)
        servidor.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, idClient, idMaquina, avis, comentari, acabat, datavis, avisatp) " &
                         "VALUES (2, 1, 1, 10, 'Revisió', 'Canvi de filtre', 1, @p0, 0)", New Date(2008, 5, 6))
        servidor.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, idClient, idMaquina, avis, acabat, datavis, avisatp) VALUES (3, 1, 1, 10, 'No escalfa', 0, @p0, 0)", Date.Today)
        servidor.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, idClient, idMaquina, avis, acabat, datavis, avisatp) VALUES (3, 2, 1, 11, 'Fuita', 0, @p0, 1)", Date.Today)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        TancaFinestres()
        servidor.Dispose()
    End Sub

    Private Shared Sub TancaFinestres()
        Using New MsgBoxCloser(DialogResult.No)
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                f.Close()
            Next
        End Using
    End Sub

    ' ---- the program's steps, as the user takes them ----

    ' The control named nom, with its tab brought to the front (a hidden button does not click).
    Private Shared Function Control(Of T As Control)(f As Form, nom As String) As T
        Dim c = f.Controls.Find(nom, True)(0)
        Dim pagina = c.Parent
        While pagina IsNot Nothing
            If TypeOf pagina Is TabPage Then CType(pagina.Parent, TabControl).SelectedTab = CType(pagina, TabPage)
            pagina = pagina.Parent
        End While
        Return CType(c, T)
    End Function

    Private Shared Function Oberta(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ' Config: initial sync from the local URL (PARAMETRES and TECNIC).
    Private Shared Sub SyncInicial()
        Using m As New MsgBoxCloser(), config As New Config
            config.Show()
            Control(Of Button)(config, "SyncInicialL").PerformClick()
        End Using
    End Sub

    ' Config again (its list now holds the technicians): technician 7, Gravar, then Sync local.
    Private Shared Sub SyncTecnic7()
        Using m As New MsgBoxCloser()
            Dim config As New Config
            config.Show()
            Control(Of ComboBox)(config, "LListaUsers").SelectedValue = 7
            Control(Of Button)(config, "Gravar").PerformClick()
            Dim sync = Oberta(Of Sync)()
            Control(Of Button)(sync, "SyncL").PerformClick()
            sync.Close()
            Assert.Equal({"Usuari actualitzat", "Dades Sincronitzades!"}, m.Texts)
        End Using
    End Sub

    ' Ruta from the menu, line index i of route 3, Obrir.
    Private Shared Function ObreLinia(i As Integer) As liniaRuta
        Dim ruta As New Ruta
        ruta.ObreForm()
        Control(Of ComboBox)(ruta, "LRutes").SelectedValue = 3
        ' The user picks a line on the grid as drawn: its layout and rows come from queued messages.
        Application.DoEvents()
        Control(Of DataGrid)(ruta, "GridLinies").CurrentRowIndex = i
        Control(Of Button)(ruta, "Obrir").PerformClick()
        ruta.Close()
        Return Oberta(Of liniaRuta)()
    End Function

    Private Shared Sub Clica(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function LiniaLocal(idRuta As Integer, idVisita As Integer) As BDDataSet.LINIARUTARow
        Return New BDDataSetTableAdapters.LINIARUTATableAdapter().RetornaLiniaR(idVisita, idRuta)(0)
    End Function

    ' ---- the jobs ----

    <Fact>
    Public Sub Autenticar_obre_Config_amb_la_contrasenya_de_la_PDA()
        ' No local database yet: straight to Config, for the initial sync.
        File.Delete("/Archivos de Programa/PDASync/BD.sdf")
        Dim primer As New Autenticar
        primer.Show()
        Assert.True(primer.IsDisposed)
        Oberta(Of Config)().Close()
        SyncInicial()

        Using m As New MsgBoxCloser()
            Dim aut As New Autenticar
            aut.Show()
            Control(Of TextBox)(aut, "TextPass").Text = "0000"
            Control(Of Button)(aut, "Acceptar").PerformClick()
            Assert.Equal({"Contrasenya incorrecta"}, m.Texts)
            Assert.Empty(Application.OpenForms.OfType(Of Config)())

            Control(Of TextBox)(aut, "TextPass").Text = "1234"
            Control(Of Button)(aut, "Acceptar").PerformClick()
            Assert.True(aut.IsDisposed)
            Assert.Single(Application.OpenForms.OfType(Of Config)())
        End Using
    End Sub

    <Fact>
    Public Sub Sync_baixa_la_ruta_del_tecnic()
        SyncInicial()
        SyncTecnic7()
        ' PARAMETRES stays: it holds the PDA's technician.
        Assert.Equal("7", New BDDataSetTableAdapters.PARAMETRESTableAdapter().RetornParam(2)(0).valor)
        ' One client with two machines on route 3.
        Dim linies = New BDDataSetTableAdapters.RetornaLRTableAdapter().RetornaLR(3)
        Assert.Equal({"Roca", "Ferroli"}, linies.Cast(Of BDDataSet.RetornaLRRow).Select(Function(l) l.Model))
    End Sub

    <Fact>
    Public Sub Ruta_llista_les_linies_i_obre_la_triada()
        SyncInicial()
        SyncTecnic7()
        Using m As New MsgBoxCloser()
            Dim ruta As New Ruta
            ruta.ObreForm()
            Assert.True(ruta.Visible)
            Assert.Equal("Joan Puig", Control(Of Label)(ruta, "NomTecnic").Text)
            Assert.Equal(2, Control(Of ComboBox)(ruta, "LRutes").Items.Count)
            Control(Of ComboBox)(ruta, "LRutes").SelectedValue = 3
            Dim linies = CType(Control(Of DataGrid)(ruta, "GridLinies").DataSource, BDDataSet.RetornaLRDataTable)
            Assert.Equal({"Anna Vila", "Anna Vila"}, linies.Cast(Of DataRow).Select(Function(l) CStr(l("Client"))))
            ruta.Close()

            Dim linia = ObreLinia(1)
            Assert.Empty(m.Texts)
            Assert.Equal("Ferroli", Control(Of Label)(linia, "Model").Text)
            Assert.Equal("Anna", Control(Of Label)(linia, "cliNom").Text)
            Assert.Equal("Fuita", Control(Of Label)(linia, "GAvis").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LiniaRuta_valida_grava_i_puja_la_intervencio()
        SyncInicial()
        SyncTecnic7()
        Dim linia = ObreLinia(0)
        Dim intervencio =
            Function(kmi As String, kmf As String, hi As Integer, hf As Integer) As List(Of String)
                Using m As New MsgBoxCloser()
                    Control(Of TextBox)(linia, "TextInter").Text = "Canvi de bomba"
                    Control(Of TextBox)(linia, "Kminici").Text = kmi
                    Control(Of TextBox)(linia, "Kmfi").Text = kmf
                    Control(Of NumericUpDown)(linia, "Hih").Value = hi
                    Control(Of NumericUpDown)(linia, "Hfh").Value = hf
                    Control(Of Button)(linia, "Grava").Enabled = True
                    Control(Of Button)(linia, "Grava").PerformClick()
                    Return m.Texts
                End Using
            End Function

        ' A rejected entry is not saved, and the form stays open for the user to put it right,
        ' also when it is closed with a Yes to saving.
        Assert.Contains("·Els KM no poden contenir caràcters", intervencio("12a", "20", 9, 10)(0))
        Assert.Contains("·KM final no pot ser menor que KM inicials", intervencio("120", "95", 9, 10)(0))
        Assert.Contains("·Hora final no pot ser menor Hora inicial", intervencio("100", "120", 10, 9)(0))
        Using New MsgBoxCloser(DialogResult.Yes)
            linia.Close()
        End Using
        Assert.False(linia.IsDisposed)
        Assert.True(LiniaLocal(3, 1).IscomentariNull)

        Assert.Equal({"Intervenció Gravada." & vbCrLf & "Fes click OK per Sincronitzar", "Sincronització Realitzada"},
                     intervencio("100", "120", 9, 10))
        Assert.True(linia.IsDisposed)
        Assert.Equal(120, LiniaLocal(3, 1).kmf)
        Dim alServidor = servidor.Query("SELECT comentari, kmi, kmf FROM LINIARUTA WHERE idRuta = 3 AND idVisita = 1").Rows(0)
        Assert.Equal({"Canvi de bomba", "100", "120"}, alServidor.ItemArray.Select(Function(v) CStr(v)))

        ' With the server out of reach the push fails, and the user is told so.
        linia = ObreLinia(0)
        servidor.Dispose()
        Dim avisos = intervencio("100", "130", 9, 10)
        Assert.Equal(2, avisos.Count)
        Assert.StartsWith("Error al Sincronitzar", avisos(1))
    End Sub

    <Fact>
    Public Sub Foto_guarda_la_imatge_triada_i_l_esborra()
        SyncInicial()
        SyncTecnic7()
        Dim triada = Path.Combine(Path.GetTempPath(), "pdasync-foto.png")
        Using b As New Bitmap(8, 6)
            b.Save(triada, Imaging.ImageFormat.Png)
        End Using

        ' Mono's file dialog can deadlock when Open is clicked while it makes thumbnails of the
        ' images in its folder (the device's \My Documents); an earlier test may have left one there.
        Directory.CreateDirectory("/My Documents")
        File.Delete("/My Documents/imatge.jpg")

        Using m As New MsgBoxCloser()
            Dim linia = ObreLinia(0)
            Control(Of Button)(linia, "Foto").PerformClick()
            Dim foto = Oberta(Of Foto)()
            ' The camera stand-in asks for a file: the user types its path and opens it.
            Dim tria As New Timer With {.Interval = 200}
            AddHandler tria.Tick,
                Sub()
                    For Each dialeg In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Capturar Foto").ToList()
                        tria.Stop()
                        dialeg.Controls.OfType(Of ComboBox)().Single(Function(c) c.Text = "imatge.jpg").Text = triada
                        dialeg.Controls.OfType(Of Button)().Single(Function(c) c.Text = "Open").PerformClick()
                    Next
                End Sub
            tria.Start()
            Clica(Control(Of Control)(foto, "FerFoto1"))
            Control(Of Button)(foto, "Acceptar").PerformClick()
            Assert.False(LiniaLocal(3, 1).IsimatgeNull)

            Control(Of Button)(foto, "Cancel").PerformClick()
            Assert.True(LiniaLocal(3, 1).IsimatgeNull)
            Assert.Equal({"Imatge gravada", "Imatge Esborrada"}, m.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub HistorialMaq_llista_les_visites_i_obre_una()
        SyncInicial()
        SyncTecnic7()
        Using m As New MsgBoxCloser()
            Dim linia = ObreLinia(0)
            Control(Of Button)(linia, "Hist").PerformClick()
            Dim hist = Oberta(Of HistorialMaq)()
            Dim visites = CType(Control(Of DataGrid)(hist, "GridHistorial").DataSource, BDDataSet.HistorialMaquinaDataTable)
            Assert.Equal({"Revisió", "No escalfa"}, visites.Cast(Of BDDataSet.HistorialMaquinaRow).Select(Function(v) v.avis))

            ' The first visit is the current row.
            Control(Of Button)(hist, "Veure").PerformClick()
            Dim vista = Oberta(Of liniaHistorial)()
            Assert.Equal("Canvi de filtre", Control(Of Label)(vista, "intervencio").Text)
            Assert.Empty(m.Texts)
        End Using
    End Sub
End Class
