<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Instaladors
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim IdInstalLabel As System.Windows.Forms.Label
        Dim NomLabel As System.Windows.Forms.Label
        Dim AdrecaLabel As System.Windows.Forms.Label
        Dim LocalitatLabel As System.Windows.Forms.Label
        Dim TelfLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Instaladors))
        Dim NomLabel1 As System.Windows.Forms.Label
        Dim CognomsLabel As System.Windows.Forms.Label
        Dim TelfLabel1 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TelfTextBox = New System.Windows.Forms.TextBox
        Me.INSTALADORBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PCBDDataSet = New ZenroRix.PCBDDataSet
        Me.NomTextBox = New System.Windows.Forms.TextBox
        Me.AdrecaTextBox = New System.Windows.Forms.TextBox
        Me.LocalitatTextBox = New System.Windows.Forms.TextBox
        Me.IdInstalTextBox = New System.Windows.Forms.TextBox
        Me.INSTALADORDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.OperLabel = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TelfTextBox1 = New System.Windows.Forms.TextBox
        Me.OPERARIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NomTextBox1 = New System.Windows.Forms.TextBox
        Me.CognomsTextBox = New System.Windows.Forms.TextBox
        Me.IdOperariTextBox = New System.Windows.Forms.TextBox
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.SalvarOperari = New System.Windows.Forms.ToolStripButton
        Me.OPERARIDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.INSTALADORBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.INSTALADORBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.INSTALADORTableAdapter = New ZenroRix.PCBDDataSetTableAdapters.INSTALADORTableAdapter
        Me.OPERARITableAdapter = New ZenroRix.PCBDDataSetTableAdapters.OPERARITableAdapter
        IdInstalLabel = New System.Windows.Forms.Label
        NomLabel = New System.Windows.Forms.Label
        AdrecaLabel = New System.Windows.Forms.Label
        LocalitatLabel = New System.Windows.Forms.Label
        TelfLabel = New System.Windows.Forms.Label
        NomLabel1 = New System.Windows.Forms.Label
        CognomsLabel = New System.Windows.Forms.Label
        TelfLabel1 = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.INSTALADORBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INSTALADORDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.OPERARIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.OPERARIDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INSTALADORBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.INSTALADORBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdInstalLabel
        '
        IdInstalLabel.AutoSize = True
        IdInstalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdInstalLabel.Location = New System.Drawing.Point(64, 82)
        IdInstalLabel.Name = "IdInstalLabel"
        IdInstalLabel.Size = New System.Drawing.Size(125, 16)
        IdInstalLabel.TabIndex = 1
        IdInstalLabel.Text = "Codi Instal·lador:"
        '
        'NomLabel
        '
        NomLabel.AutoSize = True
        NomLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel.Location = New System.Drawing.Point(54, 26)
        NomLabel.Name = "NomLabel"
        NomLabel.Size = New System.Drawing.Size(37, 16)
        NomLabel.TabIndex = 3
        NomLabel.Text = "Nom"
        '
        'AdrecaLabel
        '
        AdrecaLabel.AutoSize = True
        AdrecaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AdrecaLabel.Location = New System.Drawing.Point(39, 51)
        AdrecaLabel.Name = "AdrecaLabel"
        AdrecaLabel.Size = New System.Drawing.Size(52, 16)
        AdrecaLabel.TabIndex = 5
        AdrecaLabel.Text = "Adreça"
        '
        'LocalitatLabel
        '
        LocalitatLabel.AutoSize = True
        LocalitatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocalitatLabel.Location = New System.Drawing.Point(33, 82)
        LocalitatLabel.Name = "LocalitatLabel"
        LocalitatLabel.Size = New System.Drawing.Size(58, 16)
        LocalitatLabel.TabIndex = 7
        LocalitatLabel.Text = "Localitat"
        '
        'TelfLabel
        '
        TelfLabel.AutoSize = True
        TelfLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelfLabel.Location = New System.Drawing.Point(37, 110)
        TelfLabel.Name = "TelfLabel"
        TelfLabel.Size = New System.Drawing.Size(54, 16)
        TelfLabel.TabIndex = 9
        TelfLabel.Text = "Telèfon"
        '
        'NomLabel1
        '
        NomLabel1.AutoSize = True
        NomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomLabel1.Location = New System.Drawing.Point(54, 29)
        NomLabel1.Name = "NomLabel1"
        NomLabel1.Size = New System.Drawing.Size(40, 16)
        NomLabel1.TabIndex = 4
        NomLabel1.Text = "Nom:"
        '
        'CognomsLabel
        '
        CognomsLabel.AutoSize = True
        CognomsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CognomsLabel.Location = New System.Drawing.Point(25, 70)
        CognomsLabel.Name = "CognomsLabel"
        CognomsLabel.Size = New System.Drawing.Size(69, 16)
        CognomsLabel.TabIndex = 6
        CognomsLabel.Text = "Cognoms:"
        '
        'TelfLabel1
        '
        TelfLabel1.AutoSize = True
        TelfLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TelfLabel1.Location = New System.Drawing.Point(34, 108)
        TelfLabel1.Name = "TelfLabel1"
        TelfLabel1.Size = New System.Drawing.Size(57, 16)
        TelfLabel1.TabIndex = 8
        TelfLabel1.Text = "Telèfon:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(IdInstalLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.IdInstalTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.INSTALADORDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.OperLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.IdOperariTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BindingNavigator1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.OPERARIDataGridView)
        Me.SplitContainer1.Size = New System.Drawing.Size(792, 566)
        Me.SplitContainer1.SplitterDistance = 290
        Me.SplitContainer1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(104, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 18)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Instal·ladors"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TelfTextBox)
        Me.Panel1.Controls.Add(TelfLabel)
        Me.Panel1.Controls.Add(Me.NomTextBox)
        Me.Panel1.Controls.Add(NomLabel)
        Me.Panel1.Controls.Add(LocalitatLabel)
        Me.Panel1.Controls.Add(Me.AdrecaTextBox)
        Me.Panel1.Controls.Add(Me.LocalitatTextBox)
        Me.Panel1.Controls.Add(AdrecaLabel)
        Me.Panel1.Location = New System.Drawing.Point(50, 111)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(241, 147)
        Me.Panel1.TabIndex = 101
        '
        'TelfTextBox
        '
        Me.TelfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.INSTALADORBindingSource, "telf", True))
        Me.TelfTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelfTextBox.Location = New System.Drawing.Point(104, 107)
        Me.TelfTextBox.Name = "TelfTextBox"
        Me.TelfTextBox.Size = New System.Drawing.Size(100, 22)
        Me.TelfTextBox.TabIndex = 4
        '
        'INSTALADORBindingSource
        '
        Me.INSTALADORBindingSource.DataMember = "INSTALADOR"
        Me.INSTALADORBindingSource.DataSource = Me.PCBDDataSet
        '
        'PCBDDataSet
        '
        Me.PCBDDataSet.DataSetName = "PCBDDataSet"
        Me.PCBDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NomTextBox
        '
        Me.NomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.INSTALADORBindingSource, "nom", True))
        Me.NomTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomTextBox.Location = New System.Drawing.Point(104, 23)
        Me.NomTextBox.Name = "NomTextBox"
        Me.NomTextBox.Size = New System.Drawing.Size(100, 22)
        Me.NomTextBox.TabIndex = 1
        '
        'AdrecaTextBox
        '
        Me.AdrecaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.INSTALADORBindingSource, "adreca", True))
        Me.AdrecaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdrecaTextBox.Location = New System.Drawing.Point(104, 51)
        Me.AdrecaTextBox.Name = "AdrecaTextBox"
        Me.AdrecaTextBox.Size = New System.Drawing.Size(100, 22)
        Me.AdrecaTextBox.TabIndex = 2
        '
        'LocalitatTextBox
        '
        Me.LocalitatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.INSTALADORBindingSource, "localitat", True))
        Me.LocalitatTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalitatTextBox.Location = New System.Drawing.Point(104, 79)
        Me.LocalitatTextBox.Name = "LocalitatTextBox"
        Me.LocalitatTextBox.Size = New System.Drawing.Size(100, 22)
        Me.LocalitatTextBox.TabIndex = 3
        '
        'IdInstalTextBox
        '
        Me.IdInstalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.INSTALADORBindingSource, "idInstal", True))
        Me.IdInstalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdInstalTextBox.Location = New System.Drawing.Point(199, 79)
        Me.IdInstalTextBox.Name = "IdInstalTextBox"
        Me.IdInstalTextBox.ReadOnly = True
        Me.IdInstalTextBox.Size = New System.Drawing.Size(62, 22)
        Me.IdInstalTextBox.TabIndex = 2
        '
        'INSTALADORDataGridView
        '
        Me.INSTALADORDataGridView.AllowUserToAddRows = False
        Me.INSTALADORDataGridView.AllowUserToDeleteRows = False
        Me.INSTALADORDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.INSTALADORDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.INSTALADORDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn3})
        Me.INSTALADORDataGridView.DataSource = Me.INSTALADORBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.INSTALADORDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.INSTALADORDataGridView.Location = New System.Drawing.Point(391, 38)
        Me.INSTALADORDataGridView.Name = "INSTALADORDataGridView"
        Me.INSTALADORDataGridView.ReadOnly = True
        Me.INSTALADORDataGridView.Size = New System.Drawing.Size(363, 220)
        Me.INSTALADORDataGridView.TabIndex = 100
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nom Instal·lador"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "localitat"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Localitat"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "telf"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Telèfon"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(127, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 18)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "Operaris"
        '
        'OperLabel
        '
        Me.OperLabel.AutoSize = True
        Me.OperLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperLabel.Location = New System.Drawing.Point(84, 76)
        Me.OperLabel.Name = "OperLabel"
        Me.OperLabel.Size = New System.Drawing.Size(96, 16)
        Me.OperLabel.TabIndex = 11
        Me.OperLabel.Text = "Codi Operari"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TelfTextBox1)
        Me.Panel2.Controls.Add(TelfLabel1)
        Me.Panel2.Controls.Add(Me.NomTextBox1)
        Me.Panel2.Controls.Add(NomLabel1)
        Me.Panel2.Controls.Add(CognomsLabel)
        Me.Panel2.Controls.Add(Me.CognomsTextBox)
        Me.Panel2.Location = New System.Drawing.Point(50, 105)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(241, 145)
        Me.Panel2.TabIndex = 10
        '
        'TelfTextBox1
        '
        Me.TelfTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OPERARIBindingSource, "telf", True))
        Me.TelfTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelfTextBox1.Location = New System.Drawing.Point(104, 105)
        Me.TelfTextBox1.Name = "TelfTextBox1"
        Me.TelfTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.TelfTextBox1.TabIndex = 9
        '
        'OPERARIBindingSource
        '
        Me.OPERARIBindingSource.DataMember = "OPERARI"
        Me.OPERARIBindingSource.DataSource = Me.PCBDDataSet
        '
        'NomTextBox1
        '
        Me.NomTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OPERARIBindingSource, "nom", True))
        Me.NomTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomTextBox1.Location = New System.Drawing.Point(104, 26)
        Me.NomTextBox1.Name = "NomTextBox1"
        Me.NomTextBox1.Size = New System.Drawing.Size(100, 22)
        Me.NomTextBox1.TabIndex = 5
        '
        'CognomsTextBox
        '
        Me.CognomsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OPERARIBindingSource, "cognoms", True))
        Me.CognomsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CognomsTextBox.Location = New System.Drawing.Point(104, 67)
        Me.CognomsTextBox.Name = "CognomsTextBox"
        Me.CognomsTextBox.Size = New System.Drawing.Size(100, 22)
        Me.CognomsTextBox.TabIndex = 7
        '
        'IdOperariTextBox
        '
        Me.IdOperariTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OPERARIBindingSource, "idOperari", True))
        Me.IdOperariTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdOperariTextBox.Location = New System.Drawing.Point(190, 73)
        Me.IdOperariTextBox.Name = "IdOperariTextBox"
        Me.IdOperariTextBox.ReadOnly = True
        Me.IdOperariTextBox.Size = New System.Drawing.Size(62, 22)
        Me.IdOperariTextBox.TabIndex = 3
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.BindingNavigator1.BindingSource = Me.OPERARIBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.SalvarOperari})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator1.Size = New System.Drawing.Size(792, 25)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem1.Text = "Agregar nuevo"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem1.Text = "de {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem1.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Mover último"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'SalvarOperari
        '
        Me.SalvarOperari.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SalvarOperari.Image = CType(resources.GetObject("SalvarOperari.Image"), System.Drawing.Image)
        Me.SalvarOperari.Name = "SalvarOperari"
        Me.SalvarOperari.Size = New System.Drawing.Size(23, 22)
        Me.SalvarOperari.Text = "Guardar datos"
        '
        'OPERARIDataGridView
        '
        Me.OPERARIDataGridView.AllowUserToAddRows = False
        Me.OPERARIDataGridView.AllowUserToDeleteRows = False
        Me.OPERARIDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OPERARIDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.OPERARIDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.OPERARIDataGridView.DataSource = Me.OPERARIBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OPERARIDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.OPERARIDataGridView.Location = New System.Drawing.Point(391, 51)
        Me.OPERARIDataGridView.Name = "OPERARIDataGridView"
        Me.OPERARIDataGridView.ReadOnly = True
        Me.OPERARIDataGridView.Size = New System.Drawing.Size(363, 199)
        Me.OPERARIDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "nom"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "cognoms"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cognoms"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "telf"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Telèfon"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'INSTALADORBindingNavigator
        '
        Me.INSTALADORBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.INSTALADORBindingNavigator.BindingSource = Me.INSTALADORBindingSource
        Me.INSTALADORBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.INSTALADORBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.INSTALADORBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.INSTALADORBindingNavigatorSaveItem})
        Me.INSTALADORBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.INSTALADORBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.INSTALADORBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.INSTALADORBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.INSTALADORBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.INSTALADORBindingNavigator.Name = "INSTALADORBindingNavigator"
        Me.INSTALADORBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.INSTALADORBindingNavigator.Size = New System.Drawing.Size(792, 25)
        Me.INSTALADORBindingNavigator.TabIndex = 1
        Me.INSTALADORBindingNavigator.Text = "BindingNavigator1"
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
        'INSTALADORBindingNavigatorSaveItem
        '
        Me.INSTALADORBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.INSTALADORBindingNavigatorSaveItem.Image = CType(resources.GetObject("INSTALADORBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.INSTALADORBindingNavigatorSaveItem.Name = "INSTALADORBindingNavigatorSaveItem"
        Me.INSTALADORBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.INSTALADORBindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'INSTALADORTableAdapter
        '
        Me.INSTALADORTableAdapter.ClearBeforeFill = True
        '
        'OPERARITableAdapter
        '
        Me.OPERARITableAdapter.ClearBeforeFill = True
        '
        'Instaladors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.INSTALADORBindingNavigator)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Instaladors"
        Me.Text = "Instal·ladors"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.INSTALADORBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INSTALADORDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.OPERARIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.OPERARIDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INSTALADORBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.INSTALADORBindingNavigator.ResumeLayout(False)
        Me.INSTALADORBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PCBDDataSet As ZenroRix.PCBDDataSet
    Friend WithEvents INSTALADORBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents INSTALADORTableAdapter As ZenroRix.PCBDDataSetTableAdapters.INSTALADORTableAdapter
    Friend WithEvents INSTALADORBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents INSTALADORBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents INSTALADORDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TelfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdrecaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdInstalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OPERARIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OPERARITableAdapter As ZenroRix.PCBDDataSetTableAdapters.OPERARITableAdapter
    Friend WithEvents OPERARIDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalvarOperari As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TelfTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NomTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CognomsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdOperariTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OperLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
