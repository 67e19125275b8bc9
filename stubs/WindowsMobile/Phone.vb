' Stand-in for Microsoft.WindowsMobile.Telephony's phone of the device.
' This machine makes no calls: Talk shows the number it would dial.
Imports System.Windows.Forms

Namespace Microsoft.WindowsMobile.Telephony

    Public Class Phone

        Public Sub Talk(ByVal number As String)
            MessageBox.Show("Trucant al " & number, "Telèfon")
        End Sub

    End Class

End Namespace
