''' <summary>
''' Asks for the PDA's password (PARAMETRES key 1, set from ZenroRix) before opening Config.
''' Before the first sync there is no local password, so Config opens straight away.
''' </summary>
Public Class Autenticar

    Const Pass As Integer = 1

    Private Sub Autenticar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim taParams As New BDDataSetTableAdapters.PARAMETRESTableAdapter

        Try
            'Sense BD local o sense contrasenya encara no s'ha fet el sync inicial
            If taParams.RetornParam(Pass).Count = 0 Then
                ObreConfig()
            End If
        Catch ex As Exception
            ObreConfig()
        End Try
    End Sub

    Private Sub Acceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Acceptar.Click
        Dim taParams As New BDDataSetTableAdapters.PARAMETRESTableAdapter

        Try
            If TextPass.Text = taParams.RetornParam(Pass)(0).valor Then
                ObreConfig()
            Else
                MsgBox("Contrasenya incorrecta", MsgBoxStyle.Critical, "Autenticar")
                TextPass.Text = ""
            End If
        Catch ex As Exception
            MsgBox("Error al Llegir la contrasenya a la BDD: " + ex.Message)
        End Try
    End Sub

    Private Sub ObreConfig()
        Dim varConfig As New Config
        varConfig.Show()
        Me.Close()
    End Sub

End Class
