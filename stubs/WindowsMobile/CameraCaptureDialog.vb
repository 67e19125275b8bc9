' Stand-in for Microsoft.WindowsMobile.Forms' camera capture dialog of the device.
' This machine has no camera: the dialog lets the user pick an image file and returns its path.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.WindowsMobile.Forms

    Public Enum CameraCaptureMode
        Still
    End Enum

    Public Enum CameraCaptureStillQuality
        High
    End Enum

    Public Class CameraCaptureDialog
        Inherits Component

        Public Title As String
        Public InitialDirectory As String
        Public DefaultFileName As String
        Public Mode As CameraCaptureMode
        Public Resolution As Size
        Public StillQuality As CameraCaptureStillQuality
        Private _fileName As String = String.Empty

        Public ReadOnly Property FileName() As String
            Get
                Return _fileName
            End Get
        End Property

        Public Function ShowDialog() As DialogResult
            Dim tria As New OpenFileDialog
            tria.Title = Title
            ' The device writes its folders with \; the file dialog is given the folder with this
            ' machine's separator.
            tria.InitialDirectory = InitialDirectory.Replace("\"c, IO.Path.DirectorySeparatorChar)
            tria.FileName = DefaultFileName
            tria.Filter = "Imatges|*.jpg;*.jpeg;*.png;*.bmp;*.gif|Tots|*.*"
            Dim resultat As DialogResult = tria.ShowDialog()
            If resultat = DialogResult.OK Then
                _fileName = tria.FileName
            End If
            tria.Dispose()
            Return resultat
        End Function

    End Class

End Namespace
