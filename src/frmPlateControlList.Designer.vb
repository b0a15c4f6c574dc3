<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPlateControlList
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlateControlList))
        Me.DataSet1 = New ZenveNo.DataSet1()
        Me.PlateControlListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlateControlListTableAdapter = New ZenveNo.DataSet1TableAdapters.PlateControlListTableAdapter()
        Me.PlateControlListBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PlateControlListBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PlateControlListDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LogSNTextBox = New System.Windows.Forms.TextBox()
        Me.PlateNumTextBox = New System.Windows.Forms.TextBox()
        Me.ControlModeCheckBox = New System.Windows.Forms.CheckBox()
        Me.UnitNameTextBox = New System.Windows.Forms.TextBox()
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox()
        Dim LogSNLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PlateNumLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim UnitNameLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim DescriptionLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateControlListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlateControlListBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlateControlListBindingNavigator.SuspendLayout()
        CType(Me.PlateControlListDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlateControlListBindingSource
        '
        Me.PlateControlListBindingSource.DataMember = "PlateControlList"
        Me.PlateControlListBindingSource.DataSource = Me.DataSet1
        '
        'PlateControlListTableAdapter
        '
        Me.PlateControlListTableAdapter.ClearBeforeFill = True
        '
        'PlateControlListBindingNavigator
        '
        Me.PlateControlListBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PlateControlListBindingNavigator.BindingSource = Me.PlateControlListBindingSource
        Me.PlateControlListBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PlateControlListBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PlateControlListBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PlateControlListBindingNavigatorSaveItem})
        Me.PlateControlListBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PlateControlListBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PlateControlListBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PlateControlListBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PlateControlListBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PlateControlListBindingNavigator.Name = "PlateControlListBindingNavigator"
        Me.PlateControlListBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PlateControlListBindingNavigator.Size = New System.Drawing.Size(847, 25)
        Me.PlateControlListBindingNavigator.TabIndex = 0
        Me.PlateControlListBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到最前面"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一個"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Microsoft JhengHei UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "目前的位置"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 22)
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目總數"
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
        Me.BindingNavigatorMoveNextItem.Text = "移到下一個"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最後面"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(51, 22)
        Me.BindingNavigatorAddNewItem.Text = "新增"
        Me.BindingNavigatorAddNewItem.ToolTipText = "新增"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(51, 22)
        Me.BindingNavigatorDeleteItem.Text = "刪除"
        '
        'PlateControlListBindingNavigatorSaveItem
        '
        Me.PlateControlListBindingNavigatorSaveItem.Image = CType(resources.GetObject("PlateControlListBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PlateControlListBindingNavigatorSaveItem.Name = "PlateControlListBindingNavigatorSaveItem"
        Me.PlateControlListBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 22)
        Me.PlateControlListBindingNavigatorSaveItem.Text = "儲存"
        Me.PlateControlListBindingNavigatorSaveItem.ToolTipText = "儲存"
        '
        'PlateControlListDataGridView
        '
        Me.PlateControlListDataGridView.AutoGenerateColumns = False
        Me.PlateControlListDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PlateControlListDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.PlateControlListDataGridView.DataSource = Me.PlateControlListBindingSource
        Me.PlateControlListDataGridView.Location = New System.Drawing.Point(12, 123)
        Me.PlateControlListDataGridView.AllowUserToAddRows = False
        Me.PlateControlListDataGridView.Name = "PlateControlListDataGridView"
        Me.PlateControlListDataGridView.RowTemplate.Height = 24
        Me.PlateControlListDataGridView.Size = New System.Drawing.Size(823, 560)
        Me.PlateControlListDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LogSN"
        Me.DataGridViewTextBoxColumn1.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "紀錄編號"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "PlateNum"
        Me.DataGridViewTextBoxColumn2.HeaderText = "車牌號碼"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "ControlMode"
        Me.DataGridViewCheckBoxColumn1.FillWeight = 80.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "名單模式"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "UnitName"
        Me.DataGridViewTextBoxColumn3.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "單位名稱"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn4.FillWeight = 360.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "管控描述"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 360
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UnitNameTextBox)
        Me.GroupBox1.Controls.Add(Me.DescriptionTextBox)
        Me.GroupBox1.Controls.Add(DescriptionLabel)
        Me.GroupBox1.Controls.Add(UnitNameLabel)
        Me.GroupBox1.Controls.Add(Me.ControlModeCheckBox)
        Me.GroupBox1.Controls.Add(PlateNumLabel)
        Me.GroupBox1.Controls.Add(Me.PlateNumTextBox)
        Me.GroupBox1.Controls.Add(LogSNLabel)
        Me.GroupBox1.Controls.Add(Me.LogSNTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(823, 89)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "管控參數"
        '
        'LogSNLabel
        '
        LogSNLabel.AutoSize = True
        LogSNLabel.Location = New System.Drawing.Point(6, 19)
        LogSNLabel.Name = "LogSNLabel"
        LogSNLabel.Size = New System.Drawing.Size(59, 16)
        LogSNLabel.TabIndex = 0
        LogSNLabel.Text = "紀錄編號:"
        '
        'LogSNTextBox
        '
        Me.LogSNTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlateControlListBindingSource, "LogSN", True))
        Me.LogSNTextBox.Location = New System.Drawing.Point(65, 16)
        Me.LogSNTextBox.Name = "LogSNTextBox"
        Me.LogSNTextBox.ReadOnly = True
        Me.LogSNTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LogSNTextBox.TabIndex = 1
        '
        'PlateNumLabel
        '
        PlateNumLabel.AutoSize = True
        PlateNumLabel.Location = New System.Drawing.Point(6, 55)
        PlateNumLabel.Name = "PlateNumLabel"
        PlateNumLabel.Size = New System.Drawing.Size(59, 16)
        PlateNumLabel.TabIndex = 2
        PlateNumLabel.Text = "車牌號碼:"
        '
        'PlateNumTextBox
        '
        Me.PlateNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlateControlListBindingSource, "PlateNum", True))
        Me.PlateNumTextBox.Location = New System.Drawing.Point(65, 52)
        Me.PlateNumTextBox.Name = "PlateNumTextBox"
        Me.PlateNumTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PlateNumTextBox.TabIndex = 3
        '
        'ControlModeCheckBox
        '
        Me.ControlModeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PlateControlListBindingSource, "ControlMode", True))
        Me.ControlModeCheckBox.Location = New System.Drawing.Point(530, 16)
        Me.ControlModeCheckBox.Name = "ControlModeCheckBox"
        Me.ControlModeCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.ControlModeCheckBox.TabIndex = 5
        Me.ControlModeCheckBox.Text = "黑名單管控"
        Me.ControlModeCheckBox.UseVisualStyleBackColor = True
        '
        'UnitNameLabel
        '
        UnitNameLabel.AutoSize = True
        UnitNameLabel.Location = New System.Drawing.Point(228, 19)
        UnitNameLabel.Name = "UnitNameLabel"
        UnitNameLabel.Size = New System.Drawing.Size(59, 16)
        UnitNameLabel.TabIndex = 6
        UnitNameLabel.Text = "單位名稱:"
        '
        'UnitNameTextBox
        '
        Me.UnitNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlateControlListBindingSource, "UnitName", True))
        Me.UnitNameTextBox.Location = New System.Drawing.Point(287, 16)
        Me.UnitNameTextBox.Name = "UnitNameTextBox"
        Me.UnitNameTextBox.Size = New System.Drawing.Size(155, 23)
        Me.UnitNameTextBox.TabIndex = 7
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(228, 55)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(59, 16)
        DescriptionLabel.TabIndex = 8
        DescriptionLabel.Text = "管控描述:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlateControlListBindingSource, "Description", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(287, 52)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.Size = New System.Drawing.Size(530, 23)
        Me.DescriptionTextBox.TabIndex = 9
        '
        'frmPlateControlList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(847, 690)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PlateControlListDataGridView)
        Me.Controls.Add(Me.PlateControlListBindingNavigator)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "frmPlateControlList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "車牌黑白名單管控列表"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlateControlListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlateControlListBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlateControlListBindingNavigator.ResumeLayout(False)
        Me.PlateControlListBindingNavigator.PerformLayout()
        CType(Me.PlateControlListDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataSet1 As DataSet1
    Friend WithEvents PlateControlListBindingSource As BindingSource
    Friend WithEvents PlateControlListTableAdapter As DataSet1TableAdapters.PlateControlListTableAdapter
    Friend WithEvents PlateControlListBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents PlateControlListBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents PlateControlListDataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents UnitNameTextBox As TextBox
    Friend WithEvents DescriptionTextBox As TextBox
    Friend WithEvents ControlModeCheckBox As CheckBox
    Friend WithEvents PlateNumTextBox As TextBox
    Friend WithEvents LogSNTextBox As TextBox
End Class
