<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreate))
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtWIP = New System.Windows.Forms.TextBox()
        Me.txtFourFound = New System.Windows.Forms.TextBox()
        Me.txtFiveFound = New System.Windows.Forms.TextBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.lblFourFound = New System.Windows.Forms.Label()
        Me.lblFiveFound = New System.Windows.Forms.Label()
        Me.TblPuzzlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pzl_DataSet = New WordSplitter.pzl_DataSet()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.stsMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stsProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.lblSixFound = New System.Windows.Forms.Label()
        Me.txtSixFound = New System.Windows.Forms.TextBox()
        Me.TblPuzzlesTableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter()
        Me.TableAdapterManager = New WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager()
        Me.TblDictionary_4TableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter()
        Me.TblDictionary_5TableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter()
        Me.TblDictionary_6TableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblDictionary_6TableAdapter()
        Me.TblDictionary_4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDictionary_5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDictionary_6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.btnSavePlay = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtPuzzleID = New System.Windows.Forms.TextBox()
        Me.lstFour = New System.Windows.Forms.TextBox()
        Me.lstFive = New System.Windows.Forms.TextBox()
        Me.lstSix = New System.Windows.Forms.TextBox()
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.Color.Navy
        Me.btnCalculate.Location = New System.Drawing.Point(287, 114)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(138, 28)
        Me.btnCalculate.TabIndex = 7
        Me.btnCalculate.Text = "&Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtWIP
        '
        Me.txtWIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtWIP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWIP.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWIP.ForeColor = System.Drawing.Color.Navy
        Me.txtWIP.Location = New System.Drawing.Point(38, 85)
        Me.txtWIP.Name = "txtWIP"
        Me.txtWIP.Size = New System.Drawing.Size(384, 23)
        Me.txtWIP.TabIndex = 5
        Me.txtWIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFourFound
        '
        Me.txtFourFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFourFound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFourFound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFourFound.Location = New System.Drawing.Point(75, 142)
        Me.txtFourFound.Multiline = True
        Me.txtFourFound.Name = "txtFourFound"
        Me.txtFourFound.Size = New System.Drawing.Size(63, 20)
        Me.txtFourFound.TabIndex = 9
        Me.txtFourFound.TabStop = False
        '
        'txtFiveFound
        '
        Me.txtFiveFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFiveFound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFiveFound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFiveFound.Location = New System.Drawing.Point(75, 141)
        Me.txtFiveFound.Multiline = True
        Me.txtFiveFound.Name = "txtFiveFound"
        Me.txtFiveFound.Size = New System.Drawing.Size(63, 20)
        Me.txtFiveFound.TabIndex = 10
        Me.txtFiveFound.TabStop = False
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.Navy
        Me.btnClear.Location = New System.Drawing.Point(193, 113)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(87, 28)
        Me.btnClear.TabIndex = 13
        Me.btnClear.Text = "C&lear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'lblFourFound
        '
        Me.lblFourFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblFourFound.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourFound.ForeColor = System.Drawing.Color.Green
        Me.lblFourFound.Location = New System.Drawing.Point(166, 163)
        Me.lblFourFound.Name = "lblFourFound"
        Me.lblFourFound.Size = New System.Drawing.Size(238, 20)
        Me.lblFourFound.TabIndex = 14
        Me.lblFourFound.Text = "  "
        '
        'lblFiveFound
        '
        Me.lblFiveFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblFiveFound.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiveFound.ForeColor = System.Drawing.Color.Green
        Me.lblFiveFound.Location = New System.Drawing.Point(166, 191)
        Me.lblFiveFound.Name = "lblFiveFound"
        Me.lblFiveFound.Size = New System.Drawing.Size(238, 20)
        Me.lblFiveFound.TabIndex = 15
        Me.lblFiveFound.Text = "  "
        '
        'TblPuzzlesBindingSource
        '
        Me.TblPuzzlesBindingSource.DataMember = "tblPuzzles"
        Me.TblPuzzlesBindingSource.DataSource = Me.Pzl_DataSet
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsMessage, Me.stsProgress})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 267)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(459, 25)
        Me.StatusStrip1.TabIndex = 16
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsMessage
        '
        Me.stsMessage.AutoSize = False
        Me.stsMessage.Name = "stsMessage"
        Me.stsMessage.Size = New System.Drawing.Size(255, 20)
        Me.stsMessage.Text = " "
        Me.stsMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stsProgress
        '
        Me.stsProgress.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.stsProgress.Name = "stsProgress"
        Me.stsProgress.Size = New System.Drawing.Size(187, 19)
        Me.stsProgress.Visible = False
        '
        'lblSixFound
        '
        Me.lblSixFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblSixFound.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixFound.ForeColor = System.Drawing.Color.Green
        Me.lblSixFound.Location = New System.Drawing.Point(166, 219)
        Me.lblSixFound.Name = "lblSixFound"
        Me.lblSixFound.Size = New System.Drawing.Size(238, 20)
        Me.lblSixFound.TabIndex = 18
        Me.lblSixFound.Text = "  "
        '
        'txtSixFound
        '
        Me.txtSixFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtSixFound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSixFound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtSixFound.Location = New System.Drawing.Point(99, 142)
        Me.txtSixFound.Multiline = True
        Me.txtSixFound.Name = "txtSixFound"
        Me.txtSixFound.Size = New System.Drawing.Size(63, 20)
        Me.txtSixFound.TabIndex = 17
        Me.txtSixFound.TabStop = False
        '
        'TblPuzzlesTableAdapter
        '
        Me.TblPuzzlesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Me.TblDictionary_4TableAdapter
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Me.TblDictionary_5TableAdapter
        Me.TableAdapterManager.tblDictionary_6TableAdapter = Me.TblDictionary_6TableAdapter
        Me.TableAdapterManager.tblHelpTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Me.TblPuzzlesTableAdapter
        Me.TableAdapterManager.UpdateOrder = WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblDictionary_4TableAdapter
        '
        Me.TblDictionary_4TableAdapter.ClearBeforeFill = True
        '
        'TblDictionary_5TableAdapter
        '
        Me.TblDictionary_5TableAdapter.ClearBeforeFill = True
        '
        'TblDictionary_6TableAdapter
        '
        Me.TblDictionary_6TableAdapter.ClearBeforeFill = True
        '
        'TblDictionary_4BindingSource
        '
        Me.TblDictionary_4BindingSource.DataMember = "tblDictionary_4"
        Me.TblDictionary_4BindingSource.DataSource = Me.Pzl_DataSet
        '
        'TblDictionary_5BindingSource
        '
        Me.TblDictionary_5BindingSource.DataMember = "tblDictionary_5"
        Me.TblDictionary_5BindingSource.DataSource = Me.Pzl_DataSet
        '
        'TblDictionary_6BindingSource
        '
        Me.TblDictionary_6BindingSource.DataMember = "tblDictionary_6"
        Me.TblDictionary_6BindingSource.DataSource = Me.Pzl_DataSet
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave, Me.btnSavePlay})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(459, 26)
        Me.ToolStrip1.TabIndex = 19
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Navy
        Me.btnSave.Image = My.Resources.Resources.Save
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(103, 23)
        Me.btnSave.Text = "&Save Puzzle"
        '
        'btnSavePlay
        '
        Me.btnSavePlay.Enabled = False
        Me.btnSavePlay.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSavePlay.ForeColor = System.Drawing.Color.Navy
        Me.btnSavePlay.Image = My.Resources.Resources.Run
        Me.btnSavePlay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSavePlay.Name = "btnSavePlay"
        Me.btnSavePlay.Size = New System.Drawing.Size(104, 23)
        Me.btnSavePlay.Text = "Save && &Play"
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCancel.Location = New System.Drawing.Point(287, 114)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(138, 28)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'txtPuzzleID
        '
        Me.txtPuzzleID.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtPuzzleID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPuzzleID.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtPuzzleID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "PuzzleID", True))
        Me.txtPuzzleID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtPuzzleID.Location = New System.Drawing.Point(275, 54)
        Me.txtPuzzleID.Name = "txtPuzzleID"
        Me.txtPuzzleID.ReadOnly = True
        Me.txtPuzzleID.Size = New System.Drawing.Size(27, 16)
        Me.txtPuzzleID.TabIndex = 21
        Me.txtPuzzleID.TabStop = False
        '
        'lstFour
        '
        Me.lstFour.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstFour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFour.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstFour.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FourLtrWords", True))
        Me.lstFour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstFour.Location = New System.Drawing.Point(309, 54)
        Me.lstFour.Name = "lstFour"
        Me.lstFour.ReadOnly = True
        Me.lstFour.Size = New System.Drawing.Size(27, 16)
        Me.lstFour.TabIndex = 22
        Me.lstFour.TabStop = False
        '
        'lstFive
        '
        Me.lstFive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstFive.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFive.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstFive.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FiveLtrWords", True))
        Me.lstFive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstFive.Location = New System.Drawing.Point(343, 54)
        Me.lstFive.Name = "lstFive"
        Me.lstFive.ReadOnly = True
        Me.lstFive.Size = New System.Drawing.Size(27, 16)
        Me.lstFive.TabIndex = 23
        Me.lstFive.TabStop = False
        '
        'lstSix
        '
        Me.lstSix.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstSix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstSix.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSix.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "SixLtrWords", True))
        Me.lstSix.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstSix.Location = New System.Drawing.Point(377, 54)
        Me.lstSix.Name = "lstSix"
        Me.lstSix.ReadOnly = True
        Me.lstSix.Size = New System.Drawing.Size(27, 16)
        Me.lstSix.TabIndex = 24
        Me.lstSix.TabStop = False
        '
        'frmCreate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(459, 292)
        Me.Controls.Add(Me.lstSix)
        Me.Controls.Add(Me.lstFive)
        Me.Controls.Add(Me.lstFour)
        Me.Controls.Add(Me.txtPuzzleID)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lblSixFound)
        Me.Controls.Add(Me.txtSixFound)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblFiveFound)
        Me.Controls.Add(Me.lblFourFound)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.txtFiveFound)
        Me.Controls.Add(Me.txtFourFound)
        Me.Controls.Add(Me.txtWIP)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCalculate)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCreate"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Word Splitter - Create a Puzzle"
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents txtWIP As System.Windows.Forms.TextBox
    Friend WithEvents Pzl_DataSet As WordSplitter.pzl_DataSet
    Friend WithEvents TblPuzzlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPuzzlesTableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter
    Friend WithEvents TableAdapterManager As WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblDictionary_4TableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter
    Friend WithEvents TblDictionary_4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDictionary_5TableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter
    Friend WithEvents TblDictionary_5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtFourFound As System.Windows.Forms.TextBox
    Friend WithEvents txtFiveFound As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblFourFound As System.Windows.Forms.Label
    Friend WithEvents lblFiveFound As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stsMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblSixFound As System.Windows.Forms.Label
    Friend WithEvents txtSixFound As System.Windows.Forms.TextBox
    Friend WithEvents TblDictionary_6TableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblDictionary_6TableAdapter
    Friend WithEvents TblDictionary_6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents stsProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtPuzzleID As System.Windows.Forms.TextBox
    Friend WithEvents lstFour As System.Windows.Forms.TextBox
    Friend WithEvents lstFive As System.Windows.Forms.TextBox
    Friend WithEvents lstSix As System.Windows.Forms.TextBox
    Friend WithEvents btnSavePlay As System.Windows.Forms.ToolStripButton
End Class
