<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tecnics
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
        Dim IdTecnicLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim CognomsLabel As System.Windows.Forms.Label
        Dim AdrecaLabel As System.Windows.Forms.Label
        Dim LocalitatLabel As System.Windows.Forms.Label
        Dim TelffLabel As System.Windows.Forms.Label
        Dim TelfpLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Tecnics))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PCBDDataSet = New ZenroRix.PCBDDataSet
        Me.TECNICBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TECNICTableAdapter = New ZenroRix.PCBDDataSetTableAdapters.TECNICTableAdapter
        Me.TECNICBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TECNICBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IdTecnicTextBox = New System.Windows.Forms.TextBox
        Me.NomTextBox = New System.Windows.Forms.TextBox
        Me.CognomsTextBox = New System.Windows.Forms.TextBox
        Me.AdrecaTextBox = New System.Windows.Forms.TextBox
        Me.LocalitatTextBox = New System.Windows.Forms.TextBox
        Me.TelffTextBox = New System.Windows.Forms.TextBox
        Me.TelfpTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TECNICDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        IdTecnicLabel = New System.Windows.Forms.Label
        NomLabel = New System.Windows.Forms.Label
        CognomsLabel = New System.Windows.Forms.Label
        AdrecaLabel = New System.Windows.Forms.Label
        LocalitatLabel = New System.Windows.Forms.Label
        TelffLabel = New System.Windows.Forms.Label
        TelfpLabel = New System.Windows.Forms.Label
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TECNICBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TECNICBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TECNICBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TECNICDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdTecnicLabel
        '
        IdTecnicLabel.AutoSize = True
        IdTecnicLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdTecnicLabel.Location = New System.Drawing.Point(292, 42)
        IdTecnicLabel.Name = "IdTecnicLabel"
        IdTecnicLabel.Size = New System.Drawing.Size(95, 16)
        IdTecnicLabel.TabIndex = 1
        IdTecnicLabel.Text = "Codi Tecnic:"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel.Location = New System.Drawing.Point(91, 27)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(40, 16)
        NomLabel.TabIndex = 3
        NomLabel.Text = "Nom:"
        '
        'CognomsLabel
        '
        CognomsLabel.AutoSize = True
        CognomsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CognomsLabel.Location = New System.Drawing.Point(316, 27)
        CognomsLabel.Name = "CognomsLabel"
        CognomsLabel.Size = New System.Drawing.Size(69, 16)
        CognomsLabel.TabIndex = 5
        CognomsLabel.Text = "Cognoms:"
        '
        'AdrecaLabel
        '
        AdrecaLabel.AutoSize = True
        AdrecaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdrecaLabel.Location = New System.Drawing.Point(76, 72)
        AdrecaLabel.Name = "AdrecaLabel"
        AdrecaLabel.Size = New System.Drawing.Size(55, 16)
        AdrecaLabel.TabIndex = 7
        AdrecaLabel.Text = "Adreça:"
        '
        'LocalitatLabel
        '
        LocalitatLabel.AutoSize = True
        LocalitatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocalitatLabel.Location = New System.Drawing.Point(65, 114)
        LocalitatLabel.Name = "LocalitatLabel"
        LocalitatLabel.Size = New System.Drawing.Size(61, 16)
        LocalitatLabel.TabIndex = 9
        LocalitatLabel.Text = "Localitat:"
        '
        'TelffLabel
        '
        TelffLabel.AutoSize = True
        TelffLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelffLabel.Location = New System.Drawing.Point(451, 115)
        TelffLabel.Name = "TelffLabel"
        TelffLabel.Size = New System.Drawing.Size(77, 16)
        TelffLabel.TabIndex = 11
        TelffLabel.Text = "Telèfon Fix:"
        '
        'TelfpLabel
        '
        TelfpLabel.AutoSize = True
        TelfpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelfpLabel.Location = New System.Drawing.Point(435, 75)
        TelfpLabel.Name = "TelfpLabel"
        TelfpLabel.Size = New System.Drawing.Size(93, 16)
        TelfpLabel.TabIndex = 13
        TelfpLabel.Text = "Telèfon Mòbil:"
        '
        'PCBDDataSet
        '
        Me.PCBDDataSet.DataSetName = "PCBDDataSet"
        Me.PCBDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TECNICBindingSource
        '
        Me.TECNICBindingSource.DataMember = "TECNIC"
        Me.TECNICBindingSource.DataSource = Me.PCBDDataSet
        '
        'TECNICTableAdapter
        '
        Me.TECNICTableAdapter.ClearBeforeFill = True
        '
        'TECNICBindingNavigator
        '
        Me.TECNICBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TECNICBindingNavigator.BindingSource = Me.TECNICBindingSource
        Me.TECNICBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TECNICBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TECNICBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TECNICBindingNavigatorSaveItem})
        Me.TECNICBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TECNICBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TECNICBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TECNICBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TECNICBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TECNICBindingNavigator.Name = "TECNICBindingNavigator"
        Me.TECNICBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TECNICBindingNavigator.Size = New System.Drawing.Size(792, 25)
        Me.TECNICBindingNavigator.TabIndex = 0
        Me.TECNICBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Afegir nou"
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
        Me.BindingNavigatorMoveFirstItem.Text = "Moure primer"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Moure anterior"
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
        Me.BindingNavigatorPositionItem.ToolTipText = "Posició actual"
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
        Me.BindingNavigatorMoveNextItem.Text = "Moure següent"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Moure últim"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TECNICBindingNavigatorSaveItem
        '
        Me.TECNICBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TECNICBindingNavigatorSaveItem.Image = CType(resources.GetObject("TECNICBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TECNICBindingNavigatorSaveItem.Name = "TECNICBindingNavigatorSaveItem"
        Me.TECNICBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TECNICBindingNavigatorSaveItem.Text = "Salvar dades"
        '
        'IdTecnicTextBox
        '
        Me.IdTecnicTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TECNICBindingSource, "idTecnic", True))
        Me.IdTecnicTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdTecnicTextBox.Location = New System.Drawing.Point(400, 39)
        Me.IdTecnicTextBox.Name = "IdTecnicTextBox"
        Me.IdTecnicTextBox.ReadOnly = True
        Me.IdTecnicTextBox.Size = New System.Drawing.Size(100, 22)
        Me.IdTecnicTextBox.TabIndex = 15
        '
        'NomTextBox
        '
        Me.NomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TECNICBindingSource, "nom", True))
        Me.NomTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomTextBox.Location = New System.Drawing.Point(137, 24)
        Me.NomTextBox.Name = "NomTextBox"
        Me.NomTextBox.Size = New System.Drawing.Size(151, 22)
        Me.NomTextBox.TabIndex = 0
        '
        'CognomsTextBox
        '
        Me.CognomsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TECNICBindingSource, "cognoms", True))
        Me.CognomsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CognomsTextBox.Location = New System.Drawing.Point(396, 24)
        Me.CognomsTextBox.Name = "CognomsTextBox"
        Me.CognomsTextBox.Size = New System.Drawing.Size(238, 22)
        Me.CognomsTextBox.TabIndex = 1
        '
        'AdrecaTextBox
        '
        Me.AdrecaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TECNICBindingSource, "adreca", True))
        Me.AdrecaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdrecaTextBox.Location = New System.Drawing.Point(137, 69)
        Me.AdrecaTextBox.Name = "AdrecaTextBox"
        Me.AdrecaTextBox.Size = New System.Drawing.Size(151, 22)
        Me.AdrecaTextBox.TabIndex = 2
        '
        'LocalitatTextBox
        '
        Me.LocalitatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TECNICBindingSource, "localitat", True))
        Me.LocalitatTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalitatTextBox.Location = New System.Drawing.Point(137, 111)
        Me.LocalitatTextBox.Name = "LocalitatTextBox"
        Me.LocalitatTextBox.Size = New System.Drawing.Size(238, 22)
        Me.LocalitatTextBox.TabIndex = 3
        '
        'TelffTextBox
        '
        Me.TelffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TECNICBindingSource, "telff", True))
        Me.TelffTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelffTextBox.Location = New System.Drawing.Point(534, 112)
        Me.TelffTextBox.Name = "TelffTextBox"
        Me.TelffTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TelffTextBox.TabIndex = 5
        '
        'TelfpTextBox
        '
        Me.TelfpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TECNICBindingSource, "telfp", True))
        Me.TelfpTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelfpTextBox.Location = New System.Drawing.Point(534, 72)
        Me.TelfpTextBox.Name = "TelfpTextBox"
        Me.TelfpTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TelfpTextBox.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CognomsTextBox)
        Me.Panel1.Controls.Add(TelfpLabel)
        Me.Panel1.Controls.Add(Me.NomTextBox)
        Me.Panel1.Controls.Add(Me.TelfpTextBox)
        Me.Panel1.Controls.Add(NomLabel)
        Me.Panel1.Controls.Add(TelffLabel)
        Me.Panel1.Controls.Add(CognomsLabel)
        Me.Panel1.Controls.Add(Me.TelffTextBox)
        Me.Panel1.Controls.Add(Me.LocalitatTextBox)
        Me.Panel1.Controls.Add(LocalitatLabel)
        Me.Panel1.Controls.Add(Me.AdrecaTextBox)
        Me.Panel1.Controls.Add(AdrecaLabel)
        Me.Panel1.Location = New System.Drawing.Point(40, 77)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(713, 156)
        Me.Panel1.TabIndex = 1
        '
        'TECNICDataGridView
        '
        Me.TECNICDataGridView.AllowUserToAddRows = False
        Me.TECNICDataGridView.AllowUserToDeleteRows = False
        Me.TECNICDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TECNICDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TECNICDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.TECNICDataGridView.DataSource = Me.TECNICBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TECNICDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.TECNICDataGridView.Location = New System.Drawing.Point(40, 256)
        Me.TECNICDataGridView.Name = "TECNICDataGridView"
        Me.TECNICDataGridView.ReadOnly = True
        Me.TECNICDataGridView.Size = New System.Drawing.Size(713, 291)
        Me.TECNICDataGridView.TabIndex = 15
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cognoms"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cognoms"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "adreca"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adreça"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 150
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "localitat"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Localitat"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "telff"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Telèfon Fix"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "telfp"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Telèfon Mòbil"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Tecnics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.TECNICDataGridView)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(IdTecnicLabel)
        Me.Controls.Add(Me.IdTecnicTextBox)
        Me.Controls.Add(Me.TECNICBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Tecnics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tecnics"
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TECNICBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TECNICBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TECNICBindingNavigator.ResumeLayout(False)
        Me.TECNICBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TECNICDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCBDDataSet As ZenroRix.PCBDDataSet
    Friend WithEvents TECNICBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TECNICTableAdapter As ZenroRix.PCBDDataSetTableAdapters.TECNICTableAdapter
    Friend WithEvents TECNICBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TECNICBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdTecnicTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CognomsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdrecaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelfpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TECNICDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
