Imports System.Reflection

''' <summary>
''' Closes the message boxes that the code under test opens (they would block the test), giving
''' each the answer chosen, and keeps their texts.
''' </summary>
Public Class MsgBoxCloser
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly resposta As DialogResult
    Private WithEvents rellotge As New Timer With {.Interval = 100}

    Public Sub New(Optional resposta As DialogResult = DialogResult.OK)
        Me.resposta = resposta
        rellotge.Start()
    End Sub

    Private Sub rellotge_Tick(sender As Object, e As EventArgs) Handles rellotge.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim camp = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Texts.Add(CStr(camp.GetValue(f)))
                f.DialogResult = resposta
                f.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        rellotge.Stop()
        rellotge.Dispose()
    End Sub
End Class
