Imports System.IO
Imports System.Reflection
Imports PDASync
Imports PDASync.BDDataSetTableAdapters

' PDASync's local database (the SQL Server Compact stand-in) and its Remote Data Access to the SQL
' Server stand-in. As on the device, the adapters' BD.sdf (beside PDASync's assembly) and Config's
' \Archivos de Programa\PDASync\BD.sdf are one file: the first is a link to the second.
Public Class SqlServerCeTests
    Private Const Programa As String = "/Archivos de Programa/PDASync"
    Private ReadOnly sortida As String = Path.GetDirectoryName(New Uri(GetType(Config).Assembly.CodeBase).LocalPath)

    Public Sub New()
        Directory.CreateDirectory(Programa)
        ' Config never closes its reader of Config.txt: write it once.
        If Not File.Exists(Programa & "/Config.txt") Then File.Copy(Path.Combine(sortida, "Config.txt"), Programa & "/Config.txt")
        Process.Start("ln", "-sfn """ & Programa & "/BD.sdf"" """ & sortida & "/BD.sdf""").WaitForExit()
    End Sub

    ' Config's local initial sync, clicked; gives the texts of its message boxes.
    Private Shared Function SyncInicial() As List(Of String)
        Using m As New MsgBoxCloser(), config As New Config
            config.Show()
            CType(config.Controls.Find("SyncInicialL", True)(0), Button).PerformClick()
            Return m.Texts
        End Using
    End Function

    <Fact>
    Public Sub Config_sincronitzacio_inicial_baixa_parametres_i_tecnics()
        Using srv As New TestServer()
            srv.Execute("INSERT INTO PARAMETRES VALUES (1, 'http://servidor')")
            srv.Execute("INSERT INTO TECNIC (idTecnic, nom, cognoms) VALUES (7, 'Anna', 'Puig')")
            Assert.Equal({"Dades Sincronitzades!"}, SyncInicial())
            srv.Execute("INSERT INTO TECNIC (idTecnic, nom, cognoms) VALUES (8, 'Pere', 'Vila')")
            ' The second sync finds the tables pulled: it must delete and create the file again.
            Assert.Equal({"Dades Sincronitzades!"}, SyncInicial())

            Assert.Equal("http://servidor", New PARAMETRESTableAdapter().RetornParam(1)(0).valor)
            Assert.Equal({"7 Anna Puig", "8 Pere Vila"}, New TECNICTableAdapter().GetData().Rows.Cast(Of BDDataSet.TECNICRow)().Select(Function(t) t.idTecnic & " " & t.nom & " " & t.cognoms))
        End Using
    End Sub

    ' Picks the technician at that place of Config's list and saves; gives PARAMETRES key 2.
    Private Shared Function DesaTecnic(posicio As Integer) As String
        Using m As New MsgBoxCloser(), config As New Config
            config.Show()
            CType(config.Controls.Find("LListaUsers", True)(0), ComboBox).SelectedIndex = posicio
            CType(config.Controls.Find("Gravar", True)(0), Button).PerformClick()
            Assert.Equal({"Usuari actualitzat"}, m.Texts)
        End Using
        Application.OpenForms.OfType(Of Sync)().ToList().ForEach(Sub(f) f.Close())
        Return New PARAMETRESTableAdapter().RetornParam(2)(0).valor
    End Function

    <Fact>
    Public Sub Config_desa_el_tecnic_de_la_PDA_i_el_canvia()
        Using srv As New TestServer()
            srv.Execute("INSERT INTO TECNIC (idTecnic, nom, cognoms) VALUES (7, 'Anna', 'Puig'), (8, 'Pere', 'Vila')")
            SyncInicial()
            Assert.Equal("7", DesaTecnic(0))
            Assert.Equal("8", DesaTecnic(1))
        End Using
    End Sub

    ' Sync's local sync, clicked: pushes LINIARUTA if it is there, then pulls the route data.
    Private Shared Sub Sincronitza()
        Using m As New MsgBoxCloser(), sync As New Sync
            sync.Show()
            CType(sync.Controls.Find("SyncL", True)(0), Button).PerformClick()
            Assert.Equal({"Dades Sincronitzades!"}, m.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub Intervencio_i_foto_de_la_PDA_arriben_al_servidor()
        Using srv As New TestServer()
            srv.Execute("INSERT INTO LINIARUTA (idRuta, idVisita, avis) VALUES (1, 1, 'Fuita'), (1, 2, 'Revisio')")
            SyncInicial()
            Sincronitza()
            Dim horai As New Date(2008, 5, 6, 9, 15, 0)
            Assert.Equal(1, New LINIARUTATableAdapter().ActualitzaLR("Canvi de filtre", horai, horai.AddHours(1), 100, 120, True, 1, 1))
            ' Foto saves a photo of visit 2 with its own plain UPDATE.
            Using m As New MsgBoxCloser(), foto As New Foto, linia As New liniaRuta
                foto.CarregaFoto(False, 1, 2, linia)
                CType(foto.Controls.Find("Imatge", True)(0), PictureBox).Image = New Bitmap(4, 3)
                GetType(Foto).GetMethod("GravarFoto", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(foto, {False})
                Assert.Empty(m.Texts)
            End Using
            Sincronitza()

            Dim files = srv.Query("SELECT comentari, horai, kmi, acabat, imatge FROM LINIARUTA ORDER BY idVisita").Rows
            Assert.Equal({"Canvi de filtre", horai, 100, True, DBNull.Value}, files(0).ItemArray)
            Assert.Equal({DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value}, files(1).ItemArray.Take(4))
            Assert.Equal(New Size(4, 3), New Bitmap(New MemoryStream(CType(files(1)("imatge"), Byte()))).Size)
        End Using
    End Sub

    <Fact>
    Public Sub Sense_servidor_ComprovaLink_dona_False()
        Using config As New Config
            config.Show()
            Dim comprova = GetType(Config).GetMethod("ComprovaLink", BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.False(CBool(comprova.Invoke(config, {"http://localhost/PDASync/sqlcesa35.dll"})))
        End Using
    End Sub
End Class
