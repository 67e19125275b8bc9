''' <summary>
''' Form that fills the CONTRACTE table on load and saves edited rows back through the table
''' adapter.
''' </summary>
Public Class Contractes

    Private Sub CONTRACTEBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CONTRACTEBindingNavigatorSaveItem.Click
        Validate()
        ' Committing the pending edit first ensures Update includes the current row's changes.
        Me.CONTRACTEBindingSource.EndEdit()
        Me.CONTRACTETableAdapter.Update(Me.PCBDDataSet.CONTRACTE)

    End Sub

    Private Sub Contractes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CONTRACTETableAdapter.Fill(Me.PCBDDataSet.CONTRACTE)

    End Sub

End Class
