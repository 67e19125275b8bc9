''' <summary>
''' Fills the TIPRUTA table on load and, on save, pushes the bound edits back through the table
''' adapter.
''' </summary>
Public Class TipRuta

    Private Sub TIPRUTABindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TIPRUTABindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the pending row edit first, or Update would miss it.
        Me.TIPRUTABindingSource.EndEdit()
        Me.TIPRUTATableAdapter.Update(Me.PCBDDataSet.TIPRUTA)

    End Sub

    Private Sub TipRuta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TIPRUTATableAdapter.Fill(Me.PCBDDataSet.TIPRUTA)

    End Sub
End Class
