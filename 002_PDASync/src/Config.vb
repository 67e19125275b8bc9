' Settings form that loads the list of technicians from the local database and saves the chosen
' technician as parameter 2, then opens the Sync form. An initial sync checks that the server
' answers, deletes and recreates the local BD.sdf, and pulls the PARAMETRES and TECNIC tables into
' it through Remote Data Access. The connection string and the two server URLs come from the first
' three lines of Config.txt, read on load. The remote variant first opens the connection-manager
' destination named "Internet" and disconnects it afterwards.
Imports System.Text
Imports System.IO
Imports System.Data.SqlServerCe.SqlCeRemoteDataAccess
Imports System.Data.SqlServerCe

Partial Public Class Config
    ''' <summary>
    ''' First line of Config.txt; passed to every Pull and SubmitSql as the server-side connection
    ''' string.
    ''' </summary>
    Dim rdaOleDbConnectString As String
    Dim UrlInternet As String
    Dim UrlInternetRemot As String
    ''' <summary>
    ''' Fixed device path; it must point to the same file that BorrariCrearBD deletes.
    ''' </summary>
    Dim LocalConnectString As String = "Data Source=\Archivos de Programa\PDASync\BD.sdf"
    Dim FitxConfig As String = "\Archivos de Programa\PDASync\Config.txt"
    Dim ConGPRS As String

    'gestor de connexio (wifi o internet per a desconnectar)
    Dim ConnMgr As New OpenNETCF.Net.ConnectionManager()
    Dim DIF As OpenNETCF.Net.DestinationInfoCollection

   Private Sub Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim taTecnic As New PDASync.BDDataSetTableAdapters.TECNICTableAdapter
        Dim dtTecnic As New BDDataSet.TECNICDataTable

        'llegir web service link
        Call LlegirConfig()

        Try
            'Carregar Tècnics al combo
            dtTecnic = taTecnic.GetData()
            ' Computed column that joins id, first name and surnames into the list text, e.g. 3,
            ' "Anna", "Puig" gives "3- Anna Puig".
            dtTecnic.Columns.Add("combo", GetType(String), "idTecnic+'- '+nom+' '+cognoms")

            LListaUsers.DisplayMember = "combo"
            LListaUsers.ValueMember = "idTecnic"

            ' If reading the technicians throws, the empty Catch leaves the list unbound and the
            ' form still opens.
            LListaUsers.DataSource = dtTecnic

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Gravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gravar.Click
        'Carregar Tècnic al config
        Dim taParams As New BDDataSetTableAdapters.PARAMETRESTableAdapter
        Dim varSync As Sync

        Try
            Dim idTecnic As Integer = LListaUsers.SelectedValue
            ' 0 is treated as "no technician selected", which happens when the TECNIC table is
            ' still empty before any initial sync.
            If idTecnic = 0 Then
                'Cal fer un sync inicial per al correcte funcionament
                MsgBox("Cal fer una sincronització Inicial", MsgBoxStyle.Critical, "Error")
                Exit Sub
            ElseIf taParams.RetornParam(2).Count = 0 Then
                taParams.Insert(2, CStr(idTecnic))
            Else
                taParams.Update(2, CStr(idTecnic), 2)
            End If
            MsgBox("Usuari actualitzat", MsgBoxStyle.Information, "Usuari PDA")

            'Mostrar el Form de sincronitzar
            varSync = New Sync
            varSync.Show()
            Me.Close()
        Catch ex As Exception
            MsgBox("Error al actualitzar Tecnic: " & ex.Message)
        End Try
    End Sub

    Private Sub SyncInicial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncInicialL.Click
        Call SincronitzarI(UrlInternet)
        Me.Show()
    End Sub

    Private Sub SyncInicialR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncInicialR.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' Waits for the "Internet" destination before pulling and requests a disconnect
        ' afterwards; the disconnect runs even when the sync fails.
        Call openConnection(True, "Internet")
        Call SincronitzarI(UrlInternetRemot)
        Call openConnection(False, "Internet")
        Me.Show()
    End Sub

    Private Sub SincronitzarI(ByVal Url As String)
        ' Starts at 1 and rises by one after each of the two pulls, reaching the Maximum of 3
        ' exactly.
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = 3
        Dim rda As SqlCeRemoteDataAccess = Nothing
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ProgressBar1.Value = 1
        rda = GetRDAObject(Url)

        Try
            'Comprovem link
            If ComprovaLink(Url) = False Then
                'Error de comunicació
                MsgBox("Error de comunicació. Verifica les connexions." + Chr(13) + _
                        Chr(10) + "No poden conectar WIFI i GPRS simultaniament", MsgBoxStyle.Critical, "Connexió")
                Exit Sub
            End If
            'Esborrar i crear BD
            Call BorrariCrearBD()

            rda.Pull("PARAMETRES", "SELECT * FROM PARAMETRES", rdaOleDbConnectString, RdaTrackOption.TrackingOff)
            Call SumaProgress()

            rda.Pull("TECNIC", "SELECT * FROM TECNIC", rdaOleDbConnectString, RdaTrackOption.TrackingOff)
            Call SumaProgress()

            'Avisar de final del Procés
            MsgBox("Dades Sincronitzades!", MsgBoxStyle.Information, "Sync")

        Catch ex As SqlCeException
            MsgBox("Error al Sincronitzar: " & ex.Message)
        Finally
            rda.Dispose()
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub SumaProgress()
        ProgressBar1.Value = ProgressBar1.Value + 1
    End Sub

    Private Function ComprovaLink(ByVal url As String) As Boolean
        Dim rda As SqlCeRemoteDataAccess = Nothing
        Dim valorguay As Boolean = False

        Try
            'Comprova link
            rda = GetRDAObject(url)
            ' Success of any statement on the server counts as a working link; a SqlCeException
            ' leaves the result False.
            rda.SubmitSql("SELECT * FROM TECNIC", rdaOleDbConnectString)
            valorguay = True

        Catch ex As SqlCeException
        Finally
            rda.Dispose()
        End Try

        Return valorguay

    End Function

    Private Function GetRDAObject(ByVal UrlInternet As String) As SqlCeRemoteDataAccess
        Dim rda As New SqlCeRemoteDataAccess

        ' Empty strings mean the URL is opened without Internet credentials.
        rda.InternetLogin = String.Empty
        rda.InternetPassword = String.Empty
        rda.InternetUrl = UrlInternet
        rda.LocalConnectionString = LocalConnectString

        Return rda

    End Function

    Private Sub BorrariCrearBD()
        'borrar bd actual
        Using conn As New Data.SqlServerCe.SqlCeConnection
            File.Delete("\Archivos de Programa\PDASync\BD.sdf")

            'Creem Bd buida per a rebre dades del SQL
            Using engine As New SqlCeEngine(LocalConnectString)
                'creem la bd (en blanc)
                engine.CreateDatabase()
            End Using
        End Using
    End Sub

    Private Sub LlegirConfig()
        'Es verifica si el fitxer de configuració existeix, i s'obre.
        If File.Exists(FitxConfig) Then
            'Creació de la variable llegidor tipus StreamReader

            Dim llegidor As New StreamReader(FitxConfig, System.Text.Encoding.Default, True)

            ' Line order matters: connection string, URL used by the local sync, then URL used by
            ' the remote sync.
            rdaOleDbConnectString = llegidor.ReadLine
            UrlInternet = llegidor.ReadLine
            UrlInternetRemot = llegidor.ReadLine
            llegidor.Close()


        Else
            ' The three fields stay Nothing, so any later sync has no URL or connection string.
            MsgBox("El Fitxer de Configuració no Existeix!", MsgBoxStyle.Critical, "Error Critic")
        End If
    End Sub

    Public Sub openConnection(ByVal connect As Boolean, ByVal connectDesc As String)
        Dim conDest As OpenNETCF.Net.DestinationInfo
        DIF = ConnMgr.EnumDestinations()

        'Desem la comprovació de la connexió, i aquí comprovem si existeix
        Dim conn As Boolean = False

        ' es desconnecta
        If ConnMgr.Status.ToString() <> "Connected" OrElse Not connect Then
            Try
                'Iterate for all possible connections
                For Each conDest In DIF
                    ' Destinations are matched by description, ignoring case and surrounding
                    ' spaces, so " internet " matches "Internet".
                    If Trim(LCase(conDest.Description)) = Trim(LCase(connectDesc)) Then

                        If connect = True Then
                            'Forcem a que es connecti
                            ConnMgr.Connect(conDest.Guid, (True), OpenNETCF.Net.ConnectionMode.Asynchronous)
                            Dim iClock1 As Long = DateTime.Now.Ticks
                            While conn = False
                                ' conn never changes inside the loop, so the call blocks until
                                ' 200,000,000 ticks (20 seconds at 100 ns per tick) have passed
                                ' while the asynchronous Connect proceeds.
                                If DateTime.Now.Ticks - iClock1 >= 200000000 Then
                                    Exit While
                                End If
                            End While
                        Else
                            'Desconnectem
                            ConnMgr.RequestDisconnect()
                        End If
                    End If
                Next
            Catch exc As SystemException

                MessageBox.Show(" err 700 " & exc.Message)

            End Try
        End If
    End Sub
End Class
