<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipRuta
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipRuta))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim IdtipRutaLabel As System.Windows.Forms.Label
        Me.PCBDDataSet = New ZenroRix.PCBDDataSet()
        Me.TIPRUTABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TIPRUTATableAdapter = New ZenroRix.PCBDDataSetTableAdapters.TIPRUTATableAdapter()
        Me.TIPRUTABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TIPRUTABindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TIPRUTADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdtipRutaTextBox = New System.Windows.Forms.TextBox()
        IdtipRutaLabel = New System.Windows.Forms.Label()
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPRUTABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPRUTABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TIPRUTABindingNavigator.SuspendLayout()
        CType(Me.TIPRUTADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdtipRutaLabel
        '
        IdtipRutaLabel.AutoSize = True
        IdtipRutaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdtipRutaLabel.Location = New System.Drawing.Point(296, 87)
        IdtipRutaLabel.Name = "IdtipRutaLabel"
        IdtipRutaLabel.Size = New System.Drawing.Size(88, 18)
        IdtipRutaLabel.TabIndex = 2
        IdtipRutaLabel.Text = "Codi Ruta:"
        '
        'PCBDDataSet
        '
        Me.PCBDDataSet.DataSetName = "PCBDDataSet"
        Me.PCBDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TIPRUTABindingSource
        '
        Me.TIPRUTABindingSource.DataMember = "TIPRUTA"
        Me.TIPRUTABindingSource.DataSource = Me.PCBDDataSet
        '
        'TIPRUTATableAdapter
        '
        Me.TIPRUTATableAdapter.ClearBeforeFill = True
        '
        'TIPRUTABindingNavigator
        '
        Me.TIPRUTABindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TIPRUTABindingNavigator.BindingSource = Me.TIPRUTABindingSource
        Me.TIPRUTABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TIPRUTABindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TIPRUTABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TIPRUTABindingNavigatorSaveItem})
        Me.TIPRUTABindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TIPRUTABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TIPRUTABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TIPRUTABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TIPRUTABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TIPRUTABindingNavigator.Name = "TIPRUTABindingNavigator"
        Me.TIPRUTABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TIPRUTABindingNavigator.Size = New System.Drawing.Size(792, 25)
        Me.TIPRUTABindingNavigator.TabIndex = 0
        Me.TIPRUTABindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TIPRUTABindingNavigatorSaveItem
        '
        Me.TIPRUTABindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TIPRUTABindingNavigatorSaveItem.Image = CType(resources.GetObject("TIPRUTABindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TIPRUTABindingNavigatorSaveItem.Name = "TIPRUTABindingNavigatorSaveItem"
        Me.TIPRUTABindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TIPRUTABindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'TIPRUTADataGridView
        '
        Me.TIPRUTADataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TIPRUTADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.TIPRUTADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.TIPRUTADataGridView.DataSource = Me.TIPRUTABindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TIPRUTADataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.TIPRUTADataGridView.Location = New System.Drawing.Point(275, 144)
        Me.TIPRUTADataGridView.Name = "TIPRUTADataGridView"
        Me.TIPRUTADataGridView.Size = New System.Drawing.Size(243, 354)
        Me.TIPRUTADataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tipus Ruta"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'IdtipRutaTextBox
        '
        Me.IdtipRutaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TIPRUTABindingSource, "idtipRuta", True))
        Me.IdtipRutaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdtipRutaTextBox.Location = New System.Drawing.Point(388, 84)
        Me.IdtipRutaTextBox.Name = "IdtipRutaTextBox"
        Me.IdtipRutaTextBox.ReadOnly = True
        Me.IdtipRutaTextBox.Size = New System.Drawing.Size(100, 24)
        Me.IdtipRutaTextBox.TabIndex = 3
        '
        'TipRuta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 574)
        Me.Controls.Add(IdtipRutaLabel)
        Me.Controls.Add(Me.IdtipRutaTextBox)
        Me.Controls.Add(Me.TIPRUTADataGridView)
        Me.Controls.Add(Me.TIPRUTABindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TipRuta"
        Me.Text = "Tipus de Ruta"
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPRUTABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPRUTABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TIPRUTABindingNavigator.ResumeLayout(False)
        Me.TIPRUTABindingNavigator.PerformLayout()
        CType(Me.TIPRUTADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCBDDataSet As ZenroRix.PCBDDataSet
    Friend WithEvents TIPRUTABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TIPRUTATableAdapter As ZenroRix.PCBDDataSetTableAdapters.TIPRUTATableAdapter
    Friend WithEvents TIPRUTABindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TIPRUTABindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TIPRUTADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdtipRutaTextBox As System.Windows.Forms.TextBox
End Class
