' Main form that starts the program and serves as its menu: each menu item opens another form, and
' the menu item MSortir closes it.
Imports System
Imports System.Resources

Public Class Principal

    Public Shared Sub Main()
        ' Application.Run returns once this form closes, so closing it ends the program.
        Application.Run(My.Forms.Principal)
    End Sub

    Private Sub MSortir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSortir.Click
        Me.Close()
    End Sub


#Region "Codi dels Forms que criden"

    Private Form_Ruta As Ruta
    Private Form_Sync As Sync
    Private Form_Aut As Autenticar

    Private Sub MRuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MRuta.Click
        ' The wait cursor stays up while Ruta is built and ObreForm runs.
        Cursor.Current = Cursors.WaitCursor
        Form_Ruta = New Ruta
        Form_Ruta.ObreForm()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub MSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSync.Click
        ' A new Sync is created on every click, and only the latest is kept in the field.
        Form_Sync = New Sync
        Form_Sync.Show()
    End Sub

    Private Sub MConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MConfig.Click
        Form_Aut = New Autenticar
        Form_Aut.Show()
    End Sub

#End Region
End Class
