<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDictionary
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
        Me.Pzl_DataSet = New WordSplitter.pzl_DataSet()
        Me.TableAdapterManager = New WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager()
        Me.TblDictionary_4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDictionary_4TableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter()
        Me.TblDictionary_4DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TblDictionary_5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDictionary_5TableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter()
        Me.TblDictionary_5DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TblDictionary_6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDictionary_6TableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblDictionary_6TableAdapter()
        Me.TblDictionary_6DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.stsMessage = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_4DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_5DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_6DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Me.TblDictionary_4TableAdapter
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Me.TblDictionary_5TableAdapter
        Me.TableAdapterManager.tblDictionary_6TableAdapter = Me.TblDictionary_6TableAdapter
        Me.TableAdapterManager.tblHelpTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblDictionary_4DataGridView
        '
        Me.TblDictionary_4DataGridView.AllowUserToAddRows = False
        Me.TblDictionary_4DataGridView.AutoGenerateColumns = False
        Me.TblDictionary_4DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TblDictionary_4DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TblDictionary_4DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblDictionary_4DataGridView.ColumnHeadersVisible = False
        Me.TblDictionary_4DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.TblDictionary_4DataGridView.DataSource = Me.TblDictionary_4BindingSource
        Me.TblDictionary_4DataGridView.Location = New System.Drawing.Point(20, 64)
        Me.TblDictionary_4DataGridView.Name = "TblDictionary_4DataGridView"
        Me.TblDictionary_4DataGridView.RowHeadersWidth = 24
        Me.TblDictionary_4DataGridView.Size = New System.Drawing.Size(160, 300)
        Me.TblDictionary_4DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Word"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Word"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'TblDictionary_4BindingSource
        '
        Me.TblDictionary_4BindingSource.DataMember = "tblDictionary_4"
        Me.TblDictionary_4BindingSource.DataSource = Me.Pzl_DataSet
        '
        'TblDictionary_4TableAdapter
        '
        Me.TblDictionary_4TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(20, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 26)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "4 Lettered Words"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TblDictionary_5DataGridView
        '
        Me.TblDictionary_5DataGridView.AllowUserToAddRows = False
        Me.TblDictionary_5DataGridView.AutoGenerateColumns = False
        Me.TblDictionary_5DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TblDictionary_5DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TblDictionary_5DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblDictionary_5DataGridView.ColumnHeadersVisible = False
        Me.TblDictionary_5DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.TblDictionary_5DataGridView.DataSource = Me.TblDictionary_5BindingSource
        Me.TblDictionary_5DataGridView.Location = New System.Drawing.Point(200, 64)
        Me.TblDictionary_5DataGridView.Name = "TblDictionary_5DataGridView"
        Me.TblDictionary_5DataGridView.RowHeadersWidth = 24
        Me.TblDictionary_5DataGridView.Size = New System.Drawing.Size(160, 300)
        Me.TblDictionary_5DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Word"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Word"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'TblDictionary_5BindingSource
        '
        Me.TblDictionary_5BindingSource.DataMember = "tblDictionary_5"
        Me.TblDictionary_5BindingSource.DataSource = Me.Pzl_DataSet
        '
        'TblDictionary_5TableAdapter
        '
        Me.TblDictionary_5TableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(200, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 26)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "5 Lettered Words"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TblDictionary_6DataGridView
        '
        Me.TblDictionary_6DataGridView.AllowUserToAddRows = False
        Me.TblDictionary_6DataGridView.AutoGenerateColumns = False
        Me.TblDictionary_6DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TblDictionary_6DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TblDictionary_6DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblDictionary_6DataGridView.ColumnHeadersVisible = False
        Me.TblDictionary_6DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.TblDictionary_6DataGridView.DataSource = Me.TblDictionary_6BindingSource
        Me.TblDictionary_6DataGridView.Location = New System.Drawing.Point(380, 64)
        Me.TblDictionary_6DataGridView.Name = "TblDictionary_6DataGridView"
        Me.TblDictionary_6DataGridView.RowHeadersWidth = 24
        Me.TblDictionary_6DataGridView.Size = New System.Drawing.Size(160, 300)
        Me.TblDictionary_6DataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Word"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Word"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'TblDictionary_6BindingSource
        '
        Me.TblDictionary_6BindingSource.DataMember = "tblDictionary_6"
        Me.TblDictionary_6BindingSource.DataSource = Me.Pzl_DataSet
        '
        'TblDictionary_6TableAdapter
        '
        Me.TblDictionary_6TableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(380, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "6 Lettered Words"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave, Me.btnAdd})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(560, 26)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Navy
        Me.btnSave.Image = My.Resources.Resources.Save
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(60, 23)
        Me.btnSave.Text = "&Save"
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.Navy
        Me.btnAdd.Image = My.Resources.Resources.document
        Me.btnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 23)
        Me.btnAdd.Text = "&Add Word"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 378)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(560, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsMessage
        '
        Me.stsMessage.Name = "stsMessage"
        Me.stsMessage.Size = New System.Drawing.Size(10, 17)
        Me.stsMessage.Text = " "
        '
        'frmDictionary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(560, 400)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TblDictionary_6DataGridView)
        Me.Controls.Add(Me.TblDictionary_5DataGridView)
        Me.Controls.Add(Me.TblDictionary_4DataGridView)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDictionary"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Word Splitter - Dictionary"
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_4DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_5DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_6DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pzl_DataSet As WordSplitter.pzl_DataSet
    Friend WithEvents TableAdapterManager As WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblDictionary_4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDictionary_4TableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter
    Friend WithEvents TblDictionary_4DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TblDictionary_5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDictionary_5TableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter
    Friend WithEvents TblDictionary_5DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TblDictionary_6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDictionary_6TableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblDictionary_6TableAdapter
    Friend WithEvents TblDictionary_6DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stsMessage As System.Windows.Forms.ToolStripStatusLabel
End Class
