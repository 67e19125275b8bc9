''' <summary>
''' The routes of the PDA's technician (PARAMETRES key 2) and the lines of the chosen route; a
''' chosen line opens in liniaRuta.
''' </summary>
Public Class Ruta

    Const Tecnic As Integer = 2
    Dim dtLinies As BDDataSet.RetornaLRDataTable

    ''' <summary>
    ''' Loads the technician's routes (the first one's lines follow) and shows the form.
    ''' </summary>
    Public Sub ObreForm()
        Dim taParams As New BDDataSetTableAdapters.PARAMETRESTableAdapter
        Dim taRuta As New BDDataSetTableAdapters.GeneralRutaTableAdapter
        Dim dtRuta As BDDataSet.GeneralRutaDataTable

        Try
            Dim idTecnic As Integer = CInt(taParams.RetornParam(Tecnic)(0).valor)
            dtRuta = taRuta.GeneralRuta(idTecnic)
            If dtRuta.Count > 0 Then
                NomTecnic.Text = dtRuta(0).nom & " " & dtRuta(0).cognoms
            End If
            ' e.g. idRuta 3 on 15/12/2025 gives "3- 15/12/2025"
            dtRuta.Columns.Add("combo", GetType(String))
            For Each rw As BDDataSet.GeneralRutaRow In dtRuta
                rw("combo") = rw.idRuta & "- " & rw.data.ToShortDateString()
            Next

            LRutes.DisplayMember = "combo"
            LRutes.ValueMember = "idRuta"
            ' Binding the list selects the first route, whose lines load through SelectedIndexChanged.
            LRutes.DataSource = dtRuta
        Catch ex As Exception
            MsgBox("Error al Llegir les dades RUTA a la BDD: " + ex.Message)
        End Try
        Me.Show()
    End Sub

    Private Sub LRutes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LRutes.SelectedIndexChanged
        Call CarregaLinies()
    End Sub

    Private Sub CarregaLinies()
        Dim taLinies As New BDDataSetTableAdapters.RetornaLRTableAdapter

        Try
            dtLinies = taLinies.RetornaLR(LRutes.SelectedValue)
            dtLinies.Columns.Add("Client", GetType(String), "Nom+' '+Cognoms")
            GridLinies.DataSource = dtLinies
        Catch ex As Exception
            MsgBox("Error al Llegir les dades LINIARUTA a la BDD: " + ex.Message)
        End Try
    End Sub

    Private Sub Obrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Obrir.Click
        Dim linia As liniaRuta
        Dim rw As BDDataSet.RetornaLRRow

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Try
            rw = dtLinies(GridLinies.CurrentRowIndex)
            linia = New liniaRuta
            linia.gravaidR(LRutes.SelectedValue)
            linia.CarregarDades(rw.idClient, rw.idMaquina, CInt(rw.H))
            linia.Show()
        Catch ex As Exception
            MsgBox("Error al Llegir les dades LINIARUTA a la BDD: " + ex.Message)
        End Try
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

End Class
