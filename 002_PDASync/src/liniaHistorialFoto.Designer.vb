<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class liniaHistorialFoto
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Imatge = New System.Windows.Forms.PictureBox
        Me.Enrera = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Imatge
        '
        Me.Imatge.Location = New System.Drawing.Point(60, 16)
        Me.Imatge.Name = "Imatge"
        Me.Imatge.Size = New System.Drawing.Size(120, 160)
        '
        'Enrera
        '
        Me.Enrera.Location = New System.Drawing.Point(84, 185)
        Me.Enrera.Name = "Enrera"
        Me.Enrera.Size = New System.Drawing.Size(69, 18)
        Me.Enrera.TabIndex = 2
        Me.Enrera.Text = "Enrera"
        '
        'liniaHistorialFoto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 214)
        Me.Controls.Add(Me.Enrera)
        Me.Controls.Add(Me.Imatge)
        Me.MinimizeBox = False
        Me.Name = "liniaHistorialFoto"
        Me.Text = "PDASync - Historial - Foto"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Imatge As System.Windows.Forms.PictureBox
    Friend WithEvents Enrera As System.Windows.Forms.Button
End Class
