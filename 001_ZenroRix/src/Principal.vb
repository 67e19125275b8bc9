''' <summary>
''' Main MDI window whose menu items each open one kind of child form through the shared generic
''' helper MostrarForm. Each click handler passes only a form type. The helper searches the
''' application's open forms and brings an existing instance forward, so at most one window of each
''' type is opened this way.
''' </summary>
Public Class Principal

    Private Sub TecnicsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TecnicsToolStripMenuItem.Click
        MostrarForm(Of Tecnics)()
    End Sub

    Private Sub InstToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InstToolStripMenuItem.Click
        MostrarForm(Of Instaladors)()
    End Sub

    Private Sub ContractesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ContractesToolStripMenuItem.Click
        MostrarForm(Of Contractes)()
    End Sub

    Private Sub TipRutesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TipRutesToolStripMenuItem.Click
        MostrarForm(Of TipRuta)()
    End Sub

    Private Sub EstatServeisToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EstatServeisToolStripMenuItem.Click
        MostrarForm(Of EstatSeveis)()
    End Sub

    Private Sub ClientsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ClientsToolStripMenuItem.Click
        MostrarForm(Of Clients)()
    End Sub

    Private Sub MàquinesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MàquinesToolStripMenuItem.Click
        MostrarForm(Of Maquines)()
    End Sub

    Private Sub RutesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RutesToolStripMenuItem.Click
        MostrarForm(Of Rutes)()
    End Sub

    Private Sub PDAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PDAToolStripMenuItem.Click
        MostrarForm(Of Parametres)()
    End Sub

    Private Sub LlistatRutaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LlistatRutaToolStripMenuItem.Click
        MostrarForm(Of LlistatRuta)()
    End Sub

    Private Sub QuantAToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuantAToolStripMenuItem.Click
        MostrarForm(Of QuantA)()
    End Sub

    ''' <summary>
    ''' T must be a Form with a parameterless constructor, so a new instance can be created when
    ''' none of that type is open.
    ''' </summary>
    Private Sub MostrarForm(Of T As {Form, New})()
        ' OpenForms lists every open form of the application, not only MDI children.
        For Each f As Form In My.Application.OpenForms
            ' TypeOf also matches subclasses of T.
            If TypeOf f Is T Then
                f.Activate()
                Return
            End If
        Next

        Dim ff = New T()
        ' Setting MdiParent before Show makes the form open inside this window.
        ff.MdiParent = Me
        ff.Show()

        ' The form is maximized only after Show, then activated so the new child fills the client
        ' area in front of the others.
        ff.WindowState = FormWindowState.Maximized
        ff.Activate()
    End Sub

End Class
