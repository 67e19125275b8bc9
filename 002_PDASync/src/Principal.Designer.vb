<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private mainMenu1 As System.Windows.Forms.MainMenu

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MMenu = New System.Windows.Forms.MenuItem
        Me.MRuta = New System.Windows.Forms.MenuItem
        Me.MSync = New System.Windows.Forms.MenuItem
        Me.MConfig = New System.Windows.Forms.MenuItem
        Me.MSortir = New System.Windows.Forms.MenuItem
        Me.LogoInicial = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MMenu)
        Me.mainMenu1.MenuItems.Add(Me.MConfig)
        Me.mainMenu1.MenuItems.Add(Me.MSortir)
        '
        'MMenu
        '
        Me.MMenu.MenuItems.Add(Me.MRuta)
        Me.MMenu.MenuItems.Add(Me.MSync)
        Me.MMenu.Text = "Menu"
        '
        'MRuta
        '
        Me.MRuta.Text = "Ruta"
        '
        'MSync
        '
        Me.MSync.Text = "Sync"
        '
        'MConfig
        '
        Me.MConfig.Text = "Config"
        '
        'MSortir
        '
        Me.MSortir.Text = "Sortir"
        '
        'LogoInicial
        '
        Me.LogoInicial.Image = CType(resources.GetObject("LogoInicial.Image"), System.Drawing.Image)
        Me.LogoInicial.Location = New System.Drawing.Point(49, 50)
        Me.LogoInicial.Name = "LogoInicial"
        Me.LogoInicial.Size = New System.Drawing.Size(35, 35)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(99, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 31)
        Me.Label1.Text = "PDASync"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(49, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 20)
        Me.Label2.Text = "PFC - Eng. Informàtica"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(62, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Marc Ferrer Soler"
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 188)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LogoInicial)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "Principal"
        Me.Text = "PDASync - Principal"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MMenu As System.Windows.Forms.MenuItem
    Friend WithEvents MConfig As System.Windows.Forms.MenuItem
    Friend WithEvents MSortir As System.Windows.Forms.MenuItem
    Friend WithEvents LogoInicial As System.Windows.Forms.PictureBox
    Friend WithEvents MRuta As System.Windows.Forms.MenuItem
    Friend WithEvents MSync As System.Windows.Forms.MenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
