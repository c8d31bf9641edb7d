<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Pzl_DataSet = New WordSplitter.pzl_DataSet
        Me.TblHelpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblHelpTableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblHelpTableAdapter
        Me.TableAdapterManager = New WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager
        Me.TblHelpDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBox1 = New System.Windows.Forms.TextBox
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblHelpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblHelpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblHelpBindingSource
        '
        Me.TblHelpBindingSource.DataMember = "tblHelp"
        Me.TblHelpBindingSource.DataSource = Me.Pzl_DataSet
        '
        'TblHelpTableAdapter
        '
        Me.TblHelpTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_6TableAdapter = Nothing
        Me.TableAdapterManager.tblHelpTableAdapter = Me.TblHelpTableAdapter
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblHelpDataGridView
        '
        Me.TblHelpDataGridView.AllowUserToAddRows = False
        Me.TblHelpDataGridView.AllowUserToDeleteRows = False
        Me.TblHelpDataGridView.AllowUserToResizeColumns = False
        Me.TblHelpDataGridView.AllowUserToResizeRows = False
        Me.TblHelpDataGridView.AutoGenerateColumns = False
        Me.TblHelpDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TblHelpDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblHelpDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TblHelpDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblHelpDataGridView.ColumnHeadersVisible = False
        Me.TblHelpDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TblHelpDataGridView.DataSource = Me.TblHelpBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblHelpDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.TblHelpDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.TblHelpDataGridView.Location = New System.Drawing.Point(45, 67)
        Me.TblHelpDataGridView.Name = "TblHelpDataGridView"
        Me.TblHelpDataGridView.RowHeadersVisible = False
        Me.TblHelpDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblHelpDataGridView.Size = New System.Drawing.Size(176, 251)
        Me.TblHelpDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "HelpID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "HelpID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Topic"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Topic"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 184
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Detail"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Detail"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblHelpBindingSource, "Detail", True))
        Me.TextBox1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(255, 67)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(366, 251)
        Me.TextBox1.TabIndex = 2
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.WordSplitter.My.Resources.Resources.frmHelp_background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(658, 359)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TblHelpDataGridView)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Word Splitter Help"
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblHelpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblHelpDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pzl_DataSet As WordSplitter.pzl_DataSet
    Friend WithEvents TblHelpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblHelpTableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblHelpTableAdapter
    Friend WithEvents TableAdapterManager As WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblHelpDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
