''' <summary>
''' The visits a machine has had (date, technician, notice); a chosen one opens in
''' liniaHistorial.
''' </summary>
Public Class HistorialMaq

    Dim dtHistorial As BDDataSet.HistorialMaquinaDataTable

    Public Sub DibuixaGrid(ByVal idMaquina As Integer)
        Dim taHistorial As New BDDataSetTableAdapters.HistorialMaquinaTableAdapter

        Try
            dtHistorial = taHistorial.HistorialMaquina(idMaquina)
            dtHistorial.Columns.Add("tecnic", GetType(String), "nom+' '+cognoms")
            GridHistorial.DataSource = dtHistorial
        Catch ex As Exception
            MsgBox("Error al Llegir l'historial a la BDD: " + ex.Message)
        End Try
    End Sub

    Private Sub Veure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Veure.Click
        Dim linia As New liniaHistorial
        ' Shown first: CarregaDades closes the form itself when the row cannot be shown.
        linia.Show()
        linia.CarregaDades(dtHistorial, GridHistorial.CurrentRowIndex)
    End Sub

End Class
