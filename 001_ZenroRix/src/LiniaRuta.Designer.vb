<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LiniaRuta
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose per netejar la llista de components.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerit per al Dissenyador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el següent procediment és obligatori per al Dissenyador de Windows Forms
    'Es pot modificar utilitzant el Dissenyador de Windows Forms.  
    'No ho modifiqui amb l'editor de codi.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IdVisitaLabel As System.Windows.Forms.Label
        Dim IdClientLabel As System.Windows.Forms.Label
        Dim IdMaquinaLabel As System.Windows.Forms.Label
        Dim AvisLabel As System.Windows.Forms.Label
        Dim ComentariLabel As System.Windows.Forms.Label
        Dim HoraiLabel As System.Windows.Forms.Label
        Dim HorafLabel As System.Windows.Forms.Label
        Dim KmiLabel As System.Windows.Forms.Label
        Dim KmfLabel As System.Windows.Forms.Label
        Dim AcabatLabel As System.Windows.Forms.Label
        Dim DatavisLabel As System.Windows.Forms.Label
        Dim ImatgeLabel As System.Windows.Forms.Label
        Dim AvisatpLabel As System.Windows.Forms.Label
        Dim IdRutaLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim AvisatpLabel2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LiniaRuta))
        Me.LINIARUTABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.LINIARUTABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PCBDDataSet = New ZenroRix.PCBDDataSet()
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
        Me.LINIARUTABindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.LINIARUTADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IdVisitaTextBox = New System.Windows.Forms.TextBox()
        Me.AvisTextBox = New System.Windows.Forms.TextBox()
        Me.ComentariTextBox = New System.Windows.Forms.TextBox()
        Me.HoraiTextBox = New System.Windows.Forms.TextBox()
        Me.HorafTextBox = New System.Windows.Forms.TextBox()
        Me.KmiTextBox = New System.Windows.Forms.TextBox()
        Me.KmfTextBox = New System.Windows.Forms.TextBox()
        Me.AcabatCheckBox = New System.Windows.Forms.CheckBox()
        Me.DatavisTextBox = New System.Windows.Forms.TextBox()
        Me.ImatgePictureBox = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextidRuta = New System.Windows.Forms.TextBox()
        Me.ComboMaq = New System.Windows.Forms.ComboBox()
        Me.ComboCli = New System.Windows.Forms.ComboBox()
        Me.LINIARUTATableAdapter = New ZenroRix.PCBDDataSetTableAdapters.LINIARUTATableAdapter()
        Me.AvisatpRadioButton = New System.Windows.Forms.RadioButton()
        Me.RadioCli = New System.Windows.Forms.RadioButton()
        IdVisitaLabel = New System.Windows.Forms.Label()
        IdClientLabel = New System.Windows.Forms.Label()
        IdMaquinaLabel = New System.Windows.Forms.Label()
        AvisLabel = New System.Windows.Forms.Label()
        ComentariLabel = New System.Windows.Forms.Label()
        HoraiLabel = New System.Windows.Forms.Label()
        HorafLabel = New System.Windows.Forms.Label()
        KmiLabel = New System.Windows.Forms.Label()
        KmfLabel = New System.Windows.Forms.Label()
        AcabatLabel = New System.Windows.Forms.Label()
        DatavisLabel = New System.Windows.Forms.Label()
        ImatgeLabel = New System.Windows.Forms.Label()
        AvisatpLabel = New System.Windows.Forms.Label()
        IdRutaLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        AvisatpLabel2 = New System.Windows.Forms.Label()
        CType(Me.LINIARUTABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LINIARUTABindingNavigator.SuspendLayout()
        CType(Me.LINIARUTABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LINIARUTADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImatgePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdVisitaLabel
        '
        IdVisitaLabel.AutoSize = True
        IdVisitaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdVisitaLabel.Location = New System.Drawing.Point(38, 49)
        IdVisitaLabel.Name = "IdVisitaLabel"
        IdVisitaLabel.Size = New System.Drawing.Size(77, 16)
        IdVisitaLabel.TabIndex = 2
        IdVisitaLabel.Text = "Hora Visita:"
        '
        'IdClientLabel
        '
        IdClientLabel.AutoSize = True
        IdClientLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdClientLabel.Location = New System.Drawing.Point(40, 75)
        IdClientLabel.Name = "IdClientLabel"
        IdClientLabel.Size = New System.Drawing.Size(75, 16)
        IdClientLabel.TabIndex = 4
        IdClientLabel.Text = "Codi Client:"
        '
        'IdMaquinaLabel
        '
        IdMaquinaLabel.AutoSize = True
        IdMaquinaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdMaquinaLabel.Location = New System.Drawing.Point(21, 102)
        IdMaquinaLabel.Name = "IdMaquinaLabel"
        IdMaquinaLabel.Size = New System.Drawing.Size(94, 16)
        IdMaquinaLabel.TabIndex = 6
        IdMaquinaLabel.Text = "Codi Maquina:"
        '
        'AvisLabel
        '
        AvisLabel.AutoSize = True
        AvisLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvisLabel.Location = New System.Drawing.Point(335, 103)
        AvisLabel.Name = "AvisLabel"
        AvisLabel.Size = New System.Drawing.Size(50, 16)
        AvisLabel.TabIndex = 8
        AvisLabel.Text = "Avaria:"
        '
        'ComentariLabel
        '
        ComentariLabel.AutoSize = True
        ComentariLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComentariLabel.Location = New System.Drawing.Point(335, 199)
        ComentariLabel.Name = "ComentariLabel"
        ComentariLabel.Size = New System.Drawing.Size(76, 16)
        ComentariLabel.TabIndex = 10
        ComentariLabel.Text = "Intervenció:"
        '
        'HoraiLabel
        '
        HoraiLabel.AutoSize = True
        HoraiLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HoraiLabel.Location = New System.Drawing.Point(48, 15)
        HoraiLabel.Name = "HoraiLabel"
        HoraiLabel.Size = New System.Drawing.Size(67, 16)
        HoraiLabel.TabIndex = 12
        HoraiLabel.Text = "Hora Inici:"
        '
        'HorafLabel
        '
        HorafLabel.AutoSize = True
        HorafLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HorafLabel.Location = New System.Drawing.Point(60, 43)
        HorafLabel.Name = "HorafLabel"
        HorafLabel.Size = New System.Drawing.Size(55, 16)
        HorafLabel.TabIndex = 14
        HorafLabel.Text = "Hora Fi:"
        '
        'KmiLabel
        '
        KmiLabel.AutoSize = True
        KmiLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KmiLabel.Location = New System.Drawing.Point(59, 71)
        KmiLabel.Name = "KmiLabel"
        KmiLabel.Size = New System.Drawing.Size(56, 16)
        KmiLabel.TabIndex = 16
        KmiLabel.Text = "KM Inici:"
        '
        'KmfLabel
        '
        KmfLabel.AutoSize = True
        KmfLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KmfLabel.Location = New System.Drawing.Point(71, 99)
        KmfLabel.Name = "KmfLabel"
        KmfLabel.Size = New System.Drawing.Size(44, 16)
        KmfLabel.TabIndex = 18
        KmfLabel.Text = "KM Fi:"
        '
        'AcabatLabel
        '
        AcabatLabel.AutoSize = True
        AcabatLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AcabatLabel.Location = New System.Drawing.Point(674, 286)
        AcabatLabel.Name = "AcabatLabel"
        AcabatLabel.Size = New System.Drawing.Size(61, 16)
        AcabatLabel.TabIndex = 20
        AcabatLabel.Text = "Acabat:"
        '
        'DatavisLabel
        '
        DatavisLabel.AutoSize = True
        DatavisLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DatavisLabel.Location = New System.Drawing.Point(335, 42)
        DatavisLabel.Name = "DatavisLabel"
        DatavisLabel.Size = New System.Drawing.Size(69, 16)
        DatavisLabel.TabIndex = 22
        DatavisLabel.Text = "Data Avís:"
        '
        'ImatgeLabel
        '
        ImatgeLabel.AutoSize = True
        ImatgeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ImatgeLabel.Location = New System.Drawing.Point(657, 64)
        ImatgeLabel.Name = "ImatgeLabel"
        ImatgeLabel.Size = New System.Drawing.Size(52, 16)
        ImatgeLabel.TabIndex = 26
        ImatgeLabel.Text = "Imatge:"
        '
        'AvisatpLabel
        '
        AvisatpLabel.AutoSize = True
        AvisatpLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AvisatpLabel.Location = New System.Drawing.Point(507, 42)
        AvisatpLabel.Name = "AvisatpLabel"
        AvisatpLabel.Size = New System.Drawing.Size(71, 16)
        AvisatpLabel.TabIndex = 27
        AvisatpLabel.Text = "Avisat per:"
        '
        'IdRutaLabel
        '
        IdRutaLabel.AutoSize = True
        IdRutaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IdRutaLabel.Location = New System.Drawing.Point(45, 21)
        IdRutaLabel.Name = "IdRutaLabel"
        IdRutaLabel.Size = New System.Drawing.Size(70, 16)
        IdRutaLabel.TabIndex = 8
        IdRutaLabel.Text = "Codi Ruta:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(524, 89)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(36, 13)
        Label1.TabIndex = 32
        Label1.Text = "Client:"
        '
        'AvisatpLabel2
        '
        AvisatpLabel2.AutoSize = True
        AvisatpLabel2.Location = New System.Drawing.Point(499, 66)
        AvisatpLabel2.Name = "AvisatpLabel2"
        AvisatpLabel2.Size = New System.Drawing.Size(61, 13)
        AvisatpLabel2.TabIndex = 33
        AvisatpLabel2.Text = "Instal·lador:"
        '
        'LINIARUTABindingNavigator
        '
        Me.LINIARUTABindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LINIARUTABindingNavigator.BindingSource = Me.LINIARUTABindingSource
        Me.LINIARUTABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LINIARUTABindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LINIARUTABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LINIARUTABindingNavigatorSaveItem})
        Me.LINIARUTABindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LINIARUTABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LINIARUTABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LINIARUTABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LINIARUTABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LINIARUTABindingNavigator.Name = "LINIARUTABindingNavigator"
        Me.LINIARUTABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LINIARUTABindingNavigator.Size = New System.Drawing.Size(792, 25)
        Me.LINIARUTABindingNavigator.TabIndex = 0
        Me.LINIARUTABindingNavigator.Text = "BindingNavigator1"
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
        'LINIARUTABindingSource
        '
        Me.LINIARUTABindingSource.DataMember = "LINIARUTA"
        Me.LINIARUTABindingSource.DataSource = Me.PCBDDataSet
        '
        'PCBDDataSet
        '
        Me.PCBDDataSet.DataSetName = "PCBDDataSet"
        Me.PCBDDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'LINIARUTABindingNavigatorSaveItem
        '
        Me.LINIARUTABindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LINIARUTABindingNavigatorSaveItem.Image = CType(resources.GetObject("LINIARUTABindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LINIARUTABindingNavigatorSaveItem.Name = "LINIARUTABindingNavigatorSaveItem"
        Me.LINIARUTABindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LINIARUTABindingNavigatorSaveItem.Text = "Guardar datos"
        '
        'LINIARUTADataGridView
        '
        Me.LINIARUTADataGridView.AllowUserToAddRows = False
        Me.LINIARUTADataGridView.AllowUserToDeleteRows = False
        Me.LINIARUTADataGridView.AutoGenerateColumns = False
        Me.LINIARUTADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn1})
        Me.LINIARUTADataGridView.DataSource = Me.LINIARUTABindingSource
        Me.LINIARUTADataGridView.Location = New System.Drawing.Point(38, 334)
        Me.LINIARUTADataGridView.Name = "LINIARUTADataGridView"
        Me.LINIARUTADataGridView.ReadOnly = True
        Me.LINIARUTADataGridView.Size = New System.Drawing.Size(734, 220)
        Me.LINIARUTADataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idVisita"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Hora"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "idClient"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Codi Client"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "idMaquina"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Codi Maquina"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "avis"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Avaria"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 210
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "comentari"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Intervenció"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 210
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "acabat"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Acabat"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 60
        '
        'IdVisitaTextBox
        '
        Me.IdVisitaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "idVisita", True))
        Me.IdVisitaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdVisitaTextBox.Location = New System.Drawing.Point(121, 46)
        Me.IdVisitaTextBox.Name = "IdVisitaTextBox"
        Me.IdVisitaTextBox.ReadOnly = True
        Me.IdVisitaTextBox.Size = New System.Drawing.Size(100, 22)
        Me.IdVisitaTextBox.TabIndex = 3
        '
        'AvisTextBox
        '
        Me.AvisTextBox.BackColor = System.Drawing.Color.LightSalmon
        Me.AvisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "avis", True))
        Me.AvisTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvisTextBox.Location = New System.Drawing.Point(338, 122)
        Me.AvisTextBox.Multiline = True
        Me.AvisTextBox.Name = "AvisTextBox"
        Me.AvisTextBox.Size = New System.Drawing.Size(295, 60)
        Me.AvisTextBox.TabIndex = 9
        '
        'ComentariTextBox
        '
        Me.ComentariTextBox.BackColor = System.Drawing.Color.PaleGreen
        Me.ComentariTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "comentari", True))
        Me.ComentariTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComentariTextBox.Location = New System.Drawing.Point(338, 218)
        Me.ComentariTextBox.Multiline = True
        Me.ComentariTextBox.Name = "ComentariTextBox"
        Me.ComentariTextBox.ReadOnly = True
        Me.ComentariTextBox.Size = New System.Drawing.Size(295, 105)
        Me.ComentariTextBox.TabIndex = 11
        '
        'HoraiTextBox
        '
        Me.HoraiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "horai", True))
        Me.HoraiTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoraiTextBox.Location = New System.Drawing.Point(121, 12)
        Me.HoraiTextBox.Name = "HoraiTextBox"
        Me.HoraiTextBox.ReadOnly = True
        Me.HoraiTextBox.Size = New System.Drawing.Size(121, 22)
        Me.HoraiTextBox.TabIndex = 13
        '
        'HorafTextBox
        '
        Me.HorafTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "horaf", True))
        Me.HorafTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HorafTextBox.Location = New System.Drawing.Point(121, 40)
        Me.HorafTextBox.Name = "HorafTextBox"
        Me.HorafTextBox.ReadOnly = True
        Me.HorafTextBox.Size = New System.Drawing.Size(121, 22)
        Me.HorafTextBox.TabIndex = 15
        '
        'KmiTextBox
        '
        Me.KmiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "kmi", True))
        Me.KmiTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KmiTextBox.Location = New System.Drawing.Point(121, 68)
        Me.KmiTextBox.Name = "KmiTextBox"
        Me.KmiTextBox.ReadOnly = True
        Me.KmiTextBox.Size = New System.Drawing.Size(100, 22)
        Me.KmiTextBox.TabIndex = 17
        '
        'KmfTextBox
        '
        Me.KmfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "kmf", True))
        Me.KmfTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KmfTextBox.Location = New System.Drawing.Point(121, 96)
        Me.KmfTextBox.Name = "KmfTextBox"
        Me.KmfTextBox.ReadOnly = True
        Me.KmfTextBox.Size = New System.Drawing.Size(100, 22)
        Me.KmfTextBox.TabIndex = 19
        '
        'AcabatCheckBox
        '
        Me.AcabatCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.LINIARUTABindingSource, "acabat", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.AcabatCheckBox.Enabled = False
        Me.AcabatCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AcabatCheckBox.Location = New System.Drawing.Point(741, 283)
        Me.AcabatCheckBox.Name = "AcabatCheckBox"
        Me.AcabatCheckBox.Size = New System.Drawing.Size(31, 24)
        Me.AcabatCheckBox.TabIndex = 21
        '
        'DatavisTextBox
        '
        Me.DatavisTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LINIARUTABindingSource, "datavis", True))
        Me.DatavisTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatavisTextBox.Location = New System.Drawing.Point(338, 62)
        Me.DatavisTextBox.Name = "DatavisTextBox"
        Me.DatavisTextBox.Size = New System.Drawing.Size(100, 22)
        Me.DatavisTextBox.TabIndex = 23
        '
        'ImatgePictureBox
        '
        Me.ImatgePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.LINIARUTABindingSource, "imatge", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.ImatgePictureBox.Location = New System.Drawing.Point(660, 89)
        Me.ImatgePictureBox.Name = "ImatgePictureBox"
        Me.ImatgePictureBox.Size = New System.Drawing.Size(120, 160)
        Me.ImatgePictureBox.TabIndex = 27
        Me.ImatgePictureBox.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.KmfTextBox)
        Me.Panel1.Controls.Add(Me.HoraiTextBox)
        Me.Panel1.Controls.Add(HoraiLabel)
        Me.Panel1.Controls.Add(Me.HorafTextBox)
        Me.Panel1.Controls.Add(HorafLabel)
        Me.Panel1.Controls.Add(Me.KmiTextBox)
        Me.Panel1.Controls.Add(KmiLabel)
        Me.Panel1.Controls.Add(KmfLabel)
        Me.Panel1.Location = New System.Drawing.Point(38, 192)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(281, 131)
        Me.Panel1.TabIndex = 29
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TextidRuta)
        Me.Panel2.Controls.Add(IdRutaLabel)
        Me.Panel2.Controls.Add(Me.ComboMaq)
        Me.Panel2.Controls.Add(Me.ComboCli)
        Me.Panel2.Controls.Add(Me.IdVisitaTextBox)
        Me.Panel2.Controls.Add(IdVisitaLabel)
        Me.Panel2.Controls.Add(IdClientLabel)
        Me.Panel2.Controls.Add(IdMaquinaLabel)
        Me.Panel2.Location = New System.Drawing.Point(38, 42)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(281, 144)
        Me.Panel2.TabIndex = 30
        '
        'TextidRuta
        '
        Me.TextidRuta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextidRuta.Location = New System.Drawing.Point(121, 20)
        Me.TextidRuta.Name = "TextidRuta"
        Me.TextidRuta.ReadOnly = True
        Me.TextidRuta.Size = New System.Drawing.Size(100, 22)
        Me.TextidRuta.TabIndex = 9
        '
        'ComboMaq
        '
        Me.ComboMaq.FormattingEnabled = True
        Me.ComboMaq.Location = New System.Drawing.Point(121, 101)
        Me.ComboMaq.Name = "ComboMaq"
        Me.ComboMaq.Size = New System.Drawing.Size(121, 21)
        Me.ComboMaq.TabIndex = 8
        '
        'ComboCli
        '
        Me.ComboCli.FormattingEnabled = True
        Me.ComboCli.Location = New System.Drawing.Point(121, 74)
        Me.ComboCli.Name = "ComboCli"
        Me.ComboCli.Size = New System.Drawing.Size(121, 21)
        Me.ComboCli.TabIndex = 7
        '
        'LINIARUTATableAdapter
        '
        Me.LINIARUTATableAdapter.ClearBeforeFill = True
        '
        'AvisatpRadioButton
        '
        Me.AvisatpRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.LINIARUTABindingSource, "avisatp", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.AvisatpRadioButton.Location = New System.Drawing.Point(564, 61)
        Me.AvisatpRadioButton.Name = "AvisatpRadioButton"
        Me.AvisatpRadioButton.Size = New System.Drawing.Size(25, 24)
        Me.AvisatpRadioButton.TabIndex = 34
        '
        'RadioCli
        '
        Me.RadioCli.AutoSize = True
        Me.RadioCli.Location = New System.Drawing.Point(564, 89)
        Me.RadioCli.Name = "RadioCli"
        Me.RadioCli.Size = New System.Drawing.Size(14, 13)
        Me.RadioCli.TabIndex = 35
        Me.RadioCli.TabStop = True
        Me.RadioCli.UseVisualStyleBackColor = True
        '
        'LiniaRuta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 574)
        Me.Controls.Add(Me.RadioCli)
        Me.Controls.Add(AvisatpLabel2)
        Me.Controls.Add(Me.AvisatpRadioButton)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(AvisatpLabel)
        Me.Controls.Add(ImatgeLabel)
        Me.Controls.Add(Me.ImatgePictureBox)
        Me.Controls.Add(DatavisLabel)
        Me.Controls.Add(Me.DatavisTextBox)
        Me.Controls.Add(AcabatLabel)
        Me.Controls.Add(Me.AcabatCheckBox)
        Me.Controls.Add(ComentariLabel)
        Me.Controls.Add(Me.ComentariTextBox)
        Me.Controls.Add(AvisLabel)
        Me.Controls.Add(Me.AvisTextBox)
        Me.Controls.Add(Me.LINIARUTADataGridView)
        Me.Controls.Add(Me.LINIARUTABindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LiniaRuta"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LiniaRuta"
        CType(Me.LINIARUTABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LINIARUTABindingNavigator.ResumeLayout(False)
        Me.LINIARUTABindingNavigator.PerformLayout()
        CType(Me.LINIARUTABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCBDDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LINIARUTADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImatgePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCBDDataSet As ZenroRix.PCBDDataSet
    Friend WithEvents LINIARUTABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LINIARUTATableAdapter As ZenroRix.PCBDDataSetTableAdapters.LINIARUTATableAdapter
    Friend WithEvents LINIARUTABindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LINIARUTABindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LINIARUTADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IdVisitaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AvisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComentariTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HoraiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HorafTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KmiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KmfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AcabatCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DatavisTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImatgePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ComboMaq As System.Windows.Forms.ComboBox
    Friend WithEvents ComboCli As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TextidRuta As System.Windows.Forms.TextBox
    Friend WithEvents AvisatpRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RadioCli As System.Windows.Forms.RadioButton
End Class
