''' <summary>
''' Loads TECNIC rows into the dataset when the form loads and writes bound edits back to the
''' database on save.
''' </summary>
Public Class Tecnics
  
    Private Sub TECNICBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TECNICBindingNavigatorSaveItem.Click
        ' Pending edits must be committed first, or Update misses them.
        Me.Validate()
        Me.TECNICBindingSource.EndEdit()
        Me.TECNICTableAdapter.Update(Me.PCBDDataSet.TECNIC)

    End Sub

    Private Sub Tecnics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TECNICTableAdapter.Fill(Me.PCBDDataSet.TECNIC)

    End Sub
End Class
