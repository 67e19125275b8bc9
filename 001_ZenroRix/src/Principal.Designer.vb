<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ParàmetresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TecnicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContractesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipRutesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstatServeisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PDAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GestióToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MàquinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RutesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LlistatRutaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinestresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuantAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManualDUsuariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ParàmetresToolStripMenuItem, Me.GestióToolStripMenuItem, Me.FinestresToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.MdiWindowListItem = Me.FinestresToolStripMenuItem
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ParàmetresToolStripMenuItem
        '
        Me.ParàmetresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstToolStripMenuItem, Me.TecnicsToolStripMenuItem, Me.ToolStripSeparator3, Me.ContractesToolStripMenuItem, Me.TipRutesToolStripMenuItem, Me.EstatServeisToolStripMenuItem, Me.ToolStripSeparator5, Me.PDAToolStripMenuItem})
        Me.ParàmetresToolStripMenuItem.Name = "ParàmetresToolStripMenuItem"
        Me.ParàmetresToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.ParàmetresToolStripMenuItem.Text = "Paràmetres"
        '
        'InstToolStripMenuItem
        '
        Me.InstToolStripMenuItem.Name = "InstToolStripMenuItem"
        Me.InstToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.InstToolStripMenuItem.Text = "Instal·ladors"
        '
        'TecnicsToolStripMenuItem
        '
        Me.TecnicsToolStripMenuItem.Name = "TecnicsToolStripMenuItem"
        Me.TecnicsToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.TecnicsToolStripMenuItem.Text = "Tecnics"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(145, 6)
        '
        'ContractesToolStripMenuItem
        '
        Me.ContractesToolStripMenuItem.Name = "ContractesToolStripMenuItem"
        Me.ContractesToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ContractesToolStripMenuItem.Text = "Contractes"
        '
        'TipRutesToolStripMenuItem
        '
        Me.TipRutesToolStripMenuItem.Name = "TipRutesToolStripMenuItem"
        Me.TipRutesToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.TipRutesToolStripMenuItem.Text = "Tipus Ruta"
        '
        'EstatServeisToolStripMenuItem
        '
        Me.EstatServeisToolStripMenuItem.Name = "EstatServeisToolStripMenuItem"
        Me.EstatServeisToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.EstatServeisToolStripMenuItem.Text = "Estat Serveis"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(145, 6)
        '
        'PDAToolStripMenuItem
        '
        Me.PDAToolStripMenuItem.Name = "PDAToolStripMenuItem"
        Me.PDAToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PDAToolStripMenuItem.Text = "PDA"
        '
        'GestióToolStripMenuItem
        '
        Me.GestióToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientsToolStripMenuItem, Me.MàquinesToolStripMenuItem, Me.ToolStripSeparator1, Me.RutesToolStripMenuItem, Me.ToolStripSeparator2, Me.LlistatRutaToolStripMenuItem})
        Me.GestióToolStripMenuItem.Name = "GestióToolStripMenuItem"
        Me.GestióToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.GestióToolStripMenuItem.Text = "Gestió"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'MàquinesToolStripMenuItem
        '
        Me.MàquinesToolStripMenuItem.Name = "MàquinesToolStripMenuItem"
        Me.MàquinesToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.MàquinesToolStripMenuItem.Text = "Màquines"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(141, 6)
        '
        'RutesToolStripMenuItem
        '
        Me.RutesToolStripMenuItem.Name = "RutesToolStripMenuItem"
        Me.RutesToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.RutesToolStripMenuItem.Text = "Rutes"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(141, 6)
        '
        'LlistatRutaToolStripMenuItem
        '
        Me.LlistatRutaToolStripMenuItem.Name = "LlistatRutaToolStripMenuItem"
        Me.LlistatRutaToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.LlistatRutaToolStripMenuItem.Text = "Llistat Rutes"
        '
        'FinestresToolStripMenuItem
        '
        Me.FinestresToolStripMenuItem.Name = "FinestresToolStripMenuItem"
        Me.FinestresToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.FinestresToolStripMenuItem.Text = "Finestres"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualDUsuariToolStripMenuItem, Me.ToolStripSeparator4, Me.QuantAToolStripMenuItem})
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.AjudaToolStripMenuItem.Text = "Ajuda"
        '
        'QuantAToolStripMenuItem
        '
        Me.QuantAToolStripMenuItem.Name = "QuantAToolStripMenuItem"
        Me.QuantAToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.QuantAToolStripMenuItem.Text = "Quant a..."
        '
        'ManualDUsuariToolStripMenuItem
        '
        Me.ManualDUsuariToolStripMenuItem.Name = "ManualDUsuariToolStripMenuItem"
        Me.ManualDUsuariToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ManualDUsuariToolStripMenuItem.Text = "Manual d'Usuari"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(157, 6)
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZenroRix - Instal·lacions"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ParàmetresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GestióToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TecnicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContractesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TipRutesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstatServeisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RutesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LlistatRutaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuantAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinestresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MàquinesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PDAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ManualDUsuariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

End Class
