''' <summary>
''' Windows Forms screen for editing the visit lines of one route. CarregaInicial must run first: it
''' sets the route key, fills the grid and builds the client and machine combos. After that,
''' selecting a grid row reloads that visit's client and machine into the combos, and choosing a
''' client limits the machine combo to that client's machines. Saving inserts or updates the row for
''' the route and visit id, then calls CarregaInicial again to reload.
''' </summary>
Public Class LiniaRuta

    ''' <summary>
    ''' Route key shared by every method; only CarregaInicial sets it, so saving or loading before
    ''' that call works with zero.
    ''' </summary>
    Dim idRuta As Integer

    Private Sub LINIARUTABindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LINIARUTABindingNavigatorSaveItem.Click

        Dim dt As New PCBDDataSet.LINIARUTADataTable
        Dim da As New ZenroRix.PCBDDataSetTableAdapters.LINIARUTATableAdapter

        ' Looking up the route and visit id decides between insert and update; CInt throws on
        ' empty or non-numeric visit text, and nothing here catches it.
        dt = da.Selecciona(idRuta, CInt(Me.IdVisitaTextBox.Text))

        If dt.Count = 0 Then
            'Inserta nou registre, clau no existeix
            LINIARUTATableAdapter.Insert(idRuta, CInt(IdVisitaTextBox.Text), _
                ComboCli.SelectedValue, ComboMaq.SelectedValue, AvisTextBox.Text, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                CDate(Me.DatavisTextBox.Text), Me.AvisatpRadioButton.Checked, Nothing)
        Else
            'Actualista registre, ja existeix
            LINIARUTATableAdapter.Actualitza(idRuta, CInt(IdVisitaTextBox.Text), _
                ComboCli.SelectedValue, ComboMaq.SelectedValue, AvisTextBox.Text, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                CDate(Me.DatavisTextBox.Text), Me.AvisatpRadioButton.Checked, Nothing)
        End If
        ' Reload what is stored: the added row has no idRuta, so the next "Agregar nuevo" could not
        ' commit it; the reload also numbers the next new visit after the stored ones.
        CarregaInicial(idRuta)
    End Sub

    ''' <summary>
    ''' Entry point for the form; the save handler also calls it with the same key to refresh.
    ''' </summary>
    Public Sub CarregaInicial(ByVal idRutaN As Integer)

        idRuta = idRutaN

        Try

            LINIARUTATableAdapter.SelectLR(Me.PCBDDataSet.LINIARUTA, idRuta)

            Me.TextidRuta.Text = idRuta


            ' Passing zero for both ids takes the branch that loads every client and machine.
            fescombos(0, 0)

            ' Replaces the full machine list just bound with only the selected client's machines.
            FesComboMaq()

            'Mostra al panels primer registre o posiciona sobre el primer
            CarregaDades()


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CarregaDades()

        Dim da As New ZenroRix.PCBDDataSetTableAdapters.LINIARUTATableAdapter
        Dim dt As New PCBDDataSet.LINIARUTADataTable
        Dim idVisita As Integer

        ' Applies the same rule as AvisatpRadioButton_CheckedChanged, so a loaded row without the
        ' notice flag shows the client option.
        If Not Me.AvisatpRadioButton.Checked Then
            Me.RadioCli.Checked = True
        End If

        Try
            ' With no visit id (for example an empty grid), the lookup is skipped and the combos
            ' keep their current selection.
            If Not Me.IdVisitaTextBox.Text = "" Then
                idVisita = CInt(Me.IdVisitaTextBox.Text)
                dt = da.Selecciona(idRuta, CInt(Me.IdVisitaTextBox.Text))
                If dt.Count > 0 Then
                    ' Changing the client raises SelectedIndexChanged, which rebuilds the machine
                    ' list before the next line, so the stored machine must be among that client's
                    ' machines to be selected.
                    Me.ComboCli.SelectedValue = dt.Item(0).idClient
                    Me.ComboMaq.SelectedValue = dt.Item(0).idMaquina
                End If
            End If


        Catch ex As Exception
            MsgBox("Error al carregar la visita: " + ex.Message)
        End Try
    End Sub

    Private Sub fescombos(ByVal idCli As Integer, ByVal idMaq As Integer)

        Dim daM As New ZenroRix.PCBDDataSetTableAdapters.MAQUINATableAdapter
        Dim daC As New ZenroRix.PCBDDataSetTableAdapters.CLIENTTableAdapter

        Dim dtM As New PCBDDataSet.MAQUINADataTable
        Dim dtC As New PCBDDataSet.CLIENTDataTable


        ' Zero for both ids means all rows; otherwise one client and one machine by id.
        If (idCli = 0 And idMaq = 0) Then
            dtM = daM.GetData
            dtC = daC.GetData
        Else
            dtM = daM.Selecciona(idMaq)
            dtC = daC.Selecciona(idCli)
        End If

        ' Expression columns build the display text, e.g. machine id 12 shows as "12- " followed
        ' by its model.
        dtC.Columns.Add("combo", GetType(System.String), "idClient+'- '+nom+' '+cognoms")
        dtM.Columns.Add("combo", GetType(System.String), "idMaquina+'- '+model")

        Try
            ' Display and value members are set before DataSource so the binding uses them
            ' immediately.
            Me.ComboCli.DisplayMember = "combo"
            Me.ComboCli.ValueMember = "idClient"
            Me.ComboCli.DataSource = dtC

            Me.ComboMaq.DisplayMember = "combo"
            Me.ComboMaq.ValueMember = "idMaquina"
            Me.ComboMaq.DataSource = dtM


        Catch ex As Exception
            MsgBox("Error al fer comboboxs: " + ex.Message)
        End Try
    End Sub

    Private Sub LINIARUTADataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LINIARUTADataGridView.SelectionChanged
        ' Every grid selection change reloads the combos from the stored row.
        CarregaDades()
    End Sub

    Private Sub ComboCli_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCli.SelectedIndexChanged
        FesComboMaq()
    End Sub

    Private Sub FesComboMaq()
        Dim daM As New ZenroRix.PCBDDataSetTableAdapters.MAQUINATableAdapter
        Dim dtM As New PCBDDataSet.MAQUINADataTable

        dtM = daM.SelectClient(ComboCli.SelectedValue)

        dtM.Columns.Add("combo", GetType(System.String), "idMaquina+'- '+model")

        Try

            Me.ComboMaq.DisplayMember = "combo"
            Me.ComboMaq.ValueMember = "idMaquina"
            Me.ComboMaq.DataSource = dtM

        Catch ex As Exception
            MsgBox("Error al fer combobox maquina: " + ex.Message)
        End Try
    End Sub

    Private Sub AvisatpRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvisatpRadioButton.CheckedChanged
        ' Keeps one of the two options on: clearing the notice option turns the client option on.
        If Not AvisatpRadioButton.Checked Then
            RadioCli.Checked = True
        End If
    End Sub
End Class
