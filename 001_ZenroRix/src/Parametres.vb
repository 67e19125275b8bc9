''' <summary>
''' Shows and edits the stored settings, each kept as one row of the PARAMETRES table keyed by an
''' integer id constant. On load it fills each text box from the row with that box's id. On Salvar
''' click it writes each box back, inserting or updating the row for its id. Each handler creates a
''' fresh table adapter in taParam before using it.
''' </summary>
Public Class Parametres

#Region "Primera Configuracio Pocket"
    Private taParam As PCBDDataSetTableAdapters.PARAMETRESTableAdapter
    ''' <summary>
    ''' These constants are the row ids. Load and Salvar_Click must pair each text box with the same
    ''' constant, so a value saved from a box is read back into that same box.
    ''' </summary>
    Const Pass As Integer = 1
    Const IPLocal As Integer = 3
    Const PortLocal As Integer = 4
    Const IPRemot As Integer = 5
    Const PortRemot As Integer = 6
    Const GPRS As Integer = 7
    Const NomBD As Integer = 8
    Const UserBD As Integer = 9
    Const PassBD As Integer = 10

    Private Sub Salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Salvar.Click
        taParam = New PCBDDataSetTableAdapters.PARAMETRESTableAdapter

        ' Insert only when no row exists for the id, otherwise update it. Repeated saves therefore
        ' keep one row per id instead of adding another.
        If taParam.Consulta(Pass).Count = 0 Then
            taParam.Insert(Pass, TextPass.Text)
        Else
            taParam.Actualitza(Pass, TextPass.Text)
        End If

        If taParam.Consulta(IPLocal).Count = 0 Then
            taParam.Insert(IPLocal, TextSyncLocal.Text)
        Else
            taParam.Actualitza(IPLocal, TextSyncLocal.Text)
        End If

        If taParam.Consulta(PortLocal).Count = 0 Then
            taParam.Insert(PortLocal, Me.TextPortLocal.Text)
        Else
            taParam.Actualitza(PortLocal, Me.TextPortLocal.Text)
        End If

        If taParam.Consulta(IPRemot).Count = 0 Then
            taParam.Insert(IPRemot, Me.TextSyncRemot.Text)
        Else
            taParam.Actualitza(IPRemot, Me.TextSyncRemot.Text)
        End If

        If taParam.Consulta(PortRemot).Count = 0 Then
            taParam.Insert(PortRemot, Me.TextPortRemot.Text)
        Else
            taParam.Actualitza(PortRemot, Me.TextPortRemot.Text)
        End If

        If taParam.Consulta(GPRS).Count = 0 Then
            taParam.Insert(GPRS, Me.TextGPRS.Text)
        Else
            taParam.Actualitza(GPRS, Me.TextGPRS.Text)
        End If

        If taParam.Consulta(NomBD).Count = 0 Then
            taParam.Insert(NomBD, Me.BDNom.Text)
        Else
            taParam.Actualitza(NomBD, Me.BDNom.Text)
        End If

        If taParam.Consulta(UserBD).Count = 0 Then
            taParam.Insert(UserBD, Me.BDUsuari.Text)
        Else
            taParam.Actualitza(UserBD, Me.BDUsuari.Text)
        End If

        If taParam.Consulta(PassBD).Count = 0 Then
            taParam.Insert(PassBD, Me.BDPass.Text)
        Else
            taParam.Actualitza(PassBD, Me.BDPass.Text)
        End If

        ' Shown only after all nine ids are written. An exception from any adapter call above
        ' skips this message and leaves the later ids unwritten.
        MsgBox("Parametres Gravats!", MsgBoxStyle.Information, "Parametres")

    End Sub

    Private Sub Parametres_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        taParam = New PCBDDataSetTableAdapters.PARAMETRESTableAdapter
        Try

            ' Indexing (0) throws when Consulta finds no row for an id, for example before the
            ' first save. The empty Catch swallows it, so that box and every box after it keep
            ' their designer text.
            Me.TextPass.Text = taParam.Consulta(Pass)(0).valor
            Me.TextSyncLocal.Text = taParam.Consulta(IPLocal)(0).valor
            Me.TextPortLocal.Text = taParam.Consulta(PortLocal)(0).valor
            Me.TextSyncRemot.Text = taParam.Consulta(IPRemot)(0).valor
            Me.TextPortRemot.Text = taParam.Consulta(PortRemot)(0).valor
            Me.TextGPRS.Text = taParam.Consulta(GPRS)(0).valor

            Me.BDNom.Text = taParam.Consulta(NomBD)(0).valor
            Me.BDUsuari.Text = taParam.Consulta(UserBD)(0).valor
            Me.BDPass.Text = taParam.Consulta(PassBD)(0).valor

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
