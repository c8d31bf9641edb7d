<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblWordPhrase = New System.Windows.Forms.Label
        Me.TblPuzzlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pzl_DataSet = New WordSplitter.pzl_DataSet
        Me.txtWIP = New System.Windows.Forms.TextBox
        Me.lblSixFound = New System.Windows.Forms.Label
        Me.txtSixFound = New System.Windows.Forms.TextBox
        Me.lblFiveFound = New System.Windows.Forms.Label
        Me.lblFourFound = New System.Windows.Forms.Label
        Me.txtFiveFound = New System.Windows.Forms.TextBox
        Me.txtFourFound = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TblPuzzlesTableAdapter = New WordSplitter.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter
        Me.TableAdapterManager = New WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtFourAvail = New System.Windows.Forms.TextBox
        Me.txtFiveAvail = New System.Windows.Forms.TextBox
        Me.txtSixAvail = New System.Windows.Forms.TextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnOpen = New System.Windows.Forms.ToolStripButton
        Me.btnCreate = New System.Windows.Forms.ToolStripButton
        Me.btnPrint = New System.Windows.Forms.ToolStripButton
        Me.btnDictionary = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.HowToPlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutWordSplitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.stsMessage = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.picSplash = New System.Windows.Forms.PictureBox
        Me.btnHint = New System.Windows.Forms.Button
        Me.txtHintWord = New System.Windows.Forms.Label
        Me.txtHintBuild = New System.Windows.Forms.Label
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.picSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblWordPhrase
        '
        Me.lblWordPhrase.BackColor = System.Drawing.Color.Transparent
        Me.lblWordPhrase.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "WordPhrase", True))
        Me.lblWordPhrase.Font = New System.Drawing.Font("Comic Sans MS", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWordPhrase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblWordPhrase.Location = New System.Drawing.Point(55, 50)
        Me.lblWordPhrase.Name = "lblWordPhrase"
        Me.lblWordPhrase.Size = New System.Drawing.Size(519, 68)
        Me.lblWordPhrase.TabIndex = 3
        Me.lblWordPhrase.Text = "Label1"
        Me.lblWordPhrase.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        'txtWIP
        '
        Me.txtWIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtWIP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWIP.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWIP.Location = New System.Drawing.Point(203, 155)
        Me.txtWIP.Name = "txtWIP"
        Me.txtWIP.Size = New System.Drawing.Size(213, 30)
        Me.txtWIP.TabIndex = 4
        Me.txtWIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSixFound
        '
        Me.lblSixFound.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSixFound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblSixFound.Location = New System.Drawing.Point(413, 236)
        Me.lblSixFound.Name = "lblSixFound"
        Me.lblSixFound.Size = New System.Drawing.Size(169, 22)
        Me.lblSixFound.TabIndex = 24
        Me.lblSixFound.Text = " "
        Me.lblSixFound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSixFound
        '
        Me.txtSixFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtSixFound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSixFound.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "SixFound", True))
        Me.txtSixFound.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSixFound.Location = New System.Drawing.Point(423, 272)
        Me.txtSixFound.Multiline = True
        Me.txtSixFound.Name = "txtSixFound"
        Me.txtSixFound.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSixFound.Size = New System.Drawing.Size(151, 171)
        Me.txtSixFound.TabIndex = 23
        Me.txtSixFound.TabStop = False
        '
        'lblFiveFound
        '
        Me.lblFiveFound.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiveFound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFiveFound.Location = New System.Drawing.Point(233, 236)
        Me.lblFiveFound.Name = "lblFiveFound"
        Me.lblFiveFound.Size = New System.Drawing.Size(159, 22)
        Me.lblFiveFound.TabIndex = 22
        Me.lblFiveFound.Text = " "
        Me.lblFiveFound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFourFound
        '
        Me.lblFourFound.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourFound.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFourFound.Location = New System.Drawing.Point(50, 236)
        Me.lblFourFound.Name = "lblFourFound"
        Me.lblFourFound.Size = New System.Drawing.Size(158, 22)
        Me.lblFourFound.TabIndex = 21
        Me.lblFourFound.Text = " "
        Me.lblFourFound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFiveFound
        '
        Me.txtFiveFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFiveFound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFiveFound.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FiveFound", True))
        Me.txtFiveFound.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiveFound.Location = New System.Drawing.Point(236, 272)
        Me.txtFiveFound.Multiline = True
        Me.txtFiveFound.Name = "txtFiveFound"
        Me.txtFiveFound.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFiveFound.Size = New System.Drawing.Size(156, 171)
        Me.txtFiveFound.TabIndex = 20
        Me.txtFiveFound.TabStop = False
        '
        'txtFourFound
        '
        Me.txtFourFound.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFourFound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFourFound.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FourFound", True))
        Me.txtFourFound.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFourFound.Location = New System.Drawing.Point(53, 272)
        Me.txtFourFound.Multiline = True
        Me.txtFourFound.Name = "txtFourFound"
        Me.txtFourFound.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFourFound.Size = New System.Drawing.Size(155, 171)
        Me.txtFourFound.TabIndex = 19
        Me.txtFourFound.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(188, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 23)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Type your word and hit 'Enter'..."
        '
        'TblPuzzlesTableAdapter
        '
        Me.TblPuzzlesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_6TableAdapter = Nothing
        Me.TableAdapterManager.tblHelpTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Me.TblPuzzlesTableAdapter
        Me.TableAdapterManager.UpdateOrder = WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(6, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
        '
        'txtFourAvail
        '
        Me.txtFourAvail.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFourAvail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFourAvail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FourLtrWords", True))
        Me.txtFourAvail.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFourAvail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFourAvail.Location = New System.Drawing.Point(128, 518)
        Me.txtFourAvail.Name = "txtFourAvail"
        Me.txtFourAvail.Size = New System.Drawing.Size(24, 16)
        Me.txtFourAvail.TabIndex = 28
        Me.txtFourAvail.TabStop = False
        '
        'txtFiveAvail
        '
        Me.txtFiveAvail.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFiveAvail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFiveAvail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FiveLtrWords", True))
        Me.txtFiveAvail.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiveAvail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtFiveAvail.Location = New System.Drawing.Point(336, 518)
        Me.txtFiveAvail.Name = "txtFiveAvail"
        Me.txtFiveAvail.Size = New System.Drawing.Size(24, 16)
        Me.txtFiveAvail.TabIndex = 29
        Me.txtFiveAvail.TabStop = False
        '
        'txtSixAvail
        '
        Me.txtSixAvail.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtSixAvail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSixAvail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "SixLtrWords", True))
        Me.txtSixAvail.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSixAvail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtSixAvail.Location = New System.Drawing.Point(558, 518)
        Me.txtSixAvail.Name = "txtSixAvail"
        Me.txtSixAvail.Size = New System.Drawing.Size(24, 16)
        Me.txtSixAvail.TabIndex = 30
        Me.txtSixAvail.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.btnCreate, Me.btnPrint, Me.btnDictionary, Me.ToolStripDropDownButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(622, 26)
        Me.ToolStrip1.TabIndex = 31
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnOpen
        '
        Me.btnOpen.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.Image = My.Resources.Resources.VSFolder_open
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(105, 23)
        Me.btnOpen.Text = "&Open Puzzle"
        '
        'btnCreate
        '
        Me.btnCreate.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Image = My.Resources.Resources.document
        Me.btnCreate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(115, 23)
        Me.btnCreate.Text = "&Create Puzzle"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = My.Resources.Resources.printer
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(104, 23)
        Me.btnPrint.Text = "&Print Puzzle"
        Me.btnPrint.Visible = False
        '
        'btnDictionary
        '
        Me.btnDictionary.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDictionary.Image = My.Resources.Resources.Webcontrol_Editorzone
        Me.btnDictionary.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDictionary.Name = "btnDictionary"
        Me.btnDictionary.Size = New System.Drawing.Size(93, 23)
        Me.btnDictionary.Text = "&Dictionary"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToPlayToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutWordSplitterToolStripMenuItem})
        Me.ToolStripDropDownButton1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.Help
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(66, 23)
        Me.ToolStripDropDownButton1.Text = "&Help"
        '
        'HowToPlayToolStripMenuItem
        '
        Me.HowToPlayToolStripMenuItem.ForeColor = System.Drawing.Color.Navy
        Me.HowToPlayToolStripMenuItem.Name = "HowToPlayToolStripMenuItem"
        Me.HowToPlayToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.HowToPlayToolStripMenuItem.Text = "H&ow to Play"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(210, 6)
        '
        'AboutWordSplitterToolStripMenuItem
        '
        Me.AboutWordSplitterToolStripMenuItem.ForeColor = System.Drawing.Color.Navy
        Me.AboutWordSplitterToolStripMenuItem.Name = "AboutWordSplitterToolStripMenuItem"
        Me.AboutWordSplitterToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.AboutWordSplitterToolStripMenuItem.Text = "&About WordSplitter"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 492)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(622, 22)
        Me.StatusStrip1.TabIndex = 32
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsMessage
        '
        Me.stsMessage.BackColor = System.Drawing.SystemColors.Control
        Me.stsMessage.Name = "stsMessage"
        Me.stsMessage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.stsMessage.Size = New System.Drawing.Size(10, 17)
        Me.stsMessage.Text = " "
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(39, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 28)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "4 Lettered Words"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(222, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 28)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "5 Lettered Words"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(411, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 28)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "6 Lettered Words"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'picSplash
        '
        Me.picSplash.Image = My.Resources.Resources.frmMain_splash
        Me.picSplash.Location = New System.Drawing.Point(23, 50)
        Me.picSplash.Name = "picSplash"
        Me.picSplash.Size = New System.Drawing.Size(573, 414)
        Me.picSplash.TabIndex = 36
        Me.picSplash.TabStop = False
        '
        'btnHint
        '
        Me.btnHint.Location = New System.Drawing.Point(461, 162)
        Me.btnHint.Name = "btnHint"
        Me.btnHint.Size = New System.Drawing.Size(75, 23)
        Me.btnHint.TabIndex = 37
        Me.btnHint.Text = "&Hint"
        Me.btnHint.UseVisualStyleBackColor = True
        '
        'txtHintWord
        '
        Me.txtHintWord.AutoSize = True
        Me.txtHintWord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtHintWord.Location = New System.Drawing.Point(96, 327)
        Me.txtHintWord.Name = "txtHintWord"
        Me.txtHintWord.Size = New System.Drawing.Size(41, 15)
        Me.txtHintWord.TabIndex = 38
        Me.txtHintWord.Text = "Label5"
        '
        'txtHintBuild
        '
        Me.txtHintBuild.AutoSize = True
        Me.txtHintBuild.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtHintBuild.Location = New System.Drawing.Point(96, 342)
        Me.txtHintBuild.Name = "txtHintBuild"
        Me.txtHintBuild.Size = New System.Drawing.Size(41, 15)
        Me.txtHintBuild.TabIndex = 39
        Me.txtHintBuild.Text = "Label5"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(622, 514)
        Me.Controls.Add(Me.picSplash)
        Me.Controls.Add(Me.btnHint)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.txtSixAvail)
        Me.Controls.Add(Me.txtFiveAvail)
        Me.Controls.Add(Me.txtFourAvail)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSixFound)
        Me.Controls.Add(Me.txtSixFound)
        Me.Controls.Add(Me.lblFiveFound)
        Me.Controls.Add(Me.lblFourFound)
        Me.Controls.Add(Me.txtFiveFound)
        Me.Controls.Add(Me.txtFourFound)
        Me.Controls.Add(Me.txtWIP)
        Me.Controls.Add(Me.lblWordPhrase)
        Me.Controls.Add(Me.txtHintBuild)
        Me.Controls.Add(Me.txtHintWord)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Word Splitter!"
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.picSplash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pzl_DataSet As WordSplitter.pzl_DataSet
    Friend WithEvents TblPuzzlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPuzzlesTableAdapter As WordSplitter.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter
    Friend WithEvents TableAdapterManager As WordSplitter.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents lblWordPhrase As System.Windows.Forms.Label
    Friend WithEvents txtWIP As System.Windows.Forms.TextBox
    Friend WithEvents lblSixFound As System.Windows.Forms.Label
    Friend WithEvents txtSixFound As System.Windows.Forms.TextBox
    Friend WithEvents lblFiveFound As System.Windows.Forms.Label
    Friend WithEvents lblFourFound As System.Windows.Forms.Label
    Friend WithEvents txtFiveFound As System.Windows.Forms.TextBox
    Friend WithEvents txtFourFound As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtFourAvail As System.Windows.Forms.TextBox
    Friend WithEvents txtFiveAvail As System.Windows.Forms.TextBox
    Friend WithEvents txtSixAvail As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCreate As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stsMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnDictionary As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HowToPlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutWordSplitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picSplash As System.Windows.Forms.PictureBox
    Friend WithEvents btnHint As System.Windows.Forms.Button
    Friend WithEvents txtHintWord As System.Windows.Forms.Label
    Friend WithEvents txtHintBuild As System.Windows.Forms.Label

End Class
