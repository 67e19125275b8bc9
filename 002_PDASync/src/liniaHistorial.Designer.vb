<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class liniaHistorial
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
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.avis = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Foto = New System.Windows.Forms.Button
        Me.intervencio = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.data = New System.Windows.Forms.Label
        Me.tecnic = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel3.Controls.Add(Me.avis)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Location = New System.Drawing.Point(3, 37)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(234, 86)
        '
        'avis
        '
        Me.avis.Location = New System.Drawing.Point(3, 18)
        Me.avis.Name = "avis"
        Me.avis.Size = New System.Drawing.Size(228, 66)
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(3, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 17)
        Me.Label14.Text = "AVÍS"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGreen
        Me.Panel1.Controls.Add(Me.Foto)
        Me.Panel1.Controls.Add(Me.intervencio)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(3, 125)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(234, 86)
        '
        'Foto
        '
        Me.Foto.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular)
        Me.Foto.Location = New System.Drawing.Point(144, 4)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(85, 16)
        Me.Foto.TabIndex = 14
        '
        'intervencio
        '
        Me.intervencio.Location = New System.Drawing.Point(3, 19)
        Me.intervencio.Name = "intervencio"
        Me.intervencio.Size = New System.Drawing.Size(228, 66)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 18)
        Me.Label1.Text = "INTERVENCIÓ"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(144, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 20)
        Me.Label2.Text = "Tècnic:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(37, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 20)
        Me.Label3.Text = "Data:"
        '
        'data
        '
        Me.data.Location = New System.Drawing.Point(18, 16)
        Me.data.Name = "data"
        Me.data.Size = New System.Drawing.Size(71, 19)
        Me.data.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tecnic
        '
        Me.tecnic.Location = New System.Drawing.Point(108, 16)
        Me.tecnic.Name = "tecnic"
        Me.tecnic.Size = New System.Drawing.Size(129, 19)
        Me.tecnic.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'liniaHistorial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 214)
        Me.Controls.Add(Me.tecnic)
        Me.Controls.Add(Me.data)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.MinimizeBox = False
        Me.Name = "liniaHistorial"
        Me.Text = "PDASync - Historial"
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents avis As System.Windows.Forms.Label
    Friend WithEvents intervencio As System.Windows.Forms.Label
    Friend WithEvents data As System.Windows.Forms.Label
    Friend WithEvents tecnic As System.Windows.Forms.Label
    Friend WithEvents Foto As System.Windows.Forms.Button
End Class
