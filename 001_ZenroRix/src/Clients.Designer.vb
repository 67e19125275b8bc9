<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Clients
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
        Dim CognomsLabel As System.Windows.Forms.Label
        Dim AdrecaLabel As System.Windows.Forms.Label
        Dim CodipLabel As System.Windows.Forms.Label
        Dim LocalitatLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim TelfpLabel As System.Windows.Forms.Label
        Dim TelffLabel As System.Windows.Forms.Label
        Dim Telf1Label As System.Windows.Forms.Label
        Dim Telf2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clients))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim IdClientLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Me.PCBDDataSet = New ZenroRix.PCBDDataSet()
        Me.CLIENTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CLIENTTableAdapter = New ZenroRix.PCBDDataSetTableAdapters.CLIENTTableAdapter()
        Me.CLIENTBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.CLIENTBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CLIENTDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdClientTextBox = New System.Windows.Forms.TextBox()
        Me.NomTextBox = New System.Windows.Forms.TextBox()
        Me.CognomsTextBox = New System.Windows.Forms.TextBox()
        Me.AdrecaTextBox = New System.Windows.Forms.TextBox()
        Me.CodipTextBox = New System.Windows.Forms.TextBox()
        Me.LocalitatTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.TelfpTextBox = New System.Windows.Forms.TextBox()
        Me.TelffTextBox = New System.Windows.Forms.TextBox()
        Me.Telf1TextBox = New System.Windows.Forms.TextBox()
        Me.Telf2TextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        IdClientLabel = New System.Windows.Forms.Label()
        NomLabel = New System.Windows.Forms.Label()
        CognomsLabel = New System.Windows.Forms.Label()
        AdrecaLabel = New System.Windows.Forms.Label()
        CodipLabel = New System.Windows.Forms.Label()
        LocalitatLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        TelfpLabel = New System.Windows.Forms.Label()
        TelffLabel = New System.Windows.Forms.Label()
        Telf1Label = New System.Windows.Forms.Label()
        Telf2Label = New System.Windows.Forms.Label()
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CLIENTBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CLIENTBindingNavigator.SuspendLayout()
        CType(Me.CLIENTDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdClientLabel
        '
        IdClientLabel.AutoSize = True
        IdClientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdClientLabel.Location = New System.Drawing.Point(297, 40)
        IdClientLabel.Name = "IdClientLabel"
        IdClientLabel.Size = New System.Drawing.Size(87, 16)
        IdClientLabel.TabIndex = 2
        IdClientLabel.Text = "Codi Client:"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel.Location = New System.Drawing.Point(90, 20)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(40, 16)
        NomLabel.TabIndex = 4
        NomLabel.Text = "Nom:"
        '
        'CognomsLabel
        '
        CognomsLabel.AutoSize = True
        CognomsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CognomsLabel.Location = New System.Drawing.Point(280, 20)
        CognomsLabel.Name = "CognomsLabel"
        CognomsLabel.Size = New System.Drawing.Size(72, 16)
        CognomsLabel.TabIndex = 6
        CognomsLabel.Text = "Cognoms: "
        '
        'AdrecaLabel
        '
        AdrecaLabel.AutoSize = True
        AdrecaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdrecaLabel.Location = New System.Drawing.Point(75, 60)
        AdrecaLabel.Name = "AdrecaLabel"
        AdrecaLabel.Size = New System.Drawing.Size(55, 16)
        AdrecaLabel.TabIndex = 8
        AdrecaLabel.Text = "Adreça:"
        '
        'CodipLabel
        '
        CodipLabel.AutoSize = True
        CodipLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CodipLabel.Location = New System.Drawing.Point(264, 60)
        CodipLabel.Name = "CodipLabel"
        CodipLabel.Size = New System.Drawing.Size(80, 16)
        CodipLabel.TabIndex = 10
        CodipLabel.Text = "Codi Postal:"
        '
        'LocalitatLabel
        '
        LocalitatLabel.AutoSize = True
        LocalitatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocalitatLabel.Location = New System.Drawing.Point(493, 60)
        LocalitatLabel.Name = "LocalitatLabel"
        LocalitatLabel.Size = New System.Drawing.Size(61, 16)
        LocalitatLabel.TabIndex = 12
        LocalitatLabel.Text = "Localitat:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmailLabel.Location = New System.Drawing.Point(505, 111)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(49, 16)
        EmailLabel.TabIndex = 14
        EmailLabel.Text = "E-mail:"
        '
        'TelfpLabel
        '
        TelfpLabel.AutoSize = True
        TelfpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelfpLabel.Location = New System.Drawing.Point(11, 108)
        TelfpLabel.Name = "TelfpLabel"
        TelfpLabel.Size = New System.Drawing.Size(119, 16)
        TelfpLabel.TabIndex = 16
        TelfpLabel.Text = "Telèfon Particular: "
        '
        'TelffLabel
        '
        TelffLabel.AutoSize = True
        TelffLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelffLabel.Location = New System.Drawing.Point(25, 147)
        TelffLabel.Name = "TelffLabel"
        TelffLabel.Size = New System.Drawing.Size(94, 16)
        TelffLabel.TabIndex = 18
        TelffLabel.Text = "Telèfon Feina:"
        '
        'Telf1Label
        '
        Telf1Label.AutoSize = True
        Telf1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Telf1Label.Location = New System.Drawing.Point(280, 111)
        Telf1Label.Name = "Telf1Label"
        Telf1Label.Size = New System.Drawing.Size(64, 16)
        Telf1Label.TabIndex = 20
        Telf1Label.Text = "Telèfon1:"
        '
        'Telf2Label
        '
        Telf2Label.AutoSize = True
        Telf2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Telf2Label.Location = New System.Drawing.Point(280, 147)
        Telf2Label.Name = "Telf2Label"
        Telf2Label.Size = New System.Drawing.Size(64, 16)
        Telf2Label.TabIndex = 22
        Telf2Label.Text = "Telèfon2:"
        '
        'PCBDDataSet
        '
        Me.PCBDDataSet.DataSetName = "PCBDDataSet"
        Me.PCBDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CLIENTBindingSource
        '
        Me.CLIENTBindingSource.DataMember = "CLIENT"
        Me.CLIENTBindingSource.DataSource = Me.PCBDDataSet
        '
        'CLIENTTableAdapter
        '
        Me.CLIENTTableAdapter.ClearBeforeFill = True
        '
        'CLIENTBindingNavigator
        '
        Me.CLIENTBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CLIENTBindingNavigator.BindingSource = Me.CLIENTBindingSource
        Me.CLIENTBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CLIENTBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CLIENTBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CLIENTBindingNavigatorSaveItem})
        Me.CLIENTBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CLIENTBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CLIENTBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CLIENTBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CLIENTBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CLIENTBindingNavigator.Name = "CLIENTBindingNavigator"
        Me.CLIENTBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CLIENTBindingNavigator.Size = New System.Drawing.Size(792, 25)
        Me.CLIENTBindingNavigator.TabIndex = 0
        Me.CLIENTBindingNavigator.Text = "BindingNavigator1"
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
        'CLIENTBindingNavigatorSaveItem
        '
        Me.CLIENTBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CLIENTBindingNavigatorSaveItem.Image = CType(resources.GetObject("CLIENTBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CLIENTBindingNavigatorSaveItem.Name = "CLIENTBindingNavigatorSaveItem"
        Me.CLIENTBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CLIENTBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'CLIENTDataGridView
        '
        Me.CLIENTDataGridView.AllowUserToAddRows = False
        Me.CLIENTDataGridView.AllowUserToDeleteRows = False
        Me.CLIENTDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CLIENTDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CLIENTDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn11})
        Me.CLIENTDataGridView.DataSource = Me.CLIENTBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CLIENTDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.CLIENTDataGridView.Location = New System.Drawing.Point(28, 255)
        Me.CLIENTDataGridView.Name = "CLIENTDataGridView"
        Me.CLIENTDataGridView.ReadOnly = True
        Me.CLIENTDataGridView.Size = New System.Drawing.Size(743, 299)
        Me.CLIENTDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cognoms"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cognoms"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "adreca"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adreça"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "localitat"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Localitat"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "telfp"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Telèfon Particular"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "telff"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Telèfon Feina"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "email"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'IdClientTextBox
        '
        Me.IdClientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "idClient", True))
        Me.IdClientTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdClientTextBox.Location = New System.Drawing.Point(387, 37)
        Me.IdClientTextBox.Name = "IdClientTextBox"
        Me.IdClientTextBox.ReadOnly = True
        Me.IdClientTextBox.Size = New System.Drawing.Size(100, 22)
        Me.IdClientTextBox.TabIndex = 3
        '
        'NomTextBox
        '
        Me.NomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "nom", True))
        Me.NomTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomTextBox.Location = New System.Drawing.Point(136, 17)
        Me.NomTextBox.Name = "NomTextBox"
        Me.NomTextBox.Size = New System.Drawing.Size(100, 22)
        Me.NomTextBox.TabIndex = 5
        '
        'CognomsTextBox
        '
        Me.CognomsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "cognoms", True))
        Me.CognomsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CognomsTextBox.Location = New System.Drawing.Point(358, 17)
        Me.CognomsTextBox.Name = "CognomsTextBox"
        Me.CognomsTextBox.Size = New System.Drawing.Size(186, 22)
        Me.CognomsTextBox.TabIndex = 7
        '
        'AdrecaTextBox
        '
        Me.AdrecaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "adreca", True))
        Me.AdrecaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdrecaTextBox.Location = New System.Drawing.Point(136, 57)
        Me.AdrecaTextBox.Name = "AdrecaTextBox"
        Me.AdrecaTextBox.Size = New System.Drawing.Size(100, 22)
        Me.AdrecaTextBox.TabIndex = 9
        '
        'CodipTextBox
        '
        Me.CodipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "codip", True))
        Me.CodipTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodipTextBox.Location = New System.Drawing.Point(358, 57)
        Me.CodipTextBox.Name = "CodipTextBox"
        Me.CodipTextBox.Size = New System.Drawing.Size(100, 22)
        Me.CodipTextBox.TabIndex = 11
        '
        'LocalitatTextBox
        '
        Me.LocalitatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "localitat", True))
        Me.LocalitatTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalitatTextBox.Location = New System.Drawing.Point(561, 57)
        Me.LocalitatTextBox.Name = "LocalitatTextBox"
        Me.LocalitatTextBox.Size = New System.Drawing.Size(152, 22)
        Me.LocalitatTextBox.TabIndex = 13
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailTextBox.Location = New System.Drawing.Point(561, 108)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(152, 22)
        Me.EmailTextBox.TabIndex = 15
        '
        'TelfpTextBox
        '
        Me.TelfpTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "telfp", True))
        Me.TelfpTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelfpTextBox.Location = New System.Drawing.Point(136, 105)
        Me.TelfpTextBox.Name = "TelfpTextBox"
        Me.TelfpTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TelfpTextBox.TabIndex = 17
        '
        'TelffTextBox
        '
        Me.TelffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "telff", True))
        Me.TelffTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelffTextBox.Location = New System.Drawing.Point(136, 144)
        Me.TelffTextBox.Name = "TelffTextBox"
        Me.TelffTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TelffTextBox.TabIndex = 19
        '
        'Telf1TextBox
        '
        Me.Telf1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "telf1", True))
        Me.Telf1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telf1TextBox.Location = New System.Drawing.Point(358, 108)
        Me.Telf1TextBox.Name = "Telf1TextBox"
        Me.Telf1TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Telf1TextBox.TabIndex = 21
        '
        'Telf2TextBox
        '
        Me.Telf2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CLIENTBindingSource, "telf2", True))
        Me.Telf2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Telf2TextBox.Location = New System.Drawing.Point(358, 144)
        Me.Telf2TextBox.Name = "Telf2TextBox"
        Me.Telf2TextBox.Size = New System.Drawing.Size(100, 22)
        Me.Telf2TextBox.TabIndex = 23
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TelffTextBox)
        Me.Panel1.Controls.Add(EmailLabel)
        Me.Panel1.Controls.Add(Telf2Label)
        Me.Panel1.Controls.Add(Me.EmailTextBox)
        Me.Panel1.Controls.Add(Me.LocalitatTextBox)
        Me.Panel1.Controls.Add(Me.NomTextBox)
        Me.Panel1.Controls.Add(Me.Telf2TextBox)
        Me.Panel1.Controls.Add(Telf1Label)
        Me.Panel1.Controls.Add(NomLabel)
        Me.Panel1.Controls.Add(Me.Telf1TextBox)
        Me.Panel1.Controls.Add(Me.AdrecaTextBox)
        Me.Panel1.Controls.Add(AdrecaLabel)
        Me.Panel1.Controls.Add(TelffLabel)
        Me.Panel1.Controls.Add(LocalitatLabel)
        Me.Panel1.Controls.Add(Me.TelfpTextBox)
        Me.Panel1.Controls.Add(TelfpLabel)
        Me.Panel1.Controls.Add(CodipLabel)
        Me.Panel1.Controls.Add(Me.CognomsTextBox)
        Me.Panel1.Controls.Add(Me.CodipTextBox)
        Me.Panel1.Controls.Add(CognomsLabel)
        Me.Panel1.Location = New System.Drawing.Point(28, 63)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(743, 173)
        Me.Panel1.TabIndex = 24
        '
        'Clients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 574)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(IdClientLabel)
        Me.Controls.Add(Me.IdClientTextBox)
        Me.Controls.Add(Me.CLIENTDataGridView)
        Me.Controls.Add(Me.CLIENTBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Clients"
        Me.Text = "Clients"
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CLIENTBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CLIENTBindingNavigator.ResumeLayout(False)
        Me.CLIENTBindingNavigator.PerformLayout()
        CType(Me.CLIENTDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCBDDataSet As ZenroRix.PCBDDataSet
    Friend WithEvents CLIENTBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CLIENTTableAdapter As ZenroRix.PCBDDataSetTableAdapters.CLIENTTableAdapter
    Friend WithEvents CLIENTBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CLIENTBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CLIENTDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdClientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CognomsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdrecaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelfpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelffTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telf1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telf2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
