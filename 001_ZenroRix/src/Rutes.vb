Imports System.Data.SqlServerCe
Public Class Rutes

    Private Sub Rutes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RUTATableAdapter.Fill(Me.PCBDDataSet.RUTA)
        ComboTecnic()
        ' Runs after ComboTecnic, because selecting a technician by value needs the combo's list
        ' loaded first.
        CarregaDades()

    End Sub
    Private Sub CarregaLinRuta()
        Try
            Me.LINIARUTATableAdapter.SelectLR(Me.PCBDDataSet.LINIARUTA, CInt(IdRutaTextBox.Text))

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ComboTecnic()

        ' create an adapter to get our data 
        Dim tecAdapter As New PCBDDataSetTableAdapters.TECNICTableAdapter


        ' create a new dataTable 
        Dim TecnicTable As New PCBDDataSet.TECNICDataTable

        Try
            'populate the TecnicTable with Data from the Tecnic table 
            TecnicTable = tecAdapter.GetData()

            'Combine the Nom and idTecnic into a new column titled "combo" 
            TecnicTable.Columns.Add("combo", GetType(System.String), "idTecnic+'- '+nom+' '+cognoms")

            ' Tell the Combobox the column the display values will come from 
            ComboTec.DisplayMember = "combo"

            ' Tell the Combobox the column the value members will come from 
            ComboTec.ValueMember = "idTecnic"

            ComboTec.DataSource = TecnicTable
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub CarregaDades()

        Dim ARutaAdapter As New PCBDDataSetTableAdapters.RUTATableAdapter
        Dim ARutaDataTable As New PCBDDataSet.RUTADataTable
        Try
            If IdRutaTextBox.Text <> "" Then
                Dim idRu As Integer = CInt(IdRutaTextBox.Text)

                ARutaDataTable = ARutaAdapter.Selecciona(idRu)
                ' An empty result (a new route, not saved yet) makes this index throw; the empty
                ' catch then leaves the technician chosen for it in place.
                If ARutaDataTable(0).IsidTecnicNull Then
                    ' Twice: the first clearing moves the combo's list to its first row, which
                    ' selects that technician again.
                    ComboTec.SelectedIndex = -1
                    ComboTec.SelectedIndex = -1
                Else
                    ComboTec.SelectedValue = ARutaDataTable(0).idTecnic
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub RUTADataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RUTADataGridView.SelectionChanged
        CarregaDades()


    End Sub

    Private Sub GuardaRuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardaRuta.Click

        ' Pushes pending control edits into the binding before EndEdit commits the row.
        Me.Validate()
        Me.RUTABindingSource.EndEdit()
        Me.RUTATableAdapter.Update(Me.PCBDDataSet.RUTA)
        ' The combo is not bound to the route row, so the technician is saved in a separate call
        ' keyed by the displayed route id.
        Me.RUTATableAdapter.UpdateTecnic(CType(ComboTec.SelectedValue, Nullable(Of Integer)), CType(IdRutaTextBox.Text, Integer))

    End Sub

    Private Sub LiniaRuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiniaRuta.Click
        Dim Lin As New LiniaRuta
        Lin.CarregaInicial(CInt(IdRutaTextBox.Text))
        Lin.Show()
    End Sub

End Class
