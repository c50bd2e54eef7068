<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.MaterialsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MaterialsDataSet = New WindowsApplication101.materialsDataSet()
        Me.MaterialsTableAdapter = New WindowsApplication101.materialsDataSetTableAdapters.materialsTableAdapter()
        Me.TableAdapterManager = New WindowsApplication101.materialsDataSetTableAdapters.TableAdapterManager()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.MaterialsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaterialsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MaterialsDataGridView
        '
        Me.MaterialsDataGridView.AllowUserToAddRows = False
        Me.MaterialsDataGridView.AllowUserToDeleteRows = False
        Me.MaterialsDataGridView.AutoGenerateColumns = False
        Me.MaterialsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MaterialsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.MaterialsDataGridView.DataSource = Me.MaterialsBindingSource
        Me.MaterialsDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.MaterialsDataGridView.Name = "MaterialsDataGridView"
        Me.MaterialsDataGridView.ReadOnly = True
        Me.MaterialsDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MaterialsDataGridView.Size = New System.Drawing.Size(338, 222)
        Me.MaterialsDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "material_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "material_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "material_name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "material_name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "material_info"
        Me.DataGridViewTextBoxColumn3.HeaderText = "material_info"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'MaterialsBindingSource
        '
        Me.MaterialsBindingSource.DataMember = "materials"
        Me.MaterialsBindingSource.DataSource = Me.MaterialsDataSet
        '
        'MaterialsDataSet
        '
        Me.MaterialsDataSet.DataSetName = "materialsDataSet"
        Me.MaterialsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MaterialsTableAdapter
        '
        Me.MaterialsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.materialsTableAdapter = Me.MaterialsTableAdapter
        Me.TableAdapterManager.ProductTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication101.materialsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(21, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(328, 32)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Select"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 293)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MaterialsDataGridView)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.MaterialsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaterialsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MaterialsDataSet As WindowsApplication101.materialsDataSet
    Friend WithEvents MaterialsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MaterialsTableAdapter As WindowsApplication101.materialsDataSetTableAdapters.materialsTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication101.materialsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MaterialsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
