' Stand-in for the device's mail program \Windows\tmail.exe.
' Started as "tmail.exe mailto:<address>", it shows the address it was asked to write to.
Imports System.Windows.Forms

Module tmail

    Sub Main(ByVal args As String())
        Dim adresa As String = String.Join(" ", args)
        If adresa.StartsWith("mailto:") Then
            adresa = adresa.Substring("mailto:".Length)
        End If
        MessageBox.Show("Nou missatge per a: " & adresa, "tmail")
    End Sub

End Module
