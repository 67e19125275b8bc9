<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HistorialMaq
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
        Me.GridHistorial = New System.Windows.Forms.DataGrid
        Me.EstilHistorial = New System.Windows.Forms.DataGridTableStyle
        Me.ColData = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ColTecnic = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ColAvis = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Veure = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label2.Location = New System.Drawing.Point(41, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 22)
        Me.Label2.Text = "Historial Màquina"
        '
        'GridHistorial
        '
        Me.GridHistorial.Location = New System.Drawing.Point(3, 28)
        Me.GridHistorial.Name = "GridHistorial"
        Me.GridHistorial.ReadOnly = True
        Me.GridHistorial.RowHeadersVisible = False
        Me.GridHistorial.Size = New System.Drawing.Size(234, 156)
        Me.GridHistorial.TabIndex = 1
        Me.GridHistorial.TableStyles.Add(Me.EstilHistorial)
        '
        'EstilHistorial
        '
        Me.EstilHistorial.GridColumnStyles.Add(Me.ColData)
        Me.EstilHistorial.GridColumnStyles.Add(Me.ColTecnic)
        Me.EstilHistorial.GridColumnStyles.Add(Me.ColAvis)
        Me.EstilHistorial.MappingName = "HistorialMaquina"
        '
        'ColData
        '
        Me.ColData.Format = "d"
        Me.ColData.HeaderText = "Data"
        Me.ColData.MappingName = "data"
        Me.ColData.Width = 68
        '
        'ColTecnic
        '
        Me.ColTecnic.HeaderText = "Tècnic"
        Me.ColTecnic.MappingName = "tecnic"
        Me.ColTecnic.Width = 70
        '
        'ColAvis
        '
        Me.ColAvis.HeaderText = "Avís"
        Me.ColAvis.MappingName = "avis"
        Me.ColAvis.Width = 70
        '
        'Veure
        '
        Me.Veure.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Veure.Location = New System.Drawing.Point(81, 189)
        Me.Veure.Name = "Veure"
        Me.Veure.Size = New System.Drawing.Size(72, 21)
        Me.Veure.TabIndex = 2
        Me.Veure.Text = "Veure"
        '
        'HistorialMaq
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 214)
        Me.Controls.Add(Me.Veure)
        Me.Controls.Add(Me.GridHistorial)
        Me.Controls.Add(Me.Label2)
        Me.MinimizeBox = False
        Me.Name = "HistorialMaq"
        Me.Text = "PDASync - Historial"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridHistorial As System.Windows.Forms.DataGrid
    Friend WithEvents EstilHistorial As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents ColData As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ColTecnic As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ColAvis As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Veure As System.Windows.Forms.Button
End Class
