<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpecialDay
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SpDateLabel As System.Windows.Forms.Label
        Dim SpTxtLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpecialDay))
        Me.SpecialDayBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.SpecialDayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New ZenveNo.DataSet1()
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
        Me.SpecialDayBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.SpecialDayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SpDateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SpTxtTextBox = New System.Windows.Forms.TextBox()
        Me.SpecialDayTableAdapter = New ZenveNo.DataSet1TableAdapters.SpecialDayTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        SpDateLabel = New System.Windows.Forms.Label()
        SpTxtLabel = New System.Windows.Forms.Label()
        CType(Me.SpecialDayBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpecialDayBindingNavigator.SuspendLayout()
        CType(Me.SpecialDayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialDayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SpDateLabel
        '
        SpDateLabel.AutoSize = True
        SpDateLabel.Location = New System.Drawing.Point(12, 43)
        SpDateLabel.Name = "SpDateLabel"
        SpDateLabel.Size = New System.Drawing.Size(59, 16)
        SpDateLabel.TabIndex = 2
        SpDateLabel.Text = "特殊假日:"
        '
        'SpTxtLabel
        '
        SpTxtLabel.AutoSize = True
        SpTxtLabel.Location = New System.Drawing.Point(248, 43)
        SpTxtLabel.Name = "SpTxtLabel"
        SpTxtLabel.Size = New System.Drawing.Size(59, 16)
        SpTxtLabel.TabIndex = 4
        SpTxtLabel.Text = "假日描述:"
        '
        'SpecialDayBindingNavigator
        '
        Me.SpecialDayBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SpecialDayBindingNavigator.BindingSource = Me.SpecialDayBindingSource
        Me.SpecialDayBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SpecialDayBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SpecialDayBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SpecialDayBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.SpecialDayBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SpecialDayBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SpecialDayBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SpecialDayBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SpecialDayBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SpecialDayBindingNavigator.Name = "SpecialDayBindingNavigator"
        Me.SpecialDayBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SpecialDayBindingNavigator.Size = New System.Drawing.Size(597, 27)
        Me.SpecialDayBindingNavigator.TabIndex = 0
        Me.SpecialDayBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(51, 24)
        Me.BindingNavigatorAddNewItem.Text = "新增"
        '
        'SpecialDayBindingSource
        '
        Me.SpecialDayBindingSource.DataMember = "SpecialDay"
        Me.SpecialDayBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 24)
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目總數"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(51, 24)
        Me.BindingNavigatorDeleteItem.Text = "刪除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "移到最前面"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一個"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "目前的位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一個"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveLastItem.Text = "移到最後面"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'SpecialDayBindingNavigatorSaveItem
        '
        Me.SpecialDayBindingNavigatorSaveItem.Image = CType(resources.GetObject("SpecialDayBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.SpecialDayBindingNavigatorSaveItem.Name = "SpecialDayBindingNavigatorSaveItem"
        Me.SpecialDayBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 24)
        Me.SpecialDayBindingNavigatorSaveItem.Text = "儲存"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(75, 24)
        Me.ToolStripButton1.Text = "匯入資料"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(75, 24)
        Me.ToolStripButton2.Text = "匯出資料"
        '
        'SpecialDayDataGridView
        '
        Me.SpecialDayDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SpecialDayDataGridView.AutoGenerateColumns = False
        Me.SpecialDayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.SpecialDayDataGridView.DataSource = Me.SpecialDayBindingSource
        Me.SpecialDayDataGridView.Location = New System.Drawing.Point(12, 81)
        Me.SpecialDayDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpecialDayDataGridView.AllowUserToAddRows = False
        Me.SpecialDayDataGridView.Name = "SpecialDayDataGridView"
        Me.SpecialDayDataGridView.RowTemplate.Height = 24
        Me.SpecialDayDataGridView.Size = New System.Drawing.Size(570, 393)
        Me.SpecialDayDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SpDate"
        Me.DataGridViewTextBoxColumn1.HeaderText = "特殊假日"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SpTxt"
        Me.DataGridViewTextBoxColumn2.HeaderText = "假日描述"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 400
        '
        'SpDateDateTimePicker
        '
        Me.SpDateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SpecialDayBindingSource, "SpDate", True))
        Me.SpDateDateTimePicker.Location = New System.Drawing.Point(71, 40)
        Me.SpDateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpDateDateTimePicker.Name = "SpDateDateTimePicker"
        Me.SpDateDateTimePicker.Size = New System.Drawing.Size(143, 23)
        Me.SpDateDateTimePicker.TabIndex = 3
        '
        'SpTxtTextBox
        '
        Me.SpTxtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SpecialDayBindingSource, "SpTxt", True))
        Me.SpTxtTextBox.Location = New System.Drawing.Point(303, 40)
        Me.SpTxtTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SpTxtTextBox.Name = "SpTxtTextBox"
        Me.SpTxtTextBox.Size = New System.Drawing.Size(279, 23)
        Me.SpTxtTextBox.TabIndex = 5
        '
        'SpecialDayTableAdapter
        '
        Me.SpecialDayTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmSpecialDay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 489)
        Me.Controls.Add(Me.SpTxtTextBox)
        Me.Controls.Add(SpTxtLabel)
        Me.Controls.Add(SpDateLabel)
        Me.Controls.Add(Me.SpDateDateTimePicker)
        Me.Controls.Add(Me.SpecialDayDataGridView)
        Me.Controls.Add(Me.SpecialDayBindingNavigator)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmSpecialDay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "特殊日設定"
        CType(Me.SpecialDayBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpecialDayBindingNavigator.ResumeLayout(False)
        Me.SpecialDayBindingNavigator.PerformLayout()
        CType(Me.SpecialDayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialDayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As ZenveNo.DataSet1
    Friend WithEvents SpecialDayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpecialDayTableAdapter As ZenveNo.DataSet1TableAdapters.SpecialDayTableAdapter
    Friend WithEvents SpecialDayBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SpecialDayBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SpecialDayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SpDateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SpTxtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
