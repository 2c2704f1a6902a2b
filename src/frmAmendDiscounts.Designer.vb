<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAmendDiscounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAmendDiscounts))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DiscountMatrixDataGridView = New System.Windows.Forms.DataGridView()
        Me.DiscountMatrixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CynovikDiscMatrix = New ValviRa.CynovikDiscMatrix()
        Me.DiscountMatrixBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.DiscountMatrixBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.btnChooseConfigPath = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnChooseSPIncoming = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtConfigPath = New System.Windows.Forms.TextBox()
        Me.chkUseLocations = New System.Windows.Forms.CheckBox()
        Me.chkLookupStockCode = New System.Windows.Forms.CheckBox()
        Me.txtSPFile = New System.Windows.Forms.TextBox()
        Me.txtSupplierCode = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DiscountMatrixDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountMatrixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CynovikDiscMatrix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiscountMatrixBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DiscountMatrixBindingNavigator.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(602, 496)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DiscountMatrixDataGridView)
        Me.TabPage2.Controls.Add(Me.DiscountMatrixBindingNavigator)
        Me.TabPage2.ImageIndex = 2
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(594, 469)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Discount Matrix"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DiscountMatrixDataGridView
        '
        Me.DiscountMatrixDataGridView.AutoGenerateColumns = False
        Me.DiscountMatrixDataGridView.AllowUserToAddRows = False
        Me.DiscountMatrixDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DiscountMatrixDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.DiscountMatrixDataGridView.DataSource = Me.DiscountMatrixBindingSource
        Me.DiscountMatrixDataGridView.Location = New System.Drawing.Point(6, 31)
        Me.DiscountMatrixDataGridView.Name = "DiscountMatrixDataGridView"
        Me.DiscountMatrixDataGridView.Size = New System.Drawing.Size(343, 412)
        Me.DiscountMatrixDataGridView.TabIndex = 3
        '
        'DiscountMatrixBindingSource
        '
        Me.DiscountMatrixBindingSource.DataMember = "DiscountMatrix"
        Me.DiscountMatrixBindingSource.DataSource = Me.CynovikDiscMatrix
        '
        'CynovikDiscMatrix
        '
        Me.CynovikDiscMatrix.DataSetName = "CynovikDiscMatrix"
        Me.CynovikDiscMatrix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DiscountMatrixBindingNavigator
        '
        Me.DiscountMatrixBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DiscountMatrixBindingNavigator.BindingSource = Me.DiscountMatrixBindingSource
        Me.DiscountMatrixBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DiscountMatrixBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DiscountMatrixBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DiscountMatrixBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.DiscountMatrixBindingNavigator.Location = New System.Drawing.Point(3, 3)
        Me.DiscountMatrixBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DiscountMatrixBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DiscountMatrixBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DiscountMatrixBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DiscountMatrixBindingNavigator.Name = "DiscountMatrixBindingNavigator"
        Me.DiscountMatrixBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DiscountMatrixBindingNavigator.Size = New System.Drawing.Size(588, 25)
        Me.DiscountMatrixBindingNavigator.TabIndex = 2
        Me.DiscountMatrixBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'DiscountMatrixBindingNavigatorSaveItem
        '
        Me.DiscountMatrixBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DiscountMatrixBindingNavigatorSaveItem.Image = CType(resources.GetObject("DiscountMatrixBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DiscountMatrixBindingNavigatorSaveItem.Name = "DiscountMatrixBindingNavigatorSaveItem"
        Me.DiscountMatrixBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DiscountMatrixBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Report"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.btnChooseConfigPath)
        Me.TabPage1.Controls.Add(Me.btnChooseSPIncoming)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtConfigPath)
        Me.TabPage1.Controls.Add(Me.chkUseLocations)
        Me.TabPage1.Controls.Add(Me.chkLookupStockCode)
        Me.TabPage1.Controls.Add(Me.txtSPFile)
        Me.TabPage1.Controls.Add(Me.txtSupplierCode)
        Me.TabPage1.ImageIndex = 3
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(594, 469)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Set up"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "StockDPs", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Location = New System.Drawing.Point(191, 141)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 20)
        Me.NumericUpDown1.TabIndex = 12
        Me.NumericUpDown1.Value = My.MySettings.Default.StockDPs
        '
        'btnChooseConfigPath
        '
        Me.btnChooseConfigPath.ImageIndex = 0
        Me.btnChooseConfigPath.ImageList = Me.ImageList1
        Me.btnChooseConfigPath.Location = New System.Drawing.Point(551, 167)
        Me.btnChooseConfigPath.Name = "btnChooseConfigPath"
        Me.btnChooseConfigPath.Size = New System.Drawing.Size(25, 23)
        Me.btnChooseConfigPath.TabIndex = 11
        Me.btnChooseConfigPath.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "folders16_h.ico")
        Me.ImageList1.Images.SetKeyName(1, "open16_h.ico")
        Me.ImageList1.Images.SetKeyName(2, "add_to_list16_h.ico")
        Me.ImageList1.Images.SetKeyName(3, "preferences16_h.ico")
        '
        'btnChooseSPIncoming
        '
        Me.btnChooseSPIncoming.ImageIndex = 1
        Me.btnChooseSPIncoming.ImageList = Me.ImageList1
        Me.btnChooseSPIncoming.Location = New System.Drawing.Point(551, 68)
        Me.btnChooseSPIncoming.Name = "btnChooseSPIncoming"
        Me.btnChooseSPIncoming.Size = New System.Drawing.Size(25, 23)
        Me.btnChooseSPIncoming.TabIndex = 10
        Me.btnChooseSPIncoming.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 172)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Config Path"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Stock Qty Decimal Places"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "SP Incoming File"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Supplier code for Cynovik "
        '
        'txtConfigPath
        '
        Me.txtConfigPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConfigPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtConfigPath.Location = New System.Drawing.Point(191, 169)
        Me.txtConfigPath.Name = "txtConfigPath"
        Me.txtConfigPath.Size = New System.Drawing.Size(354, 20)
        Me.txtConfigPath.TabIndex = 8
        Me.txtConfigPath.Text = My.MySettings.Default.ConfigPath
        '
        'chkUseLocations
        '
        Me.chkUseLocations.AutoSize = True
        Me.chkUseLocations.Checked = My.MySettings.Default.UseLocations
        Me.chkUseLocations.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseLocations.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "UseLocations", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkUseLocations.Location = New System.Drawing.Point(191, 118)
        Me.chkUseLocations.Name = "chkUseLocations"
        Me.chkUseLocations.Size = New System.Drawing.Size(160, 17)
        Me.chkUseLocations.TabIndex = 5
        Me.chkUseLocations.Text = "I Use Locations in Attache 7"
        Me.chkUseLocations.UseVisualStyleBackColor = True
        '
        'chkLookupStockCode
        '
        Me.chkLookupStockCode.AutoSize = True
        Me.chkLookupStockCode.Checked = My.MySettings.Default.LookupStockCode
        Me.chkLookupStockCode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "LookupStockCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkLookupStockCode.Location = New System.Drawing.Point(191, 95)
        Me.chkLookupStockCode.Name = "chkLookupStockCode"
        Me.chkLookupStockCode.Size = New System.Drawing.Size(193, 17)
        Me.chkLookupStockCode.TabIndex = 4
        Me.chkLookupStockCode.Text = "Lookup Stock Code from Attache 7"
        Me.chkLookupStockCode.UseVisualStyleBackColor = True
        '
        'txtSPFile
        '
        Me.txtSPFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SPFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSPFile.Location = New System.Drawing.Point(191, 68)
        Me.txtSPFile.Name = "txtSPFile"
        Me.txtSPFile.Size = New System.Drawing.Size(354, 20)
        Me.txtSPFile.TabIndex = 3
        Me.txtSPFile.Text = My.MySettings.Default.SPFile
        '
        'txtSupplierCode
        '
        Me.txtSupplierCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "CynovikSupplierCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtSupplierCode.Location = New System.Drawing.Point(191, 41)
        Me.txtSupplierCode.Name = "txtSupplierCode"
        Me.txtSupplierCode.Size = New System.Drawing.Size(100, 20)
        Me.txtSupplierCode.TabIndex = 0
        Me.txtSupplierCode.Text = My.MySettings.Default.CynovikSupplierCode
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DiscountMatrixCode"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Discount Code"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DiscountPerc"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Discount %"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'frmAmendDiscounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 514)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAmendDiscounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cynovik Pricing Setup"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DiscountMatrixDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountMatrixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CynovikDiscMatrix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiscountMatrixBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DiscountMatrixBindingNavigator.ResumeLayout(False)
        Me.DiscountMatrixBindingNavigator.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CynovikDiscMatrix As ValviRa.CynovikDiscMatrix
    Friend WithEvents DiscountMatrixBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DiscountMatrixDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DiscountMatrixBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DiscountMatrixBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSupplierCode As System.Windows.Forms.TextBox
    Friend WithEvents txtSPFile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkLookupStockCode As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseLocations As System.Windows.Forms.CheckBox
    Friend WithEvents btnChooseSPIncoming As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtConfigPath As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnChooseConfigPath As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
