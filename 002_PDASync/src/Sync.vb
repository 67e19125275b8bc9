Imports System.IO
Imports System.Data.SqlServerCe

''' <summary>
''' Sends the local interventions (LINIARUTA) to the server and pulls the route data again.
''' PARAMETRES stays as Config left it: it holds the PDA's technician (key 2).
''' </summary>
Partial Public Class Sync
    Dim rdaOleDbConnectString As String
    Dim UrlInternet As String
    Dim UrlInternetRemot As String
    Dim LocalConnectString As String = "Data Source=\Archivos de Programa\PDASync\BD.sdf"
    Dim FitxConfig As String = "\Archivos de Programa\PDASync\Config.txt"

    'Taules que es tornen a baixar; LINIARUTA amb seguiment per a poder-la pujar
    Dim Taules() As String = {"RUTA", "LINIARUTA", "CLIENT", "MAQUINA", "INSTALADOR", "OPERARI", "TIPRUTA", "CONTRACTE", "TECNIC"}

    'gestor de connexio (wifi o internet per a desconnectar)
    Dim ConnMgr As New OpenNETCF.Net.ConnectionManager()
    Dim DIF As OpenNETCF.Net.DestinationInfoCollection

    Private Sub Sync_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'llegir web service link
        Call LlegirConfig()
    End Sub

    Private Sub SyncL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncL.Click
        Call Sincronitzar(UrlInternet)
        Me.Show()
    End Sub

    Private Sub SyncR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncR.Click
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Call openConnection(True, "Internet")
        Call Sincronitzar(UrlInternetRemot)
        Call openConnection(False, "Internet")
        Me.Show()
    End Sub

    Private Sub Sincronitzar(ByVal Url As String)
        ' One step for the push and one for each table pulled.
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = Taules.Length + 2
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

            'Pujar les intervencions si LINIARUTA ja s'havia baixat
            If ExisteixTaula("LINIARUTA") Then
                rda.Push("LINIARUTA", rdaOleDbConnectString, RdaBatchOption.BatchingOn)
            End If
            Call SumaProgress()

            'Esborrar i tornar a baixar les taules
            For Each taula As String In Taules
                If ExisteixTaula(taula) Then
                    Call EsborraTaula(taula)
                End If
                If taula = "LINIARUTA" Then
                    rda.Pull(taula, "SELECT * FROM " & taula, rdaOleDbConnectString, RdaTrackOption.TrackingOn)
                Else
                    rda.Pull(taula, "SELECT * FROM " & taula, rdaOleDbConnectString, RdaTrackOption.TrackingOff)
                End If
                Call SumaProgress()
            Next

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

    ''' <summary>
    ''' A query on a table that is not in the local database fails.
    ''' </summary>
    Private Function ExisteixTaula(ByVal taula As String) As Boolean
        Dim existeix As Boolean = False

        Using conn As New SqlCeConnection(LocalConnectString)
            conn.Open()
            Try
                Dim cmd As New SqlCeCommand("SELECT COUNT(*) FROM " & taula, conn)
                cmd.ExecuteNonQuery()
                existeix = True
            Catch ex As SqlCeException
            End Try
        End Using

        Return existeix
    End Function

    Private Sub EsborraTaula(ByVal taula As String)
        Using conn As New SqlCeConnection(LocalConnectString)
            conn.Open()
            Dim cmd As New SqlCeCommand("DROP TABLE " & taula, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function ComprovaLink(ByVal url As String) As Boolean
        Dim rda As SqlCeRemoteDataAccess = Nothing
        Dim valorguay As Boolean = False

        Try
            'Comprova link
            rda = GetRDAObject(url)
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

        rda.InternetLogin = String.Empty
        rda.InternetPassword = String.Empty
        rda.InternetUrl = UrlInternet
        rda.LocalConnectionString = LocalConnectString

        Return rda

    End Function

    Private Sub LlegirConfig()
        'Es verifica si el fitxer de configuració existeix, i s'obre.
        If File.Exists(FitxConfig) Then
            Dim llegidor As New StreamReader(FitxConfig, System.Text.Encoding.Default, True)

            rdaOleDbConnectString = llegidor.ReadLine
            UrlInternet = llegidor.ReadLine
            UrlInternetRemot = llegidor.ReadLine
            llegidor.Close()
        Else
            MsgBox("El Fitxer de Configuració no Existeix!", MsgBoxStyle.Critical, "Error Critic")
        End If
    End Sub

    Public Sub openConnection(ByVal connect As Boolean, ByVal connectDesc As String)
        Dim conDest As OpenNETCF.Net.DestinationInfo
        DIF = ConnMgr.EnumDestinations()

        Dim conn As Boolean = False

        If ConnMgr.Status.ToString() <> "Connected" OrElse Not connect Then
            Try
                For Each conDest In DIF
                    If Trim(LCase(conDest.Description)) = Trim(LCase(connectDesc)) Then

                        If connect = True Then
                            'Forcem a que es connecti
                            ConnMgr.Connect(conDest.Guid, (True), OpenNETCF.Net.ConnectionMode.Asynchronous)
                            Dim iClock1 As Long = DateTime.Now.Ticks
                            While conn = False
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
