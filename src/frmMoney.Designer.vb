<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMoney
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
        Dim DayMLabel As System.Windows.Forms.Label
        Dim H00Label As System.Windows.Forms.Label
        Dim H01Label As System.Windows.Forms.Label
        Dim H02Label As System.Windows.Forms.Label
        Dim H03Label As System.Windows.Forms.Label
        Dim H04Label As System.Windows.Forms.Label
        Dim H05Label As System.Windows.Forms.Label
        Dim H06Label As System.Windows.Forms.Label
        Dim H07Label As System.Windows.Forms.Label
        Dim H08Label As System.Windows.Forms.Label
        Dim H09Label As System.Windows.Forms.Label
        Dim H10Label As System.Windows.Forms.Label
        Dim H11Label As System.Windows.Forms.Label
        Dim H12Label As System.Windows.Forms.Label
        Dim H13Label As System.Windows.Forms.Label
        Dim H14Label As System.Windows.Forms.Label
        Dim H15Label As System.Windows.Forms.Label
        Dim H16Label As System.Windows.Forms.Label
        Dim H17Label As System.Windows.Forms.Label
        Dim H18Label As System.Windows.Forms.Label
        Dim H19Label As System.Windows.Forms.Label
        Dim H20Label As System.Windows.Forms.Label
        Dim H21Label As System.Windows.Forms.Label
        Dim H22Label As System.Windows.Forms.Label
        Dim H23Label As System.Windows.Forms.Label
        Dim WeekDayNameLabel As System.Windows.Forms.Label
        Dim FirstHorseLabel As System.Windows.Forms.Label
        Dim LimitMoneyLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMoney))
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New ZenveNo.DataSet1()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.WeekDayNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirstHorseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LimitMoneyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H00DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H01DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H02DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H03DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H04DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H05DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H06DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H07DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H08DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H09DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H14DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H16DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H18DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H19DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H21DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H22DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.H23DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UserTBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DayMTextBox = New System.Windows.Forms.TextBox()
        Me.H00TextBox = New System.Windows.Forms.TextBox()
        Me.H01TextBox = New System.Windows.Forms.TextBox()
        Me.H02TextBox = New System.Windows.Forms.TextBox()
        Me.H03TextBox = New System.Windows.Forms.TextBox()
        Me.H04TextBox = New System.Windows.Forms.TextBox()
        Me.H05TextBox = New System.Windows.Forms.TextBox()
        Me.H06TextBox = New System.Windows.Forms.TextBox()
        Me.H07TextBox = New System.Windows.Forms.TextBox()
        Me.H08TextBox = New System.Windows.Forms.TextBox()
        Me.H09TextBox = New System.Windows.Forms.TextBox()
        Me.H10TextBox = New System.Windows.Forms.TextBox()
        Me.H11TextBox = New System.Windows.Forms.TextBox()
        Me.H12TextBox = New System.Windows.Forms.TextBox()
        Me.H13TextBox = New System.Windows.Forms.TextBox()
        Me.H14TextBox = New System.Windows.Forms.TextBox()
        Me.H15TextBox = New System.Windows.Forms.TextBox()
        Me.H16TextBox = New System.Windows.Forms.TextBox()
        Me.H17TextBox = New System.Windows.Forms.TextBox()
        Me.H18TextBox = New System.Windows.Forms.TextBox()
        Me.H19TextBox = New System.Windows.Forms.TextBox()
        Me.H20TextBox = New System.Windows.Forms.TextBox()
        Me.H21TextBox = New System.Windows.Forms.TextBox()
        Me.H22TextBox = New System.Windows.Forms.TextBox()
        Me.H23TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LimitMoneyTextBox = New System.Windows.Forms.TextBox()
        Me.FirstHorseTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DayMoneyTableAdapter = New ZenveNo.DataSet1TableAdapters.DayMoneyTableAdapter()
        DayMLabel = New System.Windows.Forms.Label()
        H00Label = New System.Windows.Forms.Label()
        H01Label = New System.Windows.Forms.Label()
        H02Label = New System.Windows.Forms.Label()
        H03Label = New System.Windows.Forms.Label()
        H04Label = New System.Windows.Forms.Label()
        H05Label = New System.Windows.Forms.Label()
        H06Label = New System.Windows.Forms.Label()
        H07Label = New System.Windows.Forms.Label()
        H08Label = New System.Windows.Forms.Label()
        H09Label = New System.Windows.Forms.Label()
        H10Label = New System.Windows.Forms.Label()
        H11Label = New System.Windows.Forms.Label()
        H12Label = New System.Windows.Forms.Label()
        H13Label = New System.Windows.Forms.Label()
        H14Label = New System.Windows.Forms.Label()
        H15Label = New System.Windows.Forms.Label()
        H16Label = New System.Windows.Forms.Label()
        H17Label = New System.Windows.Forms.Label()
        H18Label = New System.Windows.Forms.Label()
        H19Label = New System.Windows.Forms.Label()
        H20Label = New System.Windows.Forms.Label()
        H21Label = New System.Windows.Forms.Label()
        H22Label = New System.Windows.Forms.Label()
        H23Label = New System.Windows.Forms.Label()
        WeekDayNameLabel = New System.Windows.Forms.Label()
        FirstHorseLabel = New System.Windows.Forms.Label()
        LimitMoneyLabel = New System.Windows.Forms.Label()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DayMLabel
        '
        DayMLabel.AutoSize = True
        DayMLabel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DayMLabel.Location = New System.Drawing.Point(15, 52)
        DayMLabel.Name = "DayMLabel"
        DayMLabel.Size = New System.Drawing.Size(71, 16)
        DayMLabel.TabIndex = 2
        DayMLabel.Text = "計次制費用:"
        '
        'H00Label
        '
        H00Label.AutoSize = True
        H00Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H00Label.Location = New System.Drawing.Point(216, 23)
        H00Label.Name = "H00Label"
        H00Label.Size = New System.Drawing.Size(48, 16)
        H00Label.TabIndex = 4
        H00Label.Text = "00~01:"
        '
        'H01Label
        '
        H01Label.AutoSize = True
        H01Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H01Label.Location = New System.Drawing.Point(216, 51)
        H01Label.Name = "H01Label"
        H01Label.Size = New System.Drawing.Size(48, 16)
        H01Label.TabIndex = 6
        H01Label.Text = "01~02:"
        '
        'H02Label
        '
        H02Label.AutoSize = True
        H02Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H02Label.Location = New System.Drawing.Point(216, 79)
        H02Label.Name = "H02Label"
        H02Label.Size = New System.Drawing.Size(48, 16)
        H02Label.TabIndex = 8
        H02Label.Text = "02~03:"
        '
        'H03Label
        '
        H03Label.AutoSize = True
        H03Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H03Label.Location = New System.Drawing.Point(216, 107)
        H03Label.Name = "H03Label"
        H03Label.Size = New System.Drawing.Size(48, 16)
        H03Label.TabIndex = 10
        H03Label.Text = "03~04:"
        '
        'H04Label
        '
        H04Label.AutoSize = True
        H04Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H04Label.Location = New System.Drawing.Point(216, 135)
        H04Label.Name = "H04Label"
        H04Label.Size = New System.Drawing.Size(48, 16)
        H04Label.TabIndex = 12
        H04Label.Text = "04~05:"
        '
        'H05Label
        '
        H05Label.AutoSize = True
        H05Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H05Label.Location = New System.Drawing.Point(216, 163)
        H05Label.Name = "H05Label"
        H05Label.Size = New System.Drawing.Size(48, 16)
        H05Label.TabIndex = 14
        H05Label.Text = "05~06:"
        '
        'H06Label
        '
        H06Label.AutoSize = True
        H06Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H06Label.Location = New System.Drawing.Point(335, 23)
        H06Label.Name = "H06Label"
        H06Label.Size = New System.Drawing.Size(48, 16)
        H06Label.TabIndex = 16
        H06Label.Text = "06~07:"
        '
        'H07Label
        '
        H07Label.AutoSize = True
        H07Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H07Label.Location = New System.Drawing.Point(335, 51)
        H07Label.Name = "H07Label"
        H07Label.Size = New System.Drawing.Size(48, 16)
        H07Label.TabIndex = 18
        H07Label.Text = "07~08:"
        '
        'H08Label
        '
        H08Label.AutoSize = True
        H08Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H08Label.Location = New System.Drawing.Point(335, 79)
        H08Label.Name = "H08Label"
        H08Label.Size = New System.Drawing.Size(48, 16)
        H08Label.TabIndex = 20
        H08Label.Text = "08~09:"
        AddHandler H08Label.Click, AddressOf Me.H08Label_Click
        '
        'H09Label
        '
        H09Label.AutoSize = True
        H09Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H09Label.Location = New System.Drawing.Point(335, 107)
        H09Label.Name = "H09Label"
        H09Label.Size = New System.Drawing.Size(48, 16)
        H09Label.TabIndex = 22
        H09Label.Text = "09~10:"
        '
        'H10Label
        '
        H10Label.AutoSize = True
        H10Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H10Label.Location = New System.Drawing.Point(335, 135)
        H10Label.Name = "H10Label"
        H10Label.Size = New System.Drawing.Size(48, 16)
        H10Label.TabIndex = 24
        H10Label.Text = "10~11:"
        '
        'H11Label
        '
        H11Label.AutoSize = True
        H11Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H11Label.Location = New System.Drawing.Point(335, 163)
        H11Label.Name = "H11Label"
        H11Label.Size = New System.Drawing.Size(48, 16)
        H11Label.TabIndex = 26
        H11Label.Text = "11~12:"
        '
        'H12Label
        '
        H12Label.AutoSize = True
        H12Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H12Label.Location = New System.Drawing.Point(458, 23)
        H12Label.Name = "H12Label"
        H12Label.Size = New System.Drawing.Size(48, 16)
        H12Label.TabIndex = 28
        H12Label.Text = "12~13:"
        '
        'H13Label
        '
        H13Label.AutoSize = True
        H13Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H13Label.Location = New System.Drawing.Point(458, 51)
        H13Label.Name = "H13Label"
        H13Label.Size = New System.Drawing.Size(48, 16)
        H13Label.TabIndex = 30
        H13Label.Text = "13~14:"
        '
        'H14Label
        '
        H14Label.AutoSize = True
        H14Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H14Label.Location = New System.Drawing.Point(458, 79)
        H14Label.Name = "H14Label"
        H14Label.Size = New System.Drawing.Size(48, 16)
        H14Label.TabIndex = 32
        H14Label.Text = "14~15:"
        '
        'H15Label
        '
        H15Label.AutoSize = True
        H15Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H15Label.Location = New System.Drawing.Point(458, 107)
        H15Label.Name = "H15Label"
        H15Label.Size = New System.Drawing.Size(48, 16)
        H15Label.TabIndex = 34
        H15Label.Text = "15~16:"
        '
        'H16Label
        '
        H16Label.AutoSize = True
        H16Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H16Label.Location = New System.Drawing.Point(458, 135)
        H16Label.Name = "H16Label"
        H16Label.Size = New System.Drawing.Size(48, 16)
        H16Label.TabIndex = 36
        H16Label.Text = "16~17:"
        '
        'H17Label
        '
        H17Label.AutoSize = True
        H17Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H17Label.Location = New System.Drawing.Point(458, 163)
        H17Label.Name = "H17Label"
        H17Label.Size = New System.Drawing.Size(48, 16)
        H17Label.TabIndex = 38
        H17Label.Text = "17~18:"
        '
        'H18Label
        '
        H18Label.AutoSize = True
        H18Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H18Label.Location = New System.Drawing.Point(584, 23)
        H18Label.Name = "H18Label"
        H18Label.Size = New System.Drawing.Size(48, 16)
        H18Label.TabIndex = 40
        H18Label.Text = "18~19:"
        '
        'H19Label
        '
        H19Label.AutoSize = True
        H19Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H19Label.Location = New System.Drawing.Point(584, 51)
        H19Label.Name = "H19Label"
        H19Label.Size = New System.Drawing.Size(48, 16)
        H19Label.TabIndex = 42
        H19Label.Text = "19~20:"
        '
        'H20Label
        '
        H20Label.AutoSize = True
        H20Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H20Label.Location = New System.Drawing.Point(584, 79)
        H20Label.Name = "H20Label"
        H20Label.Size = New System.Drawing.Size(48, 16)
        H20Label.TabIndex = 44
        H20Label.Text = "20~21:"
        '
        'H21Label
        '
        H21Label.AutoSize = True
        H21Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H21Label.Location = New System.Drawing.Point(584, 107)
        H21Label.Name = "H21Label"
        H21Label.Size = New System.Drawing.Size(48, 16)
        H21Label.TabIndex = 46
        H21Label.Text = "21~22:"
        '
        'H22Label
        '
        H22Label.AutoSize = True
        H22Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H22Label.Location = New System.Drawing.Point(584, 135)
        H22Label.Name = "H22Label"
        H22Label.Size = New System.Drawing.Size(48, 16)
        H22Label.TabIndex = 48
        H22Label.Text = "22~23:"
        '
        'H23Label
        '
        H23Label.AutoSize = True
        H23Label.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        H23Label.Location = New System.Drawing.Point(584, 163)
        H23Label.Name = "H23Label"
        H23Label.Size = New System.Drawing.Size(48, 16)
        H23Label.TabIndex = 50
        H23Label.Text = "23~00:"
        '
        'WeekDayNameLabel
        '
        WeekDayNameLabel.AutoSize = True
        WeekDayNameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "WeekDayName", True))
        WeekDayNameLabel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        WeekDayNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        WeekDayNameLabel.Location = New System.Drawing.Point(15, 24)
        WeekDayNameLabel.Name = "WeekDayNameLabel"
        WeekDayNameLabel.Size = New System.Drawing.Size(0, 19)
        WeekDayNameLabel.TabIndex = 51
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DayMoney"
        Me.BindingSource1.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FirstHorseLabel
        '
        FirstHorseLabel.AutoSize = True
        FirstHorseLabel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        FirstHorseLabel.Location = New System.Drawing.Point(16, 79)
        FirstHorseLabel.Name = "FirstHorseLabel"
        FirstHorseLabel.Size = New System.Drawing.Size(83, 16)
        FirstHorseLabel.TabIndex = 51
        FirstHorseLabel.Text = "第一小時收費:"
        '
        'LimitMoneyLabel
        '
        LimitMoneyLabel.AutoSize = True
        LimitMoneyLabel.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        LimitMoneyLabel.Location = New System.Drawing.Point(16, 107)
        LimitMoneyLabel.Name = "LimitMoneyLabel"
        LimitMoneyLabel.Size = New System.Drawing.Size(83, 16)
        LimitMoneyLabel.TabIndex = 53
        LimitMoneyLabel.Text = "計時當日最高:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WeekDayNameDataGridViewTextBoxColumn, Me.DayMDataGridViewTextBoxColumn, Me.FirstHorseDataGridViewTextBoxColumn, Me.LimitMoneyDataGridViewTextBoxColumn, Me.H00DataGridViewTextBoxColumn, Me.H01DataGridViewTextBoxColumn, Me.H02DataGridViewTextBoxColumn, Me.H03DataGridViewTextBoxColumn, Me.H04DataGridViewTextBoxColumn, Me.H05DataGridViewTextBoxColumn, Me.H06DataGridViewTextBoxColumn, Me.H07DataGridViewTextBoxColumn, Me.H08DataGridViewTextBoxColumn, Me.H09DataGridViewTextBoxColumn, Me.H10DataGridViewTextBoxColumn, Me.H11DataGridViewTextBoxColumn, Me.H12DataGridViewTextBoxColumn, Me.H13DataGridViewTextBoxColumn, Me.H14DataGridViewTextBoxColumn, Me.H15DataGridViewTextBoxColumn, Me.H16DataGridViewTextBoxColumn, Me.H17DataGridViewTextBoxColumn, Me.H18DataGridViewTextBoxColumn, Me.H19DataGridViewTextBoxColumn, Me.H20DataGridViewTextBoxColumn, Me.H21DataGridViewTextBoxColumn, Me.H22DataGridViewTextBoxColumn, Me.H23DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(12, 243)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(866, 236)
        Me.DataGridView1.TabIndex = 0
        '
        'WeekDayNameDataGridViewTextBoxColumn
        '
        Me.WeekDayNameDataGridViewTextBoxColumn.DataPropertyName = "WeekDayName"
        Me.WeekDayNameDataGridViewTextBoxColumn.HeaderText = "日期名稱"
        Me.WeekDayNameDataGridViewTextBoxColumn.Name = "WeekDayNameDataGridViewTextBoxColumn"
        Me.WeekDayNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DayMDataGridViewTextBoxColumn
        '
        Me.DayMDataGridViewTextBoxColumn.DataPropertyName = "DayM"
        Me.DayMDataGridViewTextBoxColumn.HeaderText = "計次制收費"
        Me.DayMDataGridViewTextBoxColumn.Name = "DayMDataGridViewTextBoxColumn"
        Me.DayMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirstHorseDataGridViewTextBoxColumn
        '
        Me.FirstHorseDataGridViewTextBoxColumn.DataPropertyName = "FirstHorse"
        Me.FirstHorseDataGridViewTextBoxColumn.HeaderText = "第一小時收費"
        Me.FirstHorseDataGridViewTextBoxColumn.Name = "FirstHorseDataGridViewTextBoxColumn"
        Me.FirstHorseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LimitMoneyDataGridViewTextBoxColumn
        '
        Me.LimitMoneyDataGridViewTextBoxColumn.DataPropertyName = "LimitMoney"
        Me.LimitMoneyDataGridViewTextBoxColumn.HeaderText = "當日最高收費"
        Me.LimitMoneyDataGridViewTextBoxColumn.Name = "LimitMoneyDataGridViewTextBoxColumn"
        Me.LimitMoneyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'H00DataGridViewTextBoxColumn
        '
        Me.H00DataGridViewTextBoxColumn.DataPropertyName = "H00"
        Me.H00DataGridViewTextBoxColumn.HeaderText = "H00"
        Me.H00DataGridViewTextBoxColumn.Name = "H00DataGridViewTextBoxColumn"
        Me.H00DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H01DataGridViewTextBoxColumn
        '
        Me.H01DataGridViewTextBoxColumn.DataPropertyName = "H01"
        Me.H01DataGridViewTextBoxColumn.HeaderText = "H01"
        Me.H01DataGridViewTextBoxColumn.Name = "H01DataGridViewTextBoxColumn"
        Me.H01DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H02DataGridViewTextBoxColumn
        '
        Me.H02DataGridViewTextBoxColumn.DataPropertyName = "H02"
        Me.H02DataGridViewTextBoxColumn.HeaderText = "H02"
        Me.H02DataGridViewTextBoxColumn.Name = "H02DataGridViewTextBoxColumn"
        Me.H02DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H03DataGridViewTextBoxColumn
        '
        Me.H03DataGridViewTextBoxColumn.DataPropertyName = "H03"
        Me.H03DataGridViewTextBoxColumn.HeaderText = "H03"
        Me.H03DataGridViewTextBoxColumn.Name = "H03DataGridViewTextBoxColumn"
        Me.H03DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H04DataGridViewTextBoxColumn
        '
        Me.H04DataGridViewTextBoxColumn.DataPropertyName = "H04"
        Me.H04DataGridViewTextBoxColumn.HeaderText = "H04"
        Me.H04DataGridViewTextBoxColumn.Name = "H04DataGridViewTextBoxColumn"
        Me.H04DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H05DataGridViewTextBoxColumn
        '
        Me.H05DataGridViewTextBoxColumn.DataPropertyName = "H05"
        Me.H05DataGridViewTextBoxColumn.HeaderText = "H05"
        Me.H05DataGridViewTextBoxColumn.Name = "H05DataGridViewTextBoxColumn"
        Me.H05DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H06DataGridViewTextBoxColumn
        '
        Me.H06DataGridViewTextBoxColumn.DataPropertyName = "H06"
        Me.H06DataGridViewTextBoxColumn.HeaderText = "H06"
        Me.H06DataGridViewTextBoxColumn.Name = "H06DataGridViewTextBoxColumn"
        Me.H06DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H07DataGridViewTextBoxColumn
        '
        Me.H07DataGridViewTextBoxColumn.DataPropertyName = "H07"
        Me.H07DataGridViewTextBoxColumn.HeaderText = "H07"
        Me.H07DataGridViewTextBoxColumn.Name = "H07DataGridViewTextBoxColumn"
        Me.H07DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H08DataGridViewTextBoxColumn
        '
        Me.H08DataGridViewTextBoxColumn.DataPropertyName = "H08"
        Me.H08DataGridViewTextBoxColumn.HeaderText = "H08"
        Me.H08DataGridViewTextBoxColumn.Name = "H08DataGridViewTextBoxColumn"
        Me.H08DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H09DataGridViewTextBoxColumn
        '
        Me.H09DataGridViewTextBoxColumn.DataPropertyName = "H09"
        Me.H09DataGridViewTextBoxColumn.HeaderText = "H09"
        Me.H09DataGridViewTextBoxColumn.Name = "H09DataGridViewTextBoxColumn"
        Me.H09DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H10DataGridViewTextBoxColumn
        '
        Me.H10DataGridViewTextBoxColumn.DataPropertyName = "H10"
        Me.H10DataGridViewTextBoxColumn.HeaderText = "H10"
        Me.H10DataGridViewTextBoxColumn.Name = "H10DataGridViewTextBoxColumn"
        Me.H10DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H11DataGridViewTextBoxColumn
        '
        Me.H11DataGridViewTextBoxColumn.DataPropertyName = "H11"
        Me.H11DataGridViewTextBoxColumn.HeaderText = "H11"
        Me.H11DataGridViewTextBoxColumn.Name = "H11DataGridViewTextBoxColumn"
        Me.H11DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H12DataGridViewTextBoxColumn
        '
        Me.H12DataGridViewTextBoxColumn.DataPropertyName = "H12"
        Me.H12DataGridViewTextBoxColumn.HeaderText = "H12"
        Me.H12DataGridViewTextBoxColumn.Name = "H12DataGridViewTextBoxColumn"
        Me.H12DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H13DataGridViewTextBoxColumn
        '
        Me.H13DataGridViewTextBoxColumn.DataPropertyName = "H13"
        Me.H13DataGridViewTextBoxColumn.HeaderText = "H13"
        Me.H13DataGridViewTextBoxColumn.Name = "H13DataGridViewTextBoxColumn"
        Me.H13DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H14DataGridViewTextBoxColumn
        '
        Me.H14DataGridViewTextBoxColumn.DataPropertyName = "H14"
        Me.H14DataGridViewTextBoxColumn.HeaderText = "H14"
        Me.H14DataGridViewTextBoxColumn.Name = "H14DataGridViewTextBoxColumn"
        Me.H14DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H15DataGridViewTextBoxColumn
        '
        Me.H15DataGridViewTextBoxColumn.DataPropertyName = "H15"
        Me.H15DataGridViewTextBoxColumn.HeaderText = "H15"
        Me.H15DataGridViewTextBoxColumn.Name = "H15DataGridViewTextBoxColumn"
        Me.H15DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H16DataGridViewTextBoxColumn
        '
        Me.H16DataGridViewTextBoxColumn.DataPropertyName = "H16"
        Me.H16DataGridViewTextBoxColumn.HeaderText = "H16"
        Me.H16DataGridViewTextBoxColumn.Name = "H16DataGridViewTextBoxColumn"
        Me.H16DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H17DataGridViewTextBoxColumn
        '
        Me.H17DataGridViewTextBoxColumn.DataPropertyName = "H17"
        Me.H17DataGridViewTextBoxColumn.HeaderText = "H17"
        Me.H17DataGridViewTextBoxColumn.Name = "H17DataGridViewTextBoxColumn"
        Me.H17DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H18DataGridViewTextBoxColumn
        '
        Me.H18DataGridViewTextBoxColumn.DataPropertyName = "H18"
        Me.H18DataGridViewTextBoxColumn.HeaderText = "H18"
        Me.H18DataGridViewTextBoxColumn.Name = "H18DataGridViewTextBoxColumn"
        Me.H18DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H19DataGridViewTextBoxColumn
        '
        Me.H19DataGridViewTextBoxColumn.DataPropertyName = "H19"
        Me.H19DataGridViewTextBoxColumn.HeaderText = "H19"
        Me.H19DataGridViewTextBoxColumn.Name = "H19DataGridViewTextBoxColumn"
        Me.H19DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H20DataGridViewTextBoxColumn
        '
        Me.H20DataGridViewTextBoxColumn.DataPropertyName = "H20"
        Me.H20DataGridViewTextBoxColumn.HeaderText = "H20"
        Me.H20DataGridViewTextBoxColumn.Name = "H20DataGridViewTextBoxColumn"
        Me.H20DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H21DataGridViewTextBoxColumn
        '
        Me.H21DataGridViewTextBoxColumn.DataPropertyName = "H21"
        Me.H21DataGridViewTextBoxColumn.HeaderText = "H21"
        Me.H21DataGridViewTextBoxColumn.Name = "H21DataGridViewTextBoxColumn"
        Me.H21DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H22DataGridViewTextBoxColumn
        '
        Me.H22DataGridViewTextBoxColumn.DataPropertyName = "H22"
        Me.H22DataGridViewTextBoxColumn.HeaderText = "H22"
        Me.H22DataGridViewTextBoxColumn.Name = "H22DataGridViewTextBoxColumn"
        Me.H22DataGridViewTextBoxColumn.ReadOnly = True
        '
        'H23DataGridViewTextBoxColumn
        '
        Me.H23DataGridViewTextBoxColumn.DataPropertyName = "H23"
        Me.H23DataGridViewTextBoxColumn.HeaderText = "H23"
        Me.H23DataGridViewTextBoxColumn.Name = "H23DataGridViewTextBoxColumn"
        Me.H23DataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.BindingSource1
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.UserTBindingNavigatorSaveItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(894, 27)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(27, 24)
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目總數"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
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
        'UserTBindingNavigatorSaveItem
        '
        Me.UserTBindingNavigatorSaveItem.Image = CType(resources.GetObject("UserTBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UserTBindingNavigatorSaveItem.Name = "UserTBindingNavigatorSaveItem"
        Me.UserTBindingNavigatorSaveItem.Size = New System.Drawing.Size(51, 24)
        Me.UserTBindingNavigatorSaveItem.Text = "儲存"
        '
        'DayMTextBox
        '
        Me.DayMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "DayM", True))
        Me.DayMTextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DayMTextBox.Location = New System.Drawing.Point(102, 48)
        Me.DayMTextBox.Name = "DayMTextBox"
        Me.DayMTextBox.Size = New System.Drawing.Size(101, 23)
        Me.DayMTextBox.TabIndex = 3
        '
        'H00TextBox
        '
        Me.H00TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H00", True))
        Me.H00TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H00TextBox.Location = New System.Drawing.Point(260, 20)
        Me.H00TextBox.Name = "H00TextBox"
        Me.H00TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H00TextBox.TabIndex = 5
        '
        'H01TextBox
        '
        Me.H01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H01", True))
        Me.H01TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H01TextBox.Location = New System.Drawing.Point(260, 48)
        Me.H01TextBox.Name = "H01TextBox"
        Me.H01TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H01TextBox.TabIndex = 7
        '
        'H02TextBox
        '
        Me.H02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H02", True))
        Me.H02TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H02TextBox.Location = New System.Drawing.Point(260, 76)
        Me.H02TextBox.Name = "H02TextBox"
        Me.H02TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H02TextBox.TabIndex = 9
        '
        'H03TextBox
        '
        Me.H03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H03", True))
        Me.H03TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H03TextBox.Location = New System.Drawing.Point(260, 104)
        Me.H03TextBox.Name = "H03TextBox"
        Me.H03TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H03TextBox.TabIndex = 11
        '
        'H04TextBox
        '
        Me.H04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H04", True))
        Me.H04TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H04TextBox.Location = New System.Drawing.Point(260, 132)
        Me.H04TextBox.Name = "H04TextBox"
        Me.H04TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H04TextBox.TabIndex = 13
        '
        'H05TextBox
        '
        Me.H05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H05", True))
        Me.H05TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H05TextBox.Location = New System.Drawing.Point(260, 160)
        Me.H05TextBox.Name = "H05TextBox"
        Me.H05TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H05TextBox.TabIndex = 15
        '
        'H06TextBox
        '
        Me.H06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H06", True))
        Me.H06TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H06TextBox.Location = New System.Drawing.Point(379, 20)
        Me.H06TextBox.Name = "H06TextBox"
        Me.H06TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H06TextBox.TabIndex = 17
        '
        'H07TextBox
        '
        Me.H07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H07", True))
        Me.H07TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H07TextBox.Location = New System.Drawing.Point(379, 48)
        Me.H07TextBox.Name = "H07TextBox"
        Me.H07TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H07TextBox.TabIndex = 19
        '
        'H08TextBox
        '
        Me.H08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H08", True))
        Me.H08TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H08TextBox.Location = New System.Drawing.Point(379, 76)
        Me.H08TextBox.Name = "H08TextBox"
        Me.H08TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H08TextBox.TabIndex = 21
        '
        'H09TextBox
        '
        Me.H09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H09", True))
        Me.H09TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H09TextBox.Location = New System.Drawing.Point(379, 104)
        Me.H09TextBox.Name = "H09TextBox"
        Me.H09TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H09TextBox.TabIndex = 23
        '
        'H10TextBox
        '
        Me.H10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H10", True))
        Me.H10TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H10TextBox.Location = New System.Drawing.Point(379, 132)
        Me.H10TextBox.Name = "H10TextBox"
        Me.H10TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H10TextBox.TabIndex = 25
        '
        'H11TextBox
        '
        Me.H11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H11", True))
        Me.H11TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H11TextBox.Location = New System.Drawing.Point(379, 160)
        Me.H11TextBox.Name = "H11TextBox"
        Me.H11TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H11TextBox.TabIndex = 27
        '
        'H12TextBox
        '
        Me.H12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H12", True))
        Me.H12TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H12TextBox.Location = New System.Drawing.Point(502, 20)
        Me.H12TextBox.Name = "H12TextBox"
        Me.H12TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H12TextBox.TabIndex = 29
        '
        'H13TextBox
        '
        Me.H13TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H13", True))
        Me.H13TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H13TextBox.Location = New System.Drawing.Point(502, 48)
        Me.H13TextBox.Name = "H13TextBox"
        Me.H13TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H13TextBox.TabIndex = 31
        '
        'H14TextBox
        '
        Me.H14TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H14", True))
        Me.H14TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H14TextBox.Location = New System.Drawing.Point(502, 76)
        Me.H14TextBox.Name = "H14TextBox"
        Me.H14TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H14TextBox.TabIndex = 33
        '
        'H15TextBox
        '
        Me.H15TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H15", True))
        Me.H15TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H15TextBox.Location = New System.Drawing.Point(502, 104)
        Me.H15TextBox.Name = "H15TextBox"
        Me.H15TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H15TextBox.TabIndex = 35
        '
        'H16TextBox
        '
        Me.H16TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H16", True))
        Me.H16TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H16TextBox.Location = New System.Drawing.Point(502, 132)
        Me.H16TextBox.Name = "H16TextBox"
        Me.H16TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H16TextBox.TabIndex = 37
        '
        'H17TextBox
        '
        Me.H17TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H17", True))
        Me.H17TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H17TextBox.Location = New System.Drawing.Point(502, 160)
        Me.H17TextBox.Name = "H17TextBox"
        Me.H17TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H17TextBox.TabIndex = 39
        '
        'H18TextBox
        '
        Me.H18TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H18", True))
        Me.H18TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H18TextBox.Location = New System.Drawing.Point(628, 20)
        Me.H18TextBox.Name = "H18TextBox"
        Me.H18TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H18TextBox.TabIndex = 41
        '
        'H19TextBox
        '
        Me.H19TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H19", True))
        Me.H19TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H19TextBox.Location = New System.Drawing.Point(628, 48)
        Me.H19TextBox.Name = "H19TextBox"
        Me.H19TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H19TextBox.TabIndex = 43
        '
        'H20TextBox
        '
        Me.H20TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H20", True))
        Me.H20TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H20TextBox.Location = New System.Drawing.Point(628, 76)
        Me.H20TextBox.Name = "H20TextBox"
        Me.H20TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H20TextBox.TabIndex = 45
        '
        'H21TextBox
        '
        Me.H21TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H21", True))
        Me.H21TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H21TextBox.Location = New System.Drawing.Point(628, 104)
        Me.H21TextBox.Name = "H21TextBox"
        Me.H21TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H21TextBox.TabIndex = 47
        '
        'H22TextBox
        '
        Me.H22TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H22", True))
        Me.H22TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H22TextBox.Location = New System.Drawing.Point(628, 132)
        Me.H22TextBox.Name = "H22TextBox"
        Me.H22TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H22TextBox.TabIndex = 49
        '
        'H23TextBox
        '
        Me.H23TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "H23", True))
        Me.H23TextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.H23TextBox.Location = New System.Drawing.Point(628, 160)
        Me.H23TextBox.Name = "H23TextBox"
        Me.H23TextBox.Size = New System.Drawing.Size(56, 23)
        Me.H23TextBox.TabIndex = 51
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LimitMoneyTextBox)
        Me.GroupBox1.Controls.Add(Me.FirstHorseTextBox)
        Me.GroupBox1.Controls.Add(Me.DayMTextBox)
        Me.GroupBox1.Controls.Add(LimitMoneyLabel)
        Me.GroupBox1.Controls.Add(FirstHorseLabel)
        Me.GroupBox1.Controls.Add(WeekDayNameLabel)
        Me.GroupBox1.Controls.Add(Me.H23TextBox)
        Me.GroupBox1.Controls.Add(Me.H22TextBox)
        Me.GroupBox1.Controls.Add(Me.H21TextBox)
        Me.GroupBox1.Controls.Add(Me.H20TextBox)
        Me.GroupBox1.Controls.Add(Me.H19TextBox)
        Me.GroupBox1.Controls.Add(Me.H18TextBox)
        Me.GroupBox1.Controls.Add(Me.H17TextBox)
        Me.GroupBox1.Controls.Add(Me.H16TextBox)
        Me.GroupBox1.Controls.Add(Me.H15TextBox)
        Me.GroupBox1.Controls.Add(Me.H14TextBox)
        Me.GroupBox1.Controls.Add(Me.H13TextBox)
        Me.GroupBox1.Controls.Add(Me.H12TextBox)
        Me.GroupBox1.Controls.Add(Me.H11TextBox)
        Me.GroupBox1.Controls.Add(Me.H10TextBox)
        Me.GroupBox1.Controls.Add(Me.H09TextBox)
        Me.GroupBox1.Controls.Add(Me.H08TextBox)
        Me.GroupBox1.Controls.Add(Me.H07TextBox)
        Me.GroupBox1.Controls.Add(Me.H06TextBox)
        Me.GroupBox1.Controls.Add(Me.H05TextBox)
        Me.GroupBox1.Controls.Add(Me.H04TextBox)
        Me.GroupBox1.Controls.Add(Me.H03TextBox)
        Me.GroupBox1.Controls.Add(Me.H02TextBox)
        Me.GroupBox1.Controls.Add(Me.H01TextBox)
        Me.GroupBox1.Controls.Add(Me.H00TextBox)
        Me.GroupBox1.Controls.Add(DayMLabel)
        Me.GroupBox1.Controls.Add(H00Label)
        Me.GroupBox1.Controls.Add(H01Label)
        Me.GroupBox1.Controls.Add(H02Label)
        Me.GroupBox1.Controls.Add(H03Label)
        Me.GroupBox1.Controls.Add(H04Label)
        Me.GroupBox1.Controls.Add(H05Label)
        Me.GroupBox1.Controls.Add(H06Label)
        Me.GroupBox1.Controls.Add(H07Label)
        Me.GroupBox1.Controls.Add(H08Label)
        Me.GroupBox1.Controls.Add(H09Label)
        Me.GroupBox1.Controls.Add(H10Label)
        Me.GroupBox1.Controls.Add(H11Label)
        Me.GroupBox1.Controls.Add(H12Label)
        Me.GroupBox1.Controls.Add(H13Label)
        Me.GroupBox1.Controls.Add(H14Label)
        Me.GroupBox1.Controls.Add(H15Label)
        Me.GroupBox1.Controls.Add(H16Label)
        Me.GroupBox1.Controls.Add(H17Label)
        Me.GroupBox1.Controls.Add(H18Label)
        Me.GroupBox1.Controls.Add(H19Label)
        Me.GroupBox1.Controls.Add(H20Label)
        Me.GroupBox1.Controls.Add(H21Label)
        Me.GroupBox1.Controls.Add(H22Label)
        Me.GroupBox1.Controls.Add(H23Label)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(700, 197)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "收費值"
        '
        'LimitMoneyTextBox
        '
        Me.LimitMoneyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "LimitMoney", True))
        Me.LimitMoneyTextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.LimitMoneyTextBox.Location = New System.Drawing.Point(102, 104)
        Me.LimitMoneyTextBox.Name = "LimitMoneyTextBox"
        Me.LimitMoneyTextBox.Size = New System.Drawing.Size(101, 23)
        Me.LimitMoneyTextBox.TabIndex = 54
        '
        'FirstHorseTextBox
        '
        Me.FirstHorseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "FirstHorse", True))
        Me.FirstHorseTextBox.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FirstHorseTextBox.Location = New System.Drawing.Point(102, 76)
        Me.FirstHorseTextBox.Name = "FirstHorseTextBox"
        Me.FirstHorseTextBox.Size = New System.Drawing.Size(101, 23)
        Me.FirstHorseTextBox.TabIndex = 52
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(718, 43)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(160, 194)
        Me.GroupBox2.TabIndex = 53
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "特殊應用"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "計時全設"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(91, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(63, 22)
        Me.TextBox1.TabIndex = 0
        '
        'DayMoneyTableAdapter
        '
        Me.DayMoneyTableAdapter.ClearBeforeFill = True
        '
        'frmMoney
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 491)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMoney"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "收費設定"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DayMoneyTableAdapter As ZenveNo.DataSet1TableAdapters.DayMoneyTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DayMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents H00TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserTBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents H06TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H07TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H08TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H09TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H16TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H17TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H18TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H19TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H20TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H21TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H22TextBox As System.Windows.Forms.TextBox
    Friend WithEvents H23TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LimitMoneyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstHorseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataSet1 As ZenveNo.DataSet1
    Friend WithEvents WeekDayNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DayMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstHorseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimitMoneyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H00DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H01DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H02DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H03DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H04DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H05DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H06DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H07DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H08DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H09DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H13DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H14DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H15DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H16DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H17DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H18DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H19DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H20DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H21DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H22DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents H23DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
