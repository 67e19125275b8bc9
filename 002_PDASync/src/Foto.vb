' Lets the user take a still photo with the device camera, preview it, store it as JPEG in the
' LINIARUTA row matched by idRuta and idvisita, or delete it. CarregaFoto must be called first,
' because it sets the row keys and the parent screen that saving, deleting and closing rely on,
' and then shows the form. The flags fetfoto and fotofi track whether a captured photo is unsaved
' and whether a photo is stored. On close they decide whether to offer a save and what is reported
' to the parent through exfoto.
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Reflection
Imports System.Reflection.Assembly
Imports Microsoft.WindowsMobile.Forms
Imports System.Drawing.Imaging

Public Class Foto
    Dim pathfoto As String
    Dim idRuta As Integer
    Dim lRuta As Integer
    ''' <summary>
    ''' True from a successful capture until the photo is saved or deleted; closing uses it to offer
    ''' a save.
    ''' </summary>
    Dim fetfoto As Boolean = False
    ''' <summary>
    ''' Tells the parent, on close, whether the row is left holding a photo.
    ''' </summary>
    Dim fotofi As Boolean = False
    Dim PantPare As liniaRuta
    ''' <summary>
    ''' Foto_Closing calls Me.Close itself, so this flag makes the nested closing pass return at
    ''' once.
    ''' </summary>
    Dim tancant As Boolean = False

    Private Sub FerFoto1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FerFoto1.Click
        CanviIcoCamera()
        Refresh()
        FesFoto()
    End Sub

    Private Sub FesFoto()
        Dim dialog As New CameraCaptureDialog
        dialog.Title = "Capturar Foto"
        dialog.InitialDirectory = "\My Documents"
        dialog.DefaultFileName = "imatge.jpg"
        dialog.Mode = CameraCaptureMode.Still
        dialog.Resolution = New Size(160, 120)
        dialog.StillQuality = CameraCaptureStillQuality.High
        Try
            Cursor.Current = Cursors.Default
            If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                pathfoto = dialog.FileName
                If pathfoto <> String.Empty Then
                    ' The file is copied into memory and the Bitmap is built from that copy rather
                    ' than from the file path.
                    Dim fs As New FileStream(pathfoto, FileMode.Open, FileAccess.Read)
                    ' The array bound is the last index, so a 5000-byte file gives indices 0 to
                    ' 4999.
                    Dim dades(CInt(fs.Length) - 1) As Byte
                    fs.Read(dades, 0, dades.Length)
                    fs.Close()
                    Imatge.Image = New Bitmap(New MemoryStream(dades))
                    Acceptar.Enabled = True
                    fetfoto = True
                End If
            End If
            ' The camera icon is switched back whether or not a photo was taken.
            FerFoto2.Visible = False
            FerFoto1.Visible = True
            dialog.Dispose()
        Catch ex As Exception
            MsgBox("Error al fer foto:" & ex.Message, MsgBoxStyle.Critical, "Foto")
        End Try
    End Sub

    Private Sub CanviIcoCamera()
        FerFoto1.Visible = False
        FerFoto2.Visible = True
    End Sub

    Private Sub Acceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Acceptar.Click
        GravarFoto(True)
    End Sub

    ''' <summary>
    ''' Re-encodes whatever image is shown, not the captured file, so a photo loaded from the
    ''' database is saved again as JPEG; mostrainfo only controls the confirmation message.
    ''' </summary>
    Private Sub GravarFoto(ByVal mostrainfo As Boolean)
        Dim strmStoredImage As New MemoryStream
        Imatge.Image.Save(strmStoredImage, ImageFormat.Jpeg)
        Dim bytes As Byte() = strmStoredImage.ToArray()
        Dim sqlString As String = "UPDATE LINIARUTA SET imatge = @imatge WHERE (idRuta = @idRuta) AND (idvisita = @idvisita)"
        Dim cnn As SqlCeConnection = Nothing
        Try
            ' The database file BD.sdf is expected in the directory of the executing assembly.
            cnn = New SqlCeConnection("Data Source =" & Path.GetDirectoryName(Assembly.GetExecutingAssembly.GetName.CodeBase) & "\BD.sdf;")
            Dim cmd As SqlCeCommand
            cnn.Open()
            cmd = New SqlCeCommand(sqlString, cnn)
            cmd.Parameters.Add("@imatge", Data.SqlDbType.Image, bytes.Length)
            cmd.Parameters("@imatge").Value = bytes
            cmd.Parameters.Add("@idRuta", Data.SqlDbType.Int).Value = idRuta
            cmd.Parameters.Add("@idvisita", Data.SqlDbType.Int).Value = lRuta
            cmd.ExecuteNonQuery()
            cnn.Close()
            ' Clearing cnn on success keeps the Finally block from closing it a second time.
            cnn = Nothing
            If mostrainfo = True Then
                MsgBox("Imatge gravada", MsgBoxStyle.Information, "Imatge")
            End If
            ' After a save, Accept stays off until a new capture, and deleting becomes available.
            habgravar(False)
            habesb(True)
            fetfoto = False
            fotofi = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cnn IsNot Nothing Then cnn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' hihafoto decides whether an existing photo is loaded and whether delete starts enabled;
    ''' Accept always starts disabled.
    ''' </summary>
    Public Sub CarregaFoto(ByVal hihafoto As Boolean, ByVal idR As Integer, ByVal lr As Integer, ByRef pare As liniaRuta)
        idRuta = idR
        lRuta = lr
        PantPare = pare
        habgravar(False)
        If hihafoto = True Then
            habesb(True)
            ' An existing photo is read back from the database row for this stop.
            Dim fila As BDDataSet.LINIARUTARow = New BDDataSetTableAdapters.LINIARUTATableAdapter().RetornaLiniaR(lRuta, idRuta)(0)
            ' A null image column leaves the preview empty, but fotofi is still set to True.
            If Not fila.IsimatgeNull Then
                Imatge.Image = New Bitmap(New MemoryStream(fila.imatge))
            End If
            fotofi = True
        Else
            habesb(False)
        End If
        Me.Show()
    End Sub

    Private Sub habgravar(ByVal hab As Boolean)
        Acceptar.Enabled = hab
    End Sub

    Private Sub habesb(ByVal hab As Boolean)
        Cancel.Enabled = hab
    End Sub

    ''' <summary>
    ''' Deletes by writing Nothing to the row's image through the table adapter, then clears both
    ''' flags so the parent is told no photo remains.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Dim td As New BDDataSetTableAdapters.LINIARUTATableAdapter
        Try
            td.ActualitzaImatge(Nothing, idRuta, lRuta)
            Imatge.Image = Nothing
            habesb(False)
            MsgBox("Imatge Esborrada")
            fetfoto = False
            fotofi = False
        Catch ex As Exception
            MsgBox("Error al borrar la imatge", MsgBoxStyle.Critical, "Imatge")
        End Try
    End Sub

    Private Sub Foto_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If tancant Then Return
        tancant = True
        ' Only an unsaved capture prompts; answering Yes saves without the confirmation message.
        If fetfoto = True Then
            If MsgBox("No s'ha guardat la foto, vols guardar-la?", MsgBoxStyle.YesNo, "Foto") = MsgBoxResult.Yes Then
                GravarFoto(False)
            End If
        End If
        PantPare.exfoto(fotofi)
        Me.Close()
    End Sub
End Class
