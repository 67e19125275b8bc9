<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maquines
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
        Me.components = New System.ComponentModel.Container()
        Dim IdMaquinaLabel As System.Windows.Forms.Label
        Dim ModelLabel As System.Windows.Forms.Label
        Dim AnyinstLabel As System.Windows.Forms.Label
        Dim DatamantLabel As System.Windows.Forms.Label
        Dim GarantiaLabel As System.Windows.Forms.Label
        Dim CincanysLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim NomLabel1 As System.Windows.Forms.Label
        Dim NomLabel2 As System.Windows.Forms.Label
        Dim NomLabel4 As System.Windows.Forms.Label
        Dim IdClientLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Maquines))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PCBDDataSet = New ZenroRix.PCBDDataSet()
        Me.MAQUINABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MAQUINATableAdapter = New ZenroRix.PCBDDataSetTableAdapters.MAQUINATableAdapter()
        Me.MAQUINABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MAQUINABindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.MAQUINADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IdMaquinaTextBox = New System.Windows.Forms.TextBox()
        Me.ModelTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboCli = New System.Windows.Forms.ComboBox()
        Me.ComboOper = New System.Windows.Forms.ComboBox()
        Me.ComboInst = New System.Windows.Forms.ComboBox()
        Me.ComboContr = New System.Windows.Forms.ComboBox()
        Me.ComboTipR = New System.Windows.Forms.ComboBox()
        Me.CincanysCheckBox = New System.Windows.Forms.CheckBox()
        Me.GarantiaCheckBox = New System.Windows.Forms.CheckBox()
        Me.DatamantDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AnyinstTextBox = New System.Windows.Forms.TextBox()
        IdMaquinaLabel = New System.Windows.Forms.Label()
        ModelLabel = New System.Windows.Forms.Label()
        AnyinstLabel = New System.Windows.Forms.Label()
        DatamantLabel = New System.Windows.Forms.Label()
        GarantiaLabel = New System.Windows.Forms.Label()
        CincanysLabel = New System.Windows.Forms.Label()
        NomLabel = New System.Windows.Forms.Label()
        NomLabel1 = New System.Windows.Forms.Label()
        NomLabel2 = New System.Windows.Forms.Label()
        NomLabel4 = New System.Windows.Forms.Label()
        IdClientLabel = New System.Windows.Forms.Label()
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAQUINABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MAQUINABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MAQUINABindingNavigator.SuspendLayout()
        CType(Me.MAQUINADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdMaquinaLabel
        '
        IdMaquinaLabel.AutoSize = True
        IdMaquinaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdMaquinaLabel.Location = New System.Drawing.Point(258, 49)
        IdMaquinaLabel.Name = "IdMaquinaLabel"
        IdMaquinaLabel.Size = New System.Drawing.Size(138, 16)
        IdMaquinaLabel.TabIndex = 2
        IdMaquinaLabel.Text = "Matrícula Maquina:"
        '
        'ModelLabel
        '
        ModelLabel.AutoSize = True
        ModelLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModelLabel.Location = New System.Drawing.Point(36, 25)
        ModelLabel.Name = "ModelLabel"
        ModelLabel.Size = New System.Drawing.Size(49, 16)
        ModelLabel.TabIndex = 4
        ModelLabel.Text = "Model:"
        '
        'AnyinstLabel
        '
        AnyinstLabel.AutoSize = True
        AnyinstLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AnyinstLabel.Location = New System.Drawing.Point(240, 25)
        AnyinstLabel.Name = "AnyinstLabel"
        AnyinstLabel.Size = New System.Drawing.Size(100, 16)
        AnyinstLabel.TabIndex = 5
        AnyinstLabel.Text = "Any Instal·lació:"
        '
        'DatamantLabel
        '
        DatamantLabel.AutoSize = True
        DatamantLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DatamantLabel.Location = New System.Drawing.Point(206, 138)
        DatamantLabel.Name = "DatamantLabel"
        DatamantLabel.Size = New System.Drawing.Size(119, 16)
        DatamantLabel.TabIndex = 6
        DatamantLabel.Text = "Data Manteniment:"
        '
        'GarantiaLabel
        '
        GarantiaLabel.AutoSize = True
        GarantiaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GarantiaLabel.Location = New System.Drawing.Point(582, 59)
        GarantiaLabel.Name = "GarantiaLabel"
        GarantiaLabel.Size = New System.Drawing.Size(62, 16)
        GarantiaLabel.TabIndex = 7
        GarantiaLabel.Text = "Garantia:"
        '
        'CincanysLabel
        '
        CincanysLabel.AutoSize = True
        CincanysLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CincanysLabel.Location = New System.Drawing.Point(575, 91)
        CincanysLabel.Name = "CincanysLabel"
        CincanysLabel.Size = New System.Drawing.Size(69, 16)
        CincanysLabel.TabIndex = 8
        CincanysLabel.Text = "Cinc anys:"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel.Location = New System.Drawing.Point(264, 61)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(76, 16)
        NomLabel.TabIndex = 18
        NomLabel.Text = "Instal·lador:"
        '
        'NomLabel1
        '
        NomLabel1.AutoSize = True
        NomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel1.Location = New System.Drawing.Point(9, 61)
        NomLabel1.Name = "NomLabel1"
        NomLabel1.Size = New System.Drawing.Size(76, 16)
        NomLabel1.TabIndex = 19
        NomLabel1.Text = "Tipus Ruta:"
        '
        'NomLabel2
        '
        NomLabel2.AutoSize = True
        NomLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel2.Location = New System.Drawing.Point(17, 93)
        NomLabel2.Name = "NomLabel2"
        NomLabel2.Size = New System.Drawing.Size(68, 16)
        NomLabel2.TabIndex = 20
        NomLabel2.Text = "Contracte:"
        '
        'NomLabel4
        '
        NomLabel4.AutoSize = True
        NomLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel4.Location = New System.Drawing.Point(284, 95)
        NomLabel4.Name = "NomLabel4"
        NomLabel4.Size = New System.Drawing.Size(56, 16)
        NomLabel4.TabIndex = 22
        NomLabel4.Text = "Operari:"
        '
        'IdClientLabel
        '
        IdClientLabel.AutoSize = True
        IdClientLabel.Location = New System.Drawing.Point(474, 25)
        IdClientLabel.Name = "IdClientLabel"
        IdClientLabel.Size = New System.Drawing.Size(75, 16)
        IdClientLabel.TabIndex = 24
        IdClientLabel.Text = "Codi Client:"
        '
        'PCBDDataSet
        '
        Me.PCBDDataSet.DataSetName = "PCBDDataSet"
        Me.PCBDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MAQUINABindingSource
        '
        Me.MAQUINABindingSource.DataMember = "MAQUINA"
        Me.MAQUINABindingSource.DataSource = Me.PCBDDataSet
        '
        'MAQUINATableAdapter
        '
        Me.MAQUINATableAdapter.ClearBeforeFill = True
        '
        'MAQUINABindingNavigator
        '
        Me.MAQUINABindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MAQUINABindingNavigator.BindingSource = Me.MAQUINABindingSource
        Me.MAQUINABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MAQUINABindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MAQUINABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.MAQUINABindingNavigatorSaveItem})
        Me.MAQUINABindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MAQUINABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MAQUINABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MAQUINABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MAQUINABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MAQUINABindingNavigator.Name = "MAQUINABindingNavigator"
        Me.MAQUINABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MAQUINABindingNavigator.Size = New System.Drawing.Size(792, 25)
        Me.MAQUINABindingNavigator.TabIndex = 0
        Me.MAQUINABindingNavigator.Text = "BindingNavigator1"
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
        'MAQUINABindingNavigatorSaveItem
        '
        Me.MAQUINABindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MAQUINABindingNavigatorSaveItem.Image = CType(resources.GetObject("MAQUINABindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.MAQUINABindingNavigatorSaveItem.Name = "MAQUINABindingNavigatorSaveItem"
        Me.MAQUINABindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.MAQUINABindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'MAQUINADataGridView
        '
        Me.MAQUINADataGridView.AllowUserToAddRows = False
        Me.MAQUINADataGridView.AllowUserToDeleteRows = False
        Me.MAQUINADataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MAQUINADataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MAQUINADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.MAQUINADataGridView.DataSource = Me.MAQUINABindingSource
        Me.MAQUINADataGridView.Location = New System.Drawing.Point(55, 305)
        Me.MAQUINADataGridView.Name = "MAQUINADataGridView"
        Me.MAQUINADataGridView.ReadOnly = True
        Me.MAQUINADataGridView.Size = New System.Drawing.Size(686, 249)
        Me.MAQUINADataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idMaquina"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Matrícula"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "model"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Model"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "anyinst"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Any Instal·lació"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "datamant"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Data Manteniment"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "garantia"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Garantia"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "cincanys"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Cinc Anys"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'IdMaquinaTextBox
        '
        Me.IdMaquinaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MAQUINABindingSource, "idMaquina", True))
        Me.IdMaquinaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdMaquinaTextBox.Location = New System.Drawing.Point(402, 46)
        Me.IdMaquinaTextBox.Name = "IdMaquinaTextBox"
        Me.IdMaquinaTextBox.Size = New System.Drawing.Size(100, 22)
        Me.IdMaquinaTextBox.TabIndex = 3
        '
        'ModelTextBox
        '
        Me.ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MAQUINABindingSource, "model", True))
        Me.ModelTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelTextBox.Location = New System.Drawing.Point(91, 22)
        Me.ModelTextBox.Name = "ModelTextBox"
        Me.ModelTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ModelTextBox.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ComboCli)
        Me.Panel1.Controls.Add(Me.ComboOper)
        Me.Panel1.Controls.Add(Me.ComboInst)
        Me.Panel1.Controls.Add(Me.ComboContr)
        Me.Panel1.Controls.Add(Me.ComboTipR)
        Me.Panel1.Controls.Add(IdClientLabel)
        Me.Panel1.Controls.Add(NomLabel4)
        Me.Panel1.Controls.Add(NomLabel2)
        Me.Panel1.Controls.Add(NomLabel1)
        Me.Panel1.Controls.Add(NomLabel)
        Me.Panel1.Controls.Add(CincanysLabel)
        Me.Panel1.Controls.Add(Me.CincanysCheckBox)
        Me.Panel1.Controls.Add(GarantiaLabel)
        Me.Panel1.Controls.Add(Me.GarantiaCheckBox)
        Me.Panel1.Controls.Add(DatamantLabel)
        Me.Panel1.Controls.Add(Me.DatamantDateTimePicker)
        Me.Panel1.Controls.Add(AnyinstLabel)
        Me.Panel1.Controls.Add(Me.AnyinstTextBox)
        Me.Panel1.Controls.Add(Me.ModelTextBox)
        Me.Panel1.Controls.Add(ModelLabel)
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(55, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(686, 199)
        Me.Panel1.TabIndex = 6
        '
        'ComboCli
        '
        Me.ComboCli.FormattingEnabled = True
        Me.ComboCli.Location = New System.Drawing.Point(555, 22)
        Me.ComboCli.Name = "ComboCli"
        Me.ComboCli.Size = New System.Drawing.Size(121, 24)
        Me.ComboCli.TabIndex = 30
        '
        'ComboOper
        '
        Me.ComboOper.FormattingEnabled = True
        Me.ComboOper.Location = New System.Drawing.Point(346, 92)
        Me.ComboOper.Name = "ComboOper"
        Me.ComboOper.Size = New System.Drawing.Size(121, 24)
        Me.ComboOper.TabIndex = 29
        '
        'ComboInst
        '
        Me.ComboInst.FormattingEnabled = True
        Me.ComboInst.Location = New System.Drawing.Point(346, 58)
        Me.ComboInst.Name = "ComboInst"
        Me.ComboInst.Size = New System.Drawing.Size(121, 24)
        Me.ComboInst.TabIndex = 28
        '
        'ComboContr
        '
        Me.ComboContr.FormattingEnabled = True
        Me.ComboContr.Location = New System.Drawing.Point(91, 90)
        Me.ComboContr.Name = "ComboContr"
        Me.ComboContr.Size = New System.Drawing.Size(121, 24)
        Me.ComboContr.TabIndex = 27
        '
        'ComboTipR
        '
        Me.ComboTipR.FormattingEnabled = True
        Me.ComboTipR.Location = New System.Drawing.Point(91, 58)
        Me.ComboTipR.Name = "ComboTipR"
        Me.ComboTipR.Size = New System.Drawing.Size(121, 24)
        Me.ComboTipR.TabIndex = 26
        '
        'CincanysCheckBox
        '
        Me.CincanysCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MAQUINABindingSource, "cincanys", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.CincanysCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CincanysCheckBox.Location = New System.Drawing.Point(650, 88)
        Me.CincanysCheckBox.Name = "CincanysCheckBox"
        Me.CincanysCheckBox.Size = New System.Drawing.Size(26, 24)
        Me.CincanysCheckBox.TabIndex = 9
        '
        'GarantiaCheckBox
        '
        Me.GarantiaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MAQUINABindingSource, "garantia", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.GarantiaCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GarantiaCheckBox.Location = New System.Drawing.Point(650, 56)
        Me.GarantiaCheckBox.Name = "GarantiaCheckBox"
        Me.GarantiaCheckBox.Size = New System.Drawing.Size(26, 24)
        Me.GarantiaCheckBox.TabIndex = 8
        '
        'DatamantDateTimePicker
        '
        Me.DatamantDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MAQUINABindingSource, "datamant", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, System.DateTime.Today))
        Me.DatamantDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatamantDateTimePicker.Location = New System.Drawing.Point(204, 155)
        Me.DatamantDateTimePicker.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DatamantDateTimePicker.MinDate = New Date(2007, 1, 1, 0, 0, 0, 0)
        Me.DatamantDateTimePicker.Name = "DatamantDateTimePicker"
        Me.DatamantDateTimePicker.Size = New System.Drawing.Size(263, 22)
        Me.DatamantDateTimePicker.TabIndex = 7
        '
        'AnyinstTextBox
        '
        Me.AnyinstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MAQUINABindingSource, "anyinst", True))
        Me.AnyinstTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnyinstTextBox.Location = New System.Drawing.Point(346, 22)
        Me.AnyinstTextBox.Name = "AnyinstTextBox"
        Me.AnyinstTextBox.Size = New System.Drawing.Size(100, 22)
        Me.AnyinstTextBox.TabIndex = 6
        '
        'Maquines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 574)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(IdMaquinaLabel)
        Me.Controls.Add(Me.IdMaquinaTextBox)
        Me.Controls.Add(Me.MAQUINADataGridView)
        Me.Controls.Add(Me.MAQUINABindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Maquines"
        Me.Text = "Maquines"
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAQUINABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MAQUINABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MAQUINABindingNavigator.ResumeLayout(False)
        Me.MAQUINABindingNavigator.PerformLayout()
        CType(Me.MAQUINADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCBDDataSet As ZenroRix.PCBDDataSet
    Friend WithEvents MAQUINABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MAQUINATableAdapter As ZenroRix.PCBDDataSetTableAdapters.MAQUINATableAdapter
    Friend WithEvents MAQUINABindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MAQUINABindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents MAQUINADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IdMaquinaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DatamantDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AnyinstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CincanysCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GarantiaCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ComboOper As System.Windows.Forms.ComboBox
    Friend WithEvents ComboInst As System.Windows.Forms.ComboBox
    Friend WithEvents ComboContr As System.Windows.Forms.ComboBox
    Friend WithEvents ComboTipR As System.Windows.Forms.ComboBox
    Friend WithEvents ComboCli As System.Windows.Forms.ComboBox
End Class
