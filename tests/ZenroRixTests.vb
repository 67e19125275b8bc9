Public Class ZenroRixTests

    <Fact>
    Public Sub QuantA_i_missatges()
        Using m As New MsgBoxCloser()
            MsgBox("Prova", MsgBoxStyle.Information, "Prova")
            Assert.Equal({"Prova"}, m.Texts)
        End Using
    End Sub
End Class
