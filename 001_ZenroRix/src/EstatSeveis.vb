''' <summary>
''' Fills the dataset's SERVEIS table when the form loads, and writes edited rows back through the
''' table adapter when the navigator's save button is clicked.
''' </summary>
Public Class EstatSeveis

    Private Sub SERVEISBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SERVEISBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Pending control and row edits are committed first; otherwise Update would not send the
        ' row still being edited.
        Me.SERVEISBindingSource.EndEdit()
        Me.SERVEISTableAdapter.Update(Me.PCBDDataSet.SERVEIS)

    End Sub

    Private Sub EstatSeveis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.SERVEISTableAdapter.Fill(Me.PCBDDataSet.SERVEIS)

    End Sub
End Class
