<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVIP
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
        Dim UserIDLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim CarNumberLabel As System.Windows.Forms.Label
        Dim UserPhoneLabel As System.Windows.Forms.Label
        Dim TenancyStartLabel As System.Windows.Forms.Label
        Dim TenancyEndLabel As System.Windows.Forms.Label
        Dim TenancyMoneyLabel As System.Windows.Forms.Label
        Dim In1Label As System.Windows.Forms.Label
        Dim In2Label As System.Windows.Forms.Label
        Dim In3Label As System.Windows.Forms.Label
        Dim In4Label As System.Windows.Forms.Label
        Dim In5Label As System.Windows.Forms.Label
        Dim In6Label As System.Windows.Forms.Label
        Dim In7Label As System.Windows.Forms.Label
        Dim In8Label As System.Windows.Forms.Label
        Dim LastLogInLabel As System.Windows.Forms.Label
        Dim CheckDayLabel As System.Windows.Forms.Label
        Dim PhotoPathLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVIP))
        Me.UserInfoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.UserInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.UserInfoBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.UserInfoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserIDTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.CarNumberTextBox = New System.Windows.Forms.TextBox()
        Me.UserPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.TenancyStartDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TenancyEndDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TenancyMoneyTextBox = New System.Windows.Forms.TextBox()
        Me.LogInCheckBox = New System.Windows.Forms.CheckBox()
        Me.TenancyEnableCheckBox = New System.Windows.Forms.CheckBox()
        Me.LastLogInDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CheckDayDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PhotoPathTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker6 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker7 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker8 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker9 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker10 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker11 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker12 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DateTimePicker13 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker14 = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker15 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker16 = New System.Windows.Forms.DateTimePicker()
        Me.UserInfoTableAdapter = New ZenveNo.DataSet1TableAdapters.UserInfoTableAdapter()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        UserIDLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        CarNumberLabel = New System.Windows.Forms.Label()
        UserPhoneLabel = New System.Windows.Forms.Label()
        TenancyStartLabel = New System.Windows.Forms.Label()
        TenancyEndLabel = New System.Windows.Forms.Label()
        TenancyMoneyLabel = New System.Windows.Forms.Label()
        In1Label = New System.Windows.Forms.Label()
        In2Label = New System.Windows.Forms.Label()
        In3Label = New System.Windows.Forms.Label()
        In4Label = New System.Windows.Forms.Label()
        In5Label = New System.Windows.Forms.Label()
        In6Label = New System.Windows.Forms.Label()
        In7Label = New System.Windows.Forms.Label()
        In8Label = New System.Windows.Forms.Label()
        LastLogInLabel = New System.Windows.Forms.Label()
        CheckDayLabel = New System.Windows.Forms.Label()
        PhotoPathLabel = New System.Windows.Forms.Label()
        CType(Me.UserInfoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserInfoBindingNavigator.SuspendLayout()
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserInfoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserIDLabel
        '
        UserIDLabel.AutoSize = True
        UserIDLabel.Location = New System.Drawing.Point(13, 50)
        UserIDLabel.Name = "UserIDLabel"
        UserIDLabel.Size = New System.Drawing.Size(59, 16)
        UserIDLabel.TabIndex = 2
        UserIDLabel.Text = "會員卡號:"
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(13, 79)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(59, 16)
        UserNameLabel.TabIndex = 4
        UserNameLabel.Text = "會員姓名:"
        '
        'CarNumberLabel
        '
        CarNumberLabel.AutoSize = True
        CarNumberLabel.Location = New System.Drawing.Point(13, 107)
        CarNumberLabel.Name = "CarNumberLabel"
        CarNumberLabel.Size = New System.Drawing.Size(59, 16)
        CarNumberLabel.TabIndex = 6
        CarNumberLabel.Text = "車牌號碼:"
        '
        'UserPhoneLabel
        '
        UserPhoneLabel.AutoSize = True
        UserPhoneLabel.Location = New System.Drawing.Point(13, 137)
        UserPhoneLabel.Name = "UserPhoneLabel"
        UserPhoneLabel.Size = New System.Drawing.Size(59, 16)
        UserPhoneLabel.TabIndex = 8
        UserPhoneLabel.Text = "會員電話:"
        '
        'TenancyStartLabel
        '
        TenancyStartLabel.AutoSize = True
        TenancyStartLabel.Location = New System.Drawing.Point(13, 167)
        TenancyStartLabel.Name = "TenancyStartLabel"
        TenancyStartLabel.Size = New System.Drawing.Size(59, 16)
        TenancyStartLabel.TabIndex = 10
        TenancyStartLabel.Text = "租約開始:"
        '
        'TenancyEndLabel
        '
        TenancyEndLabel.AutoSize = True
        TenancyEndLabel.Location = New System.Drawing.Point(13, 196)
        TenancyEndLabel.Name = "TenancyEndLabel"
        TenancyEndLabel.Size = New System.Drawing.Size(59, 16)
        TenancyEndLabel.TabIndex = 12
        TenancyEndLabel.Text = "租約結束:"
        '
        'TenancyMoneyLabel
        '
        TenancyMoneyLabel.AutoSize = True
        TenancyMoneyLabel.Location = New System.Drawing.Point(13, 224)
        TenancyMoneyLabel.Name = "TenancyMoneyLabel"
        TenancyMoneyLabel.Size = New System.Drawing.Size(59, 16)
        TenancyMoneyLabel.TabIndex = 14
        TenancyMoneyLabel.Text = "月租費用:"
        '
        'In1Label
        '
        In1Label.AutoSize = True
        In1Label.Location = New System.Drawing.Point(233, 79)
        In1Label.Name = "In1Label"
        In1Label.Size = New System.Drawing.Size(56, 16)
        In1Label.TabIndex = 16
        In1Label.Text = "星期一："
        '
        'In2Label
        '
        In2Label.AutoSize = True
        In2Label.Location = New System.Drawing.Point(233, 108)
        In2Label.Name = "In2Label"
        In2Label.Size = New System.Drawing.Size(56, 16)
        In2Label.TabIndex = 20
        In2Label.Text = "星期二："
        '
        'In3Label
        '
        In3Label.AutoSize = True
        In3Label.Location = New System.Drawing.Point(233, 137)
        In3Label.Name = "In3Label"
        In3Label.Size = New System.Drawing.Size(56, 16)
        In3Label.TabIndex = 24
        In3Label.Text = "星期三："
        '
        'In4Label
        '
        In4Label.AutoSize = True
        In4Label.Location = New System.Drawing.Point(233, 166)
        In4Label.Name = "In4Label"
        In4Label.Size = New System.Drawing.Size(56, 16)
        In4Label.TabIndex = 28
        In4Label.Text = "星期四："
        '
        'In5Label
        '
        In5Label.AutoSize = True
        In5Label.Location = New System.Drawing.Point(233, 196)
        In5Label.Name = "In5Label"
        In5Label.Size = New System.Drawing.Size(56, 16)
        In5Label.TabIndex = 32
        In5Label.Text = "星期五："
        '
        'In6Label
        '
        In6Label.AutoSize = True
        In6Label.Location = New System.Drawing.Point(233, 225)
        In6Label.Name = "In6Label"
        In6Label.Size = New System.Drawing.Size(56, 16)
        In6Label.TabIndex = 36
        In6Label.Text = "星期六："
        '
        'In7Label
        '
        In7Label.AutoSize = True
        In7Label.Location = New System.Drawing.Point(233, 253)
        In7Label.Name = "In7Label"
        In7Label.Size = New System.Drawing.Size(56, 16)
        In7Label.TabIndex = 40
        In7Label.Text = "星期日："
        '
        'In8Label
        '
        In8Label.AutoSize = True
        In8Label.Location = New System.Drawing.Point(233, 281)
        In8Label.Name = "In8Label"
        In8Label.Size = New System.Drawing.Size(56, 16)
        In8Label.TabIndex = 44
        In8Label.Text = "特殊日："
        '
        'LastLogInLabel
        '
        LastLogInLabel.AutoSize = True
        LastLogInLabel.Location = New System.Drawing.Point(535, 50)
        LastLogInLabel.Name = "LastLogInLabel"
        LastLogInLabel.Size = New System.Drawing.Size(83, 16)
        LastLogInLabel.TabIndex = 50
        LastLogInLabel.Text = "最後進場日期:"
        '
        'CheckDayLabel
        '
        CheckDayLabel.AutoSize = True
        CheckDayLabel.Location = New System.Drawing.Point(535, 79)
        CheckDayLabel.Name = "CheckDayLabel"
        CheckDayLabel.Size = New System.Drawing.Size(83, 16)
        CheckDayLabel.TabIndex = 52
        CheckDayLabel.Text = "最後檢查日期:"
        '
        'PhotoPathLabel
        '
        PhotoPathLabel.AutoSize = True
        PhotoPathLabel.Location = New System.Drawing.Point(535, 108)
        PhotoPathLabel.Name = "PhotoPathLabel"
        PhotoPathLabel.Size = New System.Drawing.Size(83, 16)
        PhotoPathLabel.TabIndex = 54
        PhotoPathLabel.Text = "最後影像路徑:"
        '
        'UserInfoBindingNavigator
        '
        Me.UserInfoBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UserInfoBindingNavigator.BindingSource = Me.UserInfoBindingSource
        Me.UserInfoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UserInfoBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UserInfoBindingNavigator.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.UserInfoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButton3, Me.UserInfoBindingNavigatorSaveItem})
        Me.UserInfoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UserInfoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UserInfoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UserInfoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UserInfoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UserInfoBindingNavigator.Name = "UserInfoBindingNavigator"
        Me.UserInfoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UserInfoBindingNavigator.Size = New System.Drawing.Size(763, 31)
        Me.UserInfoBindingNavigator.TabIndex = 0
        Me.UserInfoBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(59, 28)
        Me.BindingNavigatorAddNewItem.Text = "新增"
        '
        'UserInfoBindingSource
        '
        Me.UserInfoBindingSource.DataMember = "UserInfo"
        Me.UserInfoBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 28)
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目總數"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(59, 28)
        Me.BindingNavigatorDeleteItem.Text = "刪除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveFirstItem.Text = "移到最前面"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一個"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 31)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一個"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(28, 28)
        Me.BindingNavigatorMoveLastItem.Text = "移到最後面"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(59, 28)
        Me.ToolStripButton3.Text = "修改"
        '
        'UserInfoBindingNavigatorSaveItem
        '
        Me.UserInfoBindingNavigatorSaveItem.Image = CType(resources.GetObject("UserInfoBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UserInfoBindingNavigatorSaveItem.Name = "UserInfoBindingNavigatorSaveItem"
        Me.UserInfoBindingNavigatorSaveItem.Size = New System.Drawing.Size(59, 28)
        Me.UserInfoBindingNavigatorSaveItem.Text = "儲存"
        '
        'UserInfoDataGridView
        '
        Me.UserInfoDataGridView.AllowUserToAddRows = False
        Me.UserInfoDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserInfoDataGridView.AutoGenerateColumns = False
        Me.UserInfoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn24})
        Me.UserInfoDataGridView.DataSource = Me.UserInfoBindingSource
        Me.UserInfoDataGridView.Location = New System.Drawing.Point(11, 323)
        Me.UserInfoDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UserInfoDataGridView.Name = "UserInfoDataGridView"
        Me.UserInfoDataGridView.ReadOnly = True
        Me.UserInfoDataGridView.RowTemplate.Height = 24
        Me.UserInfoDataGridView.Size = New System.Drawing.Size(740, 342)
        Me.UserInfoDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "UserID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "會員卡號"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "UserName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "會員姓名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CarNumber"
        Me.DataGridViewTextBoxColumn3.HeaderText = "車牌號碼"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "UserPhone"
        Me.DataGridViewTextBoxColumn4.HeaderText = "會員電話"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TenancyStart"
        Me.DataGridViewTextBoxColumn5.HeaderText = "租約開始"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TenancyEnd"
        Me.DataGridViewTextBoxColumn6.HeaderText = "租約結束"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "TenancyMoney"
        Me.DataGridViewTextBoxColumn7.HeaderText = "月租費用"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "LogIn"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "已進場"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "TenancyEnable"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "暫停權限"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "LastLogIn"
        Me.DataGridViewTextBoxColumn24.HeaderText = "最後進場日期"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'UserIDTextBox
        '
        Me.UserIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserInfoBindingSource, "UserID", True))
        Me.UserIDTextBox.Location = New System.Drawing.Point(72, 47)
        Me.UserIDTextBox.Name = "UserIDTextBox"
        Me.UserIDTextBox.Size = New System.Drawing.Size(401, 23)
        Me.UserIDTextBox.TabIndex = 3
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserInfoBindingSource, "UserName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(72, 76)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(132, 23)
        Me.UserNameTextBox.TabIndex = 5
        '
        'CarNumberTextBox
        '
        Me.CarNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserInfoBindingSource, "CarNumber", True))
        Me.CarNumberTextBox.Location = New System.Drawing.Point(72, 105)
        Me.CarNumberTextBox.Name = "CarNumberTextBox"
        Me.CarNumberTextBox.Size = New System.Drawing.Size(132, 23)
        Me.CarNumberTextBox.TabIndex = 7
        '
        'UserPhoneTextBox
        '
        Me.UserPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserInfoBindingSource, "UserPhone", True))
        Me.UserPhoneTextBox.Location = New System.Drawing.Point(72, 134)
        Me.UserPhoneTextBox.Name = "UserPhoneTextBox"
        Me.UserPhoneTextBox.Size = New System.Drawing.Size(132, 23)
        Me.UserPhoneTextBox.TabIndex = 9
        '
        'TenancyStartDateTimePicker
        '
        Me.TenancyStartDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "TenancyStart", True))
        Me.TenancyStartDateTimePicker.Location = New System.Drawing.Point(72, 163)
        Me.TenancyStartDateTimePicker.Name = "TenancyStartDateTimePicker"
        Me.TenancyStartDateTimePicker.Size = New System.Drawing.Size(132, 23)
        Me.TenancyStartDateTimePicker.TabIndex = 11
        '
        'TenancyEndDateTimePicker
        '
        Me.TenancyEndDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "TenancyEnd", True))
        Me.TenancyEndDateTimePicker.Location = New System.Drawing.Point(72, 192)
        Me.TenancyEndDateTimePicker.Name = "TenancyEndDateTimePicker"
        Me.TenancyEndDateTimePicker.Size = New System.Drawing.Size(132, 23)
        Me.TenancyEndDateTimePicker.TabIndex = 13
        '
        'TenancyMoneyTextBox
        '
        Me.TenancyMoneyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserInfoBindingSource, "TenancyMoney", True))
        Me.TenancyMoneyTextBox.Location = New System.Drawing.Point(72, 221)
        Me.TenancyMoneyTextBox.Name = "TenancyMoneyTextBox"
        Me.TenancyMoneyTextBox.Size = New System.Drawing.Size(132, 23)
        Me.TenancyMoneyTextBox.TabIndex = 15
        '
        'LogInCheckBox
        '
        Me.LogInCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.UserInfoBindingSource, "LogIn", True))
        Me.LogInCheckBox.Location = New System.Drawing.Point(538, 134)
        Me.LogInCheckBox.Name = "LogInCheckBox"
        Me.LogInCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.LogInCheckBox.TabIndex = 49
        Me.LogInCheckBox.Text = "已進場"
        '
        'TenancyEnableCheckBox
        '
        Me.TenancyEnableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.UserInfoBindingSource, "TenancyEnable", True))
        Me.TenancyEnableCheckBox.Location = New System.Drawing.Point(538, 163)
        Me.TenancyEnableCheckBox.Name = "TenancyEnableCheckBox"
        Me.TenancyEnableCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.TenancyEnableCheckBox.TabIndex = 50
        Me.TenancyEnableCheckBox.Text = "暫停權限"
        '
        'LastLogInDateTimePicker
        '
        Me.LastLogInDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "LastLogIn", True))
        Me.LastLogInDateTimePicker.Location = New System.Drawing.Point(619, 47)
        Me.LastLogInDateTimePicker.Name = "LastLogInDateTimePicker"
        Me.LastLogInDateTimePicker.Size = New System.Drawing.Size(133, 23)
        Me.LastLogInDateTimePicker.TabIndex = 51
        '
        'CheckDayDateTimePicker
        '
        Me.CheckDayDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "CheckDay", True))
        Me.CheckDayDateTimePicker.Location = New System.Drawing.Point(619, 76)
        Me.CheckDayDateTimePicker.Name = "CheckDayDateTimePicker"
        Me.CheckDayDateTimePicker.Size = New System.Drawing.Size(133, 23)
        Me.CheckDayDateTimePicker.TabIndex = 53
        '
        'PhotoPathTextBox
        '
        Me.PhotoPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserInfoBindingSource, "PhotoPath", True))
        Me.PhotoPathTextBox.Location = New System.Drawing.Point(619, 105)
        Me.PhotoPathTextBox.Name = "PhotoPathTextBox"
        Me.PhotoPathTextBox.Size = New System.Drawing.Size(133, 23)
        Me.PhotoPathTextBox.TabIndex = 55
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "T"))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(284, 76)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker1.TabIndex = 56
        Me.DateTimePicker1.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out1", True))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(407, 76)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker2.TabIndex = 57
        Me.DateTimePicker2.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(387, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 16)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "~"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(387, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 16)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "~"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out2", True))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(407, 105)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker3.TabIndex = 60
        Me.DateTimePicker3.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In2", True))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Location = New System.Drawing.Point(284, 105)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker4.TabIndex = 59
        Me.DateTimePicker4.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(387, 137)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 16)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "~"
        '
        'DateTimePicker5
        '
        Me.DateTimePicker5.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out3", True))
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker5.Location = New System.Drawing.Point(407, 134)
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker5.TabIndex = 63
        Me.DateTimePicker5.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker6
        '
        Me.DateTimePicker6.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In3", True))
        Me.DateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker6.Location = New System.Drawing.Point(284, 134)
        Me.DateTimePicker6.Name = "DateTimePicker6"
        Me.DateTimePicker6.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker6.TabIndex = 62
        Me.DateTimePicker6.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(387, 166)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 16)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "~"
        '
        'DateTimePicker7
        '
        Me.DateTimePicker7.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out4", True))
        Me.DateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker7.Location = New System.Drawing.Point(407, 163)
        Me.DateTimePicker7.Name = "DateTimePicker7"
        Me.DateTimePicker7.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker7.TabIndex = 66
        Me.DateTimePicker7.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker8
        '
        Me.DateTimePicker8.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In4", True))
        Me.DateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker8.Location = New System.Drawing.Point(284, 163)
        Me.DateTimePicker8.Name = "DateTimePicker8"
        Me.DateTimePicker8.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker8.TabIndex = 65
        Me.DateTimePicker8.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(387, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 16)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "~"
        '
        'DateTimePicker9
        '
        Me.DateTimePicker9.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out5", True))
        Me.DateTimePicker9.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker9.Location = New System.Drawing.Point(407, 192)
        Me.DateTimePicker9.Name = "DateTimePicker9"
        Me.DateTimePicker9.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker9.TabIndex = 69
        Me.DateTimePicker9.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker10
        '
        Me.DateTimePicker10.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In5", True))
        Me.DateTimePicker10.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker10.Location = New System.Drawing.Point(284, 192)
        Me.DateTimePicker10.Name = "DateTimePicker10"
        Me.DateTimePicker10.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker10.TabIndex = 68
        Me.DateTimePicker10.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(387, 225)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 16)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "~"
        '
        'DateTimePicker11
        '
        Me.DateTimePicker11.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker11.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out6", True))
        Me.DateTimePicker11.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker11.Location = New System.Drawing.Point(407, 222)
        Me.DateTimePicker11.Name = "DateTimePicker11"
        Me.DateTimePicker11.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker11.TabIndex = 72
        Me.DateTimePicker11.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker12
        '
        Me.DateTimePicker12.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker12.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In6", True))
        Me.DateTimePicker12.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker12.Location = New System.Drawing.Point(284, 222)
        Me.DateTimePicker12.Name = "DateTimePicker12"
        Me.DateTimePicker12.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker12.TabIndex = 71
        Me.DateTimePicker12.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(387, 253)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 16)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "~"
        '
        'DateTimePicker13
        '
        Me.DateTimePicker13.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker13.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out7", True))
        Me.DateTimePicker13.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker13.Location = New System.Drawing.Point(407, 250)
        Me.DateTimePicker13.Name = "DateTimePicker13"
        Me.DateTimePicker13.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker13.TabIndex = 75
        Me.DateTimePicker13.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker14
        '
        Me.DateTimePicker14.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker14.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In7", True))
        Me.DateTimePicker14.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker14.Location = New System.Drawing.Point(284, 250)
        Me.DateTimePicker14.Name = "DateTimePicker14"
        Me.DateTimePicker14.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker14.TabIndex = 74
        Me.DateTimePicker14.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(387, 281)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 16)
        Me.Label8.TabIndex = 79
        Me.Label8.Text = "~"
        '
        'DateTimePicker15
        '
        Me.DateTimePicker15.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker15.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "Out8", True))
        Me.DateTimePicker15.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker15.Location = New System.Drawing.Point(407, 278)
        Me.DateTimePicker15.Name = "DateTimePicker15"
        Me.DateTimePicker15.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker15.TabIndex = 78
        Me.DateTimePicker15.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'DateTimePicker16
        '
        Me.DateTimePicker16.CustomFormat = "HH:mm:ss"
        Me.DateTimePicker16.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UserInfoBindingSource, "In8", True))
        Me.DateTimePicker16.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker16.Location = New System.Drawing.Point(284, 278)
        Me.DateTimePicker16.Name = "DateTimePicker16"
        Me.DateTimePicker16.Size = New System.Drawing.Size(97, 23)
        Me.DateTimePicker16.TabIndex = 77
        Me.DateTimePicker16.Value = New Date(2009, 8, 11, 0, 0, 0, 0)
        '
        'UserInfoTableAdapter
        '
        Me.UserInfoTableAdapter.ClearBeforeFill = True
        '
        'Button9
        '
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(538, 232)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(78, 30)
        Me.Button9.TabIndex = 81
        Me.Button9.Text = "取消"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Button10
        '
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(538, 196)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(78, 30)
        Me.Button10.TabIndex = 80
        Me.Button10.Text = "確定"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(479, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 23)
        Me.Button1.TabIndex = 82
        Me.Button1.Text = "R"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmVIP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 677)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DateTimePicker15)
        Me.Controls.Add(Me.DateTimePicker16)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DateTimePicker13)
        Me.Controls.Add(Me.DateTimePicker14)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateTimePicker11)
        Me.Controls.Add(Me.DateTimePicker12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DateTimePicker9)
        Me.Controls.Add(Me.DateTimePicker10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker7)
        Me.Controls.Add(Me.DateTimePicker8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateTimePicker5)
        Me.Controls.Add(Me.DateTimePicker6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.PhotoPathTextBox)
        Me.Controls.Add(Me.CheckDayDateTimePicker)
        Me.Controls.Add(Me.LastLogInDateTimePicker)
        Me.Controls.Add(PhotoPathLabel)
        Me.Controls.Add(CheckDayLabel)
        Me.Controls.Add(LastLogInLabel)
        Me.Controls.Add(Me.TenancyEnableCheckBox)
        Me.Controls.Add(Me.LogInCheckBox)
        Me.Controls.Add(In8Label)
        Me.Controls.Add(In7Label)
        Me.Controls.Add(In6Label)
        Me.Controls.Add(In5Label)
        Me.Controls.Add(In4Label)
        Me.Controls.Add(In3Label)
        Me.Controls.Add(In2Label)
        Me.Controls.Add(In1Label)
        Me.Controls.Add(TenancyMoneyLabel)
        Me.Controls.Add(Me.TenancyMoneyTextBox)
        Me.Controls.Add(TenancyEndLabel)
        Me.Controls.Add(Me.TenancyEndDateTimePicker)
        Me.Controls.Add(TenancyStartLabel)
        Me.Controls.Add(Me.TenancyStartDateTimePicker)
        Me.Controls.Add(UserPhoneLabel)
        Me.Controls.Add(Me.UserPhoneTextBox)
        Me.Controls.Add(CarNumberLabel)
        Me.Controls.Add(Me.CarNumberTextBox)
        Me.Controls.Add(UserNameLabel)
        Me.Controls.Add(Me.UserNameTextBox)
        Me.Controls.Add(UserIDLabel)
        Me.Controls.Add(Me.UserIDTextBox)
        Me.Controls.Add(Me.UserInfoDataGridView)
        Me.Controls.Add(Me.UserInfoBindingNavigator)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmVIP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "會員資料"
        CType(Me.UserInfoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserInfoBindingNavigator.ResumeLayout(False)
        Me.UserInfoBindingNavigator.PerformLayout()
        CType(Me.UserInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserInfoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As ZenveNo.DataSet1
    Friend WithEvents UserInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserInfoTableAdapter As ZenveNo.DataSet1TableAdapters.UserInfoTableAdapter
    Friend WithEvents UserInfoBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents UserInfoBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents UserInfoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents UserIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CarNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TenancyStartDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TenancyEndDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TenancyMoneyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogInCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TenancyEnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LastLogInDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckDayDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PhotoPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker9 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker10 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker11 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker12 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker13 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker14 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker15 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker16 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
