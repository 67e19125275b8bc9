<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EstatSeveis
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EstatSeveis))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim IdServeiLabel As System.Windows.Forms.Label
        Me.PCBDDataSet = New ZenroRix.PCBDDataSet
        Me.SERVEISBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SERVEISTableAdapter = New ZenroRix.PCBDDataSetTableAdapters.SERVEISTableAdapter
        Me.SERVEISBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SERVEISBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.SERVEISDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdServeiTextBox = New System.Windows.Forms.TextBox
        IdServeiLabel = New System.Windows.Forms.Label
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SERVEISBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SERVEISBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SERVEISBindingNavigator.SuspendLayout()
        CType(Me.SERVEISDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdServeiLabel
        '
        IdServeiLabel.AutoSize = True
        IdServeiLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdServeiLabel.Location = New System.Drawing.Point(295, 91)
        IdServeiLabel.Name = "IdServeiLabel"
        IdServeiLabel.Size = New System.Drawing.Size(93, 16)
        IdServeiLabel.TabIndex = 2
        IdServeiLabel.Text = "Codi Servei:"
        '
        'PCBDDataSet
        '
        Me.PCBDDataSet.DataSetName = "PCBDDataSet"
        Me.PCBDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SERVEISBindingSource
        '
        Me.SERVEISBindingSource.DataMember = "SERVEIS"
        Me.SERVEISBindingSource.DataSource = Me.PCBDDataSet
        '
        'SERVEISTableAdapter
        '
        Me.SERVEISTableAdapter.ClearBeforeFill = True
        '
        'SERVEISBindingNavigator
        '
        Me.SERVEISBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SERVEISBindingNavigator.BindingSource = Me.SERVEISBindingSource
        Me.SERVEISBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SERVEISBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SERVEISBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SERVEISBindingNavigatorSaveItem})
        Me.SERVEISBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SERVEISBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SERVEISBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SERVEISBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SERVEISBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SERVEISBindingNavigator.Name = "SERVEISBindingNavigator"
        Me.SERVEISBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SERVEISBindingNavigator.Size = New System.Drawing.Size(792, 25)
        Me.SERVEISBindingNavigator.TabIndex = 0
        Me.SERVEISBindingNavigator.Text = "BindingNavigator1"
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
        'SERVEISBindingNavigatorSaveItem
        '
        Me.SERVEISBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SERVEISBindingNavigatorSaveItem.Image = CType(resources.GetObject("SERVEISBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SERVEISBindingNavigatorSaveItem.Name = "SERVEISBindingNavigatorSaveItem"
        Me.SERVEISBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.SERVEISBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'SERVEISDataGridView
        '
        Me.SERVEISDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SERVEISDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SERVEISDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.SERVEISDataGridView.DataSource = Me.SERVEISBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SERVEISDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.SERVEISDataGridView.Location = New System.Drawing.Point(275, 137)
        Me.SERVEISDataGridView.Name = "SERVEISDataGridView"
        Me.SERVEISDataGridView.Size = New System.Drawing.Size(243, 382)
        Me.SERVEISDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "valor"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Estat Servei"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'IdServeiTextBox
        '
        Me.IdServeiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SERVEISBindingSource, "idServei", True))
        Me.IdServeiTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdServeiTextBox.Location = New System.Drawing.Point(390, 88)
        Me.IdServeiTextBox.Name = "IdServeiTextBox"
        Me.IdServeiTextBox.ReadOnly = True
        Me.IdServeiTextBox.Size = New System.Drawing.Size(100, 22)
        Me.IdServeiTextBox.TabIndex = 3
        '
        'EstatSeveis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(IdServeiLabel)
        Me.Controls.Add(Me.IdServeiTextBox)
        Me.Controls.Add(Me.SERVEISDataGridView)
        Me.Controls.Add(Me.SERVEISBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EstatSeveis"
        Me.Text = "Estat de Seveis"
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SERVEISBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SERVEISBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SERVEISBindingNavigator.ResumeLayout(False)
        Me.SERVEISBindingNavigator.PerformLayout()
        CType(Me.SERVEISDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCBDDataSet As ZenroRix.PCBDDataSet
    Friend WithEvents SERVEISBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SERVEISTableAdapter As ZenroRix.PCBDDataSetTableAdapters.SERVEISTableAdapter
    Friend WithEvents SERVEISBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SERVEISBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SERVEISDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdServeiTextBox As System.Windows.Forms.TextBox
End Class
