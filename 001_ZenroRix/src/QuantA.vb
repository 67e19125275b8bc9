Public Class QuantA

    Private Sub QuantA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LabelNom.Text = My.Application.Info.Title
        Me.LabelVersio.Text = "Versió " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
