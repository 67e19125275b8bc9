' Shows one machine-history row and, if it has an image, saves the bytes to a fixed JPEG file.
' Clicking the photo control reads that file back into a bitmap for liniaHistorialFoto, so
' CarregaDades must run first.
Imports System.IO
Public Class liniaHistorial

    Public Sub CarregaDades(ByVal DSHisMaq As BDDataSet.HistorialMaquinaDataTable, ByVal liniaH As Integer)
        Try
            ' An out-of-range liniaH reaches the Catch, which reports the error and closes the
            ' form.
            Dim registre As BDDataSet.HistorialMaquinaRow = DSHisMaq.Item(liniaH)
            data.Text = registre.data
            tecnic.Text = registre.nom & " " & registre.cognoms
            avis.Text = registre.avis
            intervencio.Text = registre.comentari
            If registre.IsimatgeNull Then
                Foto.Visible = False
            Else
                Foto.Text = "Veure Foto"
                Me.GravaImatge(registre.imatge)
            End If
        Catch ex As Exception
            MsgBox("Error al mostrar - no intervenció", MsgBoxStyle.Critical, "Historial")
            Me.Close()
        End Try
    End Sub

    Private Sub GravaImatge(ByVal imatge As Byte())
        ' FileMode.Create overwrites the previous image, so the file holds the latest loaded row
        ' that had one.
        Dim fs As New FileStream("\My Documents\imatge.jpg", FileMode.Create, FileAccess.Write)
        fs.Write(imatge, 0, imatge.Length)
        fs.Close()
    End Sub

    Private Sub Foto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Foto.Click
        Dim vFoto As New liniaHistorialFoto
        Dim fs As New FileStream("\My Documents\imatge.jpg", FileMode.Open, FileAccess.Read)
        ' VB array bounds are inclusive, hence the length minus one.
        Dim dades(CInt(fs.Length) - 1) As Byte
        fs.Read(dades, 0, dades.Length)
        fs.Close()
        Dim root As Bitmap = New Bitmap(New MemoryStream(dades))
        vFoto.CarregaFoto(root)
        vFoto.Show()
    End Sub
End Class
