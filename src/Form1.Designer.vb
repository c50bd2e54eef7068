<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Material_idLabel As System.Windows.Forms.Label
        Dim Material_nameLabel As System.Windows.Forms.Label
        Dim Material_infoLabel As System.Windows.Forms.Label
        Dim Material_idLabel1 As System.Windows.Forms.Label
        Dim Material_nameLabel1 As System.Windows.Forms.Label
        Dim Material_infoLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.FullInfoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.FullInfoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FullInfoDataGridView = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Material_idTextBox = New System.Windows.Forms.TextBox()
        Me.Material_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Material_infoTextBox = New System.Windows.Forms.TextBox()
        Me.Material_idTextBox1 = New System.Windows.Forms.TextBox()
        Me.Material_nameTextBox1 = New System.Windows.Forms.TextBox()
        Me.Material_infoTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CapBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CapDS = New WindowsApplication101.materialsDataSet()
        Me.TubeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TubeDS = New WindowsApplication101.materialsDataSet()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaterialsDataSet = New WindowsApplication101.materialsDataSet()
        Me.FullInfoTableAdapter = New WindowsApplication101.materialsDataSetTableAdapters.FullInfoTableAdapter()
        Me.TableAdapterManager = New WindowsApplication101.materialsDataSetTableAdapters.TableAdapterManager()
        Me.MaterialsTableAdapter = New WindowsApplication101.materialsDataSetTableAdapters.materialsTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ProductTableAdapter1 = New WindowsApplication101.materialsDataSetTableAdapters.ProductTableAdapter()
        Material_idLabel = New System.Windows.Forms.Label()
        Material_nameLabel = New System.Windows.Forms.Label()
        Material_infoLabel = New System.Windows.Forms.Label()
        Material_idLabel1 = New System.Windows.Forms.Label()
        Material_nameLabel1 = New System.Windows.Forms.Label()
        Material_infoLabel1 = New System.Windows.Forms.Label()
        CType(Me.FullInfoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FullInfoBindingNavigator.SuspendLayout()
        CType(Me.FullInfoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CapBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CapDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TubeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TubeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FullInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FullInfoBindingNavigator
        '
        Me.FullInfoBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FullInfoBindingNavigator.BindingSource = Me.FullInfoBindingSource
        Me.FullInfoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FullInfoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FullInfoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FullInfoBindingNavigatorSaveItem})
        Me.FullInfoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FullInfoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FullInfoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FullInfoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FullInfoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FullInfoBindingNavigator.Name = "FullInfoBindingNavigator"
        Me.FullInfoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FullInfoBindingNavigator.Size = New System.Drawing.Size(636, 25)
        Me.FullInfoBindingNavigator.TabIndex = 0
        Me.FullInfoBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'FullInfoBindingNavigatorSaveItem
        '
        Me.FullInfoBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FullInfoBindingNavigatorSaveItem.Enabled = False
        Me.FullInfoBindingNavigatorSaveItem.Image = CType(resources.GetObject("FullInfoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FullInfoBindingNavigatorSaveItem.Name = "FullInfoBindingNavigatorSaveItem"
        Me.FullInfoBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FullInfoBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FullInfoDataGridView
        '
        Me.FullInfoDataGridView.AllowUserToAddRows = False
        Me.FullInfoDataGridView.AutoGenerateColumns = False
        Me.FullInfoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FullInfoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.FullInfoDataGridView.DataSource = Me.FullInfoBindingSource
        Me.FullInfoDataGridView.Location = New System.Drawing.Point(12, 37)
        Me.FullInfoDataGridView.Name = "FullInfoDataGridView"
        Me.FullInfoDataGridView.Size = New System.Drawing.Size(557, 181)
        Me.FullInfoDataGridView.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Material_idLabel)
        Me.GroupBox1.Controls.Add(Me.Material_idTextBox)
        Me.GroupBox1.Controls.Add(Material_nameLabel)
        Me.GroupBox1.Controls.Add(Me.Material_nameTextBox)
        Me.GroupBox1.Controls.Add(Material_infoLabel)
        Me.GroupBox1.Controls.Add(Me.Material_infoTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 235)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(233, 155)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tube"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Material_idLabel1)
        Me.GroupBox2.Controls.Add(Me.Material_idTextBox1)
        Me.GroupBox2.Controls.Add(Material_nameLabel1)
        Me.GroupBox2.Controls.Add(Me.Material_nameTextBox1)
        Me.GroupBox2.Controls.Add(Material_infoLabel1)
        Me.GroupBox2.Controls.Add(Me.Material_infoTextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(287, 235)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(240, 155)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cap"
        '
        'Material_idLabel
        '
        Material_idLabel.AutoSize = True
        Material_idLabel.Location = New System.Drawing.Point(6, 35)
        Material_idLabel.Name = "Material_idLabel"
        Material_idLabel.Size = New System.Drawing.Size(60, 13)
        Material_idLabel.TabIndex = 0
        Material_idLabel.Text = "material id:"
        '
        'Material_idTextBox
        '
        Me.Material_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubeBindingSource, "material_id", True))
        Me.Material_idTextBox.Location = New System.Drawing.Point(90, 32)
        Me.Material_idTextBox.Name = "Material_idTextBox"
        Me.Material_idTextBox.ReadOnly = True
        Me.Material_idTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Material_idTextBox.TabIndex = 1
        '
        'Material_nameLabel
        '
        Material_nameLabel.AutoSize = True
        Material_nameLabel.Location = New System.Drawing.Point(6, 61)
        Material_nameLabel.Name = "Material_nameLabel"
        Material_nameLabel.Size = New System.Drawing.Size(78, 13)
        Material_nameLabel.TabIndex = 2
        Material_nameLabel.Text = "material name:"
        '
        'Material_nameTextBox
        '
        Me.Material_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubeBindingSource, "material_name", True))
        Me.Material_nameTextBox.Location = New System.Drawing.Point(90, 58)
        Me.Material_nameTextBox.Name = "Material_nameTextBox"
        Me.Material_nameTextBox.ReadOnly = True
        Me.Material_nameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Material_nameTextBox.TabIndex = 3
        '
        'Material_infoLabel
        '
        Material_infoLabel.AutoSize = True
        Material_infoLabel.Location = New System.Drawing.Point(6, 87)
        Material_infoLabel.Name = "Material_infoLabel"
        Material_infoLabel.Size = New System.Drawing.Size(70, 13)
        Material_infoLabel.TabIndex = 4
        Material_infoLabel.Text = "material info:"
        '
        'Material_infoTextBox
        '
        Me.Material_infoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubeBindingSource, "material_info", True))
        Me.Material_infoTextBox.Location = New System.Drawing.Point(90, 84)
        Me.Material_infoTextBox.Name = "Material_infoTextBox"
        Me.Material_infoTextBox.ReadOnly = True
        Me.Material_infoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Material_infoTextBox.TabIndex = 5
        '
        'Material_idLabel1
        '
        Material_idLabel1.AutoSize = True
        Material_idLabel1.Location = New System.Drawing.Point(6, 35)
        Material_idLabel1.Name = "Material_idLabel1"
        Material_idLabel1.Size = New System.Drawing.Size(60, 13)
        Material_idLabel1.TabIndex = 0
        Material_idLabel1.Text = "material id:"
        '
        'Material_idTextBox1
        '
        Me.Material_idTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CapBindingSource, "material_id", True))
        Me.Material_idTextBox1.Location = New System.Drawing.Point(90, 32)
        Me.Material_idTextBox1.Name = "Material_idTextBox1"
        Me.Material_idTextBox1.ReadOnly = True
        Me.Material_idTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Material_idTextBox1.TabIndex = 1
        '
        'Material_nameLabel1
        '
        Material_nameLabel1.AutoSize = True
        Material_nameLabel1.Location = New System.Drawing.Point(6, 61)
        Material_nameLabel1.Name = "Material_nameLabel1"
        Material_nameLabel1.Size = New System.Drawing.Size(78, 13)
        Material_nameLabel1.TabIndex = 2
        Material_nameLabel1.Text = "material name:"
        '
        'Material_nameTextBox1
        '
        Me.Material_nameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CapBindingSource, "material_name", True))
        Me.Material_nameTextBox1.Location = New System.Drawing.Point(90, 58)
        Me.Material_nameTextBox1.Name = "Material_nameTextBox1"
        Me.Material_nameTextBox1.ReadOnly = True
        Me.Material_nameTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Material_nameTextBox1.TabIndex = 3
        '
        'Material_infoLabel1
        '
        Material_infoLabel1.AutoSize = True
        Material_infoLabel1.Location = New System.Drawing.Point(6, 87)
        Material_infoLabel1.Name = "Material_infoLabel1"
        Material_infoLabel1.Size = New System.Drawing.Size(70, 13)
        Material_infoLabel1.TabIndex = 4
        Material_infoLabel1.Text = "material info:"
        '
        'Material_infoTextBox1
        '
        Me.Material_infoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CapBindingSource, "material_info", True))
        Me.Material_infoTextBox1.Location = New System.Drawing.Point(90, 84)
        Me.Material_infoTextBox1.Name = "Material_infoTextBox1"
        Me.Material_infoTextBox1.ReadOnly = True
        Me.Material_infoTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.Material_infoTextBox1.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 24)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "select"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(23, 115)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 24)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "select"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CapBindingSource
        '
        Me.CapBindingSource.DataMember = "materials"
        Me.CapBindingSource.DataSource = Me.CapDS
        '
        'CapDS
        '
        Me.CapDS.DataSetName = "materialsDataSet"
        Me.CapDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TubeBindingSource
        '
        Me.TubeBindingSource.DataMember = "materials"
        Me.TubeBindingSource.DataSource = Me.TubeDS
        '
        'TubeDS
        '
        Me.TubeDS.DataSetName = "materialsDataSet"
        Me.TubeDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Tube_m_name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tube_m_name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Tube_m_info"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tube_m_info"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Tube_m_id"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tube_m_id"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Cap_m_id"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Cap_m_id"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Cap_m_name"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Cap_m_name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Cap_m_info"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Cap_m_info"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "TubeID"
        Me.DataGridViewTextBoxColumn7.HeaderText = "TubeID"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "CapID"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CapID"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'FullInfoBindingSource
        '
        Me.FullInfoBindingSource.DataMember = "FullInfo"
        Me.FullInfoBindingSource.DataSource = Me.MaterialsDataSet
        '
        'MaterialsDataSet
        '
        Me.MaterialsDataSet.DataSetName = "materialsDataSet"
        Me.MaterialsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FullInfoTableAdapter
        '
        Me.FullInfoTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.materialsTableAdapter = Me.MaterialsTableAdapter
        Me.TableAdapterManager.ProductTableAdapter = Me.ProductTableAdapter1
        Me.TableAdapterManager.UpdateOrder = WindowsApplication101.materialsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MaterialsTableAdapter
        '
        Me.MaterialsTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 396)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 24)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Add"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ProductTableAdapter1
        '
        Me.ProductTableAdapter1.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 482)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FullInfoDataGridView)
        Me.Controls.Add(Me.FullInfoBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.FullInfoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FullInfoBindingNavigator.ResumeLayout(False)
        Me.FullInfoBindingNavigator.PerformLayout()
        CType(Me.FullInfoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CapBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CapDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TubeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TubeDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MaterialsDataSet As WindowsApplication101.materialsDataSet
    Friend WithEvents FullInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FullInfoTableAdapter As WindowsApplication101.materialsDataSetTableAdapters.FullInfoTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication101.materialsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FullInfoBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents FullInfoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FullInfoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaterialsTableAdapter As WindowsApplication101.materialsDataSetTableAdapters.materialsTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TubeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Material_idTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Material_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Material_infoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Material_idTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Material_nameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Material_infoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TubeDS As WindowsApplication101.materialsDataSet
    Friend WithEvents CapDS As WindowsApplication101.materialsDataSet
    Friend WithEvents CapBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ProductTableAdapter1 As WindowsApplication101.materialsDataSetTableAdapters.ProductTableAdapter

End Class
