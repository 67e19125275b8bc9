<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Config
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
        Me.LListaUsers = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Gravar = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.SyncInicialL = New System.Windows.Forms.Button
        Me.SyncInicialR = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'LListaUsers
        '
        Me.LListaUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LListaUsers.Location = New System.Drawing.Point(12, 54)
        Me.LListaUsers.Name = "LListaUsers"
        Me.LListaUsers.Size = New System.Drawing.Size(216, 22)
        Me.LListaUsers.TabIndex = 3
        Me.LListaUsers.Text = "Usuari PDA"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 18)
        Me.Label1.Text = "Operari:"
        '
        'Gravar
        '
        Me.Gravar.Location = New System.Drawing.Point(81, 82)
        Me.Gravar.Name = "Gravar"
        Me.Gravar.Size = New System.Drawing.Size(72, 21)
        Me.Gravar.TabIndex = 5
        Me.Gravar.Text = "Gravar"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label2.Location = New System.Drawing.Point(72, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 22)
        Me.Label2.Text = "Paràmetres"
        '
        'SyncInicialL
        '
        Me.SyncInicialL.Location = New System.Drawing.Point(59, 132)
        Me.SyncInicialL.Name = "SyncInicialL"
        Me.SyncInicialL.Size = New System.Drawing.Size(123, 20)
        Me.SyncInicialL.TabIndex = 7
        Me.SyncInicialL.Text = "Sync Inicial Local"
        '
        'SyncInicialR
        '
        Me.SyncInicialR.Location = New System.Drawing.Point(59, 161)
        Me.SyncInicialR.Name = "SyncInicialR"
        Me.SyncInicialR.Size = New System.Drawing.Size(123, 20)
        Me.SyncInicialR.TabIndex = 8
        Me.SyncInicialR.Text = "Sync Inicial Remot"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(38, 190)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(164, 15)
        '
        'Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 214)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.SyncInicialR)
        Me.Controls.Add(Me.SyncInicialL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Gravar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LListaUsers)
        Me.MinimizeBox = False
        Me.Name = "Config"
        Me.Text = "PDASync - Configuració"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LListaUsers As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Gravar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SyncInicialL As System.Windows.Forms.Button
    Friend WithEvents SyncInicialR As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
