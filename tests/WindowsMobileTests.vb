' Drives PDASync's device forms under desktop WinForms. The first test clicks liniaRuta's photo
' button and expects exactly one visible Foto form. The second loads one history row into
' liniaHistorial, checks its labels, checks the photo it writes to /My Documents, and checks the
' viewer that its Foto button opens.
Imports System.IO
Imports PDASync

Public Class WindowsMobileTests

    <Fact>
    Public Sub LiniaRuta_obre_Foto()
        ' liniaRuta opens with the device's connection manager and on-screen keyboard, and its
        ' Foto button, on the intervention tab, opens the photo form as the program does.
        Using linia As New liniaRuta
            linia.Show()
            ' Tab 3 is selected first so the Foto button sits on the shown page when it is
            ' clicked.
            CType(linia.Controls.Find("Pestanyes", True)(0), TabControl).SelectedIndex = 3
            CType(linia.Controls.Find("Foto", True)(0), Button).PerformClick()
            ' Single fails unless the click opened exactly one Foto form.
            Dim fotoForm = Application.OpenForms.OfType(Of Foto)().Single()
            Assert.True(fotoForm.Visible)
            ' The Foto form is not covered by the Using block, so it is closed here so it does not
            ' stay among Application.OpenForms.
            fotoForm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub LiniaHistorial_mostra_la_intervencio_i_la_seva_foto()
        Dim jpg As Byte()
        ' A real 4×3 JPEG is built so the stored bytes decode as an image, both on disk and in the
        ' viewer.
        Using imatge As New Bitmap(4, 3), ms As New MemoryStream
            imatge.Save(ms, Imaging.ImageFormat.Jpeg)
            jpg = ms.ToArray()
        End Using
        Dim taula As New BDDataSet.HistorialMaquinaDataTable
        taula.AddHistorialMaquinaRow("Joan", "Puig", New Date(2008, 5, 6), "Avaria", "Canvi de filtre", jpg)
        ' As the start script lays it out: /My Documents.
        Directory.CreateDirectory("/My Documents")

        Using m As New MsgBoxCloser(), historial As New liniaHistorial
            ' The row at index 0 is loaded before Show, so the labels are filled when the form
            ' first appears.
            historial.CarregaDades(taula, 0)
            historial.Show()
            ' No message box means the load, including writing the image file, raised no error the
            ' form reports.
            Assert.Empty(m.Texts)
            Assert.Equal("Joan Puig", historial.Controls.Find("tecnic", True)(0).Text)
            Assert.Equal("Canvi de filtre", historial.Controls.Find("intervencio", True)(0).Text)
            ' The form writes the photo's bytes unchanged, so the file must equal jpg byte for
            ' byte.
            Assert.Equal(jpg, File.ReadAllBytes("/My Documents/imatge.jpg"))

            CType(historial.Controls.Find("Foto", True)(0), Button).PerformClick()
            Dim vista = Application.OpenForms.OfType(Of liniaHistorialFoto)().Single()
            ' The viewer shows the same picture at its 4×3 size.
            Assert.Equal(New Size(4, 3), CType(vista.Controls.Find("Imatge", True)(0), PictureBox).Image.Size)
            vista.Close()
        End Using
    End Sub
End Class
