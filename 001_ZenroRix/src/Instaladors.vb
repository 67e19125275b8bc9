''' <summary>
''' Windows Form that loads the INSTALADOR table into a typed dataset, saves edits through the table
''' adapters, and refills the OPERARI grid with rows for the current INSTALADOR record whenever the
''' navigator position text changes.
''' </summary>
Public Class Instaladors

    Private Sub Instaladors_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.INSTALADORTableAdapter.Fill(Me.PCBDDataSet.INSTALADOR)

    End Sub

    Private Sub INSTALADORBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INSTALADORBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push pending control edits into the bound row first, so Update also
        ' writes the value still being edited.
        Me.Validate()
        Me.INSTALADORBindingSource.EndEdit()
        Me.INSTALADORTableAdapter.Update(Me.PCBDDataSet.INSTALADOR)

    End Sub

    Private Sub SalvarOperari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarOperari.Click
        Me.Validate()
        Me.OPERARIBindingSource.EndEdit()
        Me.OPERARITableAdapter.Update(Me.PCBDDataSet.OPERARI)
        ' Runs after the OPERARI update, passing both text box values as typed.
        OPERARITableAdapter.ActualitzaInstal(IdInstalTextBox.Text, IdOperariTextBox.Text)

    End Sub

    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        CarregaOperari()
    End Sub

    Private Sub CarregaOperari()
        Try
            ' A failed conversion of the position text throws, and the empty Catch leaves the grid
            ' as it was.
            If INSTALADORBindingNavigator.PositionItem.Text > 0 Then
                ' Reloads OPERARI using the idInstal of the current INSTALADOR row.
                OPERARITableAdapter.SelectOper(Me.PCBDDataSet.OPERARI, INSTALADORBindingSource.Current("idInstal"))
                OPERARIDataGridView.Refresh()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
