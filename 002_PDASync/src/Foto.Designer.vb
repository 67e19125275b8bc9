<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Foto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Foto))
        Me.Imatge = New System.Windows.Forms.PictureBox
        Me.FerFoto2 = New System.Windows.Forms.PictureBox
        Me.FerFoto1 = New System.Windows.Forms.PictureBox
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Acceptar = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Imatge
        '
        Me.Imatge.Location = New System.Drawing.Point(110, 14)
        Me.Imatge.Name = "Imatge"
        Me.Imatge.Size = New System.Drawing.Size(120, 160)
        '
        'FerFoto2
        '
        Me.FerFoto2.Image = CType(resources.GetObject("FerFoto2.Image"), System.Drawing.Image)
        Me.FerFoto2.Location = New System.Drawing.Point(40, 52)
        Me.FerFoto2.Name = "FerFoto2"
        Me.FerFoto2.Size = New System.Drawing.Size(30, 31)
        Me.FerFoto2.Visible = False
        '
        'FerFoto1
        '
        Me.FerFoto1.Image = CType(resources.GetObject("FerFoto1.Image"), System.Drawing.Image)
        Me.FerFoto1.Location = New System.Drawing.Point(40, 52)
        Me.FerFoto1.Name = "FerFoto1"
        Me.FerFoto1.Size = New System.Drawing.Size(30, 31)
        '
        'Acceptar
        '
        Me.Acceptar.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Acceptar.Location = New System.Drawing.Point(25, 104)
        Me.Acceptar.Name = "Acceptar"
        Me.Acceptar.Size = New System.Drawing.Size(62, 20)
        Me.Acceptar.TabIndex = 3
        Me.Acceptar.Text = "Gravar"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(31, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.Text = "Fer Foto"
        '
        'Cancel
        '
        Me.Cancel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel.Location = New System.Drawing.Point(25, 137)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(62, 20)
        Me.Cancel.TabIndex = 7
        Me.Cancel.Text = "Esborrar"
        '
        'Foto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 188)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Acceptar)
        Me.Controls.Add(Me.FerFoto1)
        Me.Controls.Add(Me.FerFoto2)
        Me.Controls.Add(Me.Imatge)
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "Foto"
        Me.Text = "PDASync - Foto"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Imatge As System.Windows.Forms.PictureBox
    Friend WithEvents FerFoto2 As System.Windows.Forms.PictureBox
    Friend WithEvents FerFoto1 As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Acceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cancel As System.Windows.Forms.Button
End Class
