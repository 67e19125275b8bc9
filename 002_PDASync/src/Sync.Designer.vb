<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sync
    Inherits System.Windows.Forms.Form

    'Form remplaza a Dispose para limpiar la lista de componentes.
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.SyncL = New System.Windows.Forms.Button
        Me.SyncR = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label2.Location = New System.Drawing.Point(62, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 22)
        Me.Label2.Text = "Sincronitzar"
        '
        'SyncL
        '
        Me.SyncL.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SyncL.Location = New System.Drawing.Point(59, 54)
        Me.SyncL.Name = "SyncL"
        Me.SyncL.Size = New System.Drawing.Size(123, 20)
        Me.SyncL.TabIndex = 1
        Me.SyncL.Text = "Sync Local"
        '
        'SyncR
        '
        Me.SyncR.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.SyncR.Location = New System.Drawing.Point(59, 83)
        Me.SyncR.Name = "SyncR"
        Me.SyncR.Size = New System.Drawing.Size(123, 20)
        Me.SyncR.TabIndex = 2
        Me.SyncR.Text = "Sync Remot"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(38, 132)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(164, 15)
        '
        'Sync
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 214)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.SyncR)
        Me.Controls.Add(Me.SyncL)
        Me.Controls.Add(Me.Label2)
        Me.MinimizeBox = False
        Me.Name = "Sync"
        Me.Text = "PDASync - Sincronitzar"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SyncL As System.Windows.Forms.Button
    Friend WithEvents SyncR As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
