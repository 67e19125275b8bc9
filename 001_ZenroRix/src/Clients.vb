''' <summary>
''' Loads the CLIENT table into the dataset when the form opens, and saves edited rows back through
''' the table adapter on save.
''' </summary>
Public Class Clients

    Private Sub CLIENTBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLIENTBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit, so Update includes it.
        Me.CLIENTBindingSource.EndEdit()
        Me.CLIENTTableAdapter.Update(Me.PCBDDataSet.CLIENT)

    End Sub

    Private Sub Clients_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CLIENTTableAdapter.Fill(Me.PCBDDataSet.CLIENT)

    End Sub
End Class
