''' <summary>
''' Displays a bitmap passed in through CarregaFoto; the back button just closes the form.
''' </summary>
Public Class liniaHistorialFoto

    Public Sub CarregaFoto(ByVal foto As Bitmap)
        Me.Imatge.Image = CType(foto, Image)
    End Sub

    Private Sub Enrera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Enrera.Click
        Me.Close()
    End Sub
End Class
