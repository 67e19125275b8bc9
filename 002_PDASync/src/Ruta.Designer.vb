<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ruta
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.NomTecnic = New System.Windows.Forms.Label
        Me.LRutes = New System.Windows.Forms.ComboBox
        Me.GridLinies = New System.Windows.Forms.DataGrid
        Me.EstilLinies = New System.Windows.Forms.DataGridTableStyle
        Me.ColVisita = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ColClient = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ColModel = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ColAcabat = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Obrir = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 18)
        Me.Label1.Text = "Tècnic:"
        '
        'NomTecnic
        '
        Me.NomTecnic.Location = New System.Drawing.Point(59, 4)
        Me.NomTecnic.Name = "NomTecnic"
        Me.NomTecnic.Size = New System.Drawing.Size(178, 18)
        '
        'LRutes
        '
        Me.LRutes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LRutes.Location = New System.Drawing.Point(3, 25)
        Me.LRutes.Name = "LRutes"
        Me.LRutes.Size = New System.Drawing.Size(234, 22)
        Me.LRutes.TabIndex = 1
        '
        'GridLinies
        '
        Me.GridLinies.Location = New System.Drawing.Point(3, 52)
        Me.GridLinies.Name = "GridLinies"
        Me.GridLinies.ReadOnly = True
        Me.GridLinies.RowHeadersVisible = False
        Me.GridLinies.Size = New System.Drawing.Size(234, 132)
        Me.GridLinies.TabIndex = 2
        Me.GridLinies.TableStyles.Add(Me.EstilLinies)
        '
        'EstilLinies
        '
        Me.EstilLinies.GridColumnStyles.Add(Me.ColVisita)
        Me.EstilLinies.GridColumnStyles.Add(Me.ColClient)
        Me.EstilLinies.GridColumnStyles.Add(Me.ColModel)
        Me.EstilLinies.GridColumnStyles.Add(Me.ColAcabat)
        Me.EstilLinies.MappingName = "RetornaLR"
        '
        'ColVisita
        '
        Me.ColVisita.HeaderText = "Visita"
        Me.ColVisita.MappingName = "H"
        Me.ColVisita.Width = 35
        '
        'ColClient
        '
        Me.ColClient.HeaderText = "Client"
        Me.ColClient.MappingName = "Client"
        Me.ColClient.Width = 75
        '
        'ColModel
        '
        Me.ColModel.HeaderText = "Màquina"
        Me.ColModel.MappingName = "Model"
        Me.ColModel.Width = 55
        '
        'ColAcabat
        '
        Me.ColAcabat.HeaderText = "Fet"
        Me.ColAcabat.MappingName = "acabat"
        Me.ColAcabat.NullText = ""
        Me.ColAcabat.Width = 30
        '
        'Obrir
        '
        Me.Obrir.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Obrir.Location = New System.Drawing.Point(81, 189)
        Me.Obrir.Name = "Obrir"
        Me.Obrir.Size = New System.Drawing.Size(72, 21)
        Me.Obrir.TabIndex = 3
        Me.Obrir.Text = "Obrir"
        '
        'Ruta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 214)
        Me.Controls.Add(Me.Obrir)
        Me.Controls.Add(Me.GridLinies)
        Me.Controls.Add(Me.LRutes)
        Me.Controls.Add(Me.NomTecnic)
        Me.Controls.Add(Me.Label1)
        Me.MinimizeBox = False
        Me.Name = "Ruta"
        Me.Text = "PDASync - Ruta"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NomTecnic As System.Windows.Forms.Label
    Friend WithEvents LRutes As System.Windows.Forms.ComboBox
    Friend WithEvents GridLinies As System.Windows.Forms.DataGrid
    Friend WithEvents EstilLinies As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents ColVisita As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ColClient As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ColModel As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ColAcabat As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Obrir As System.Windows.Forms.Button
End Class

