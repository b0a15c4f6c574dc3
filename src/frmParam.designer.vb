<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParam
    Inherits System.Windows.Forms.Form

    'Windows Form 設計工具所需的
    Private components As System.ComponentModel.IContainer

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

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ClientPortTextBoxLabel As System.Windows.Forms.Label
        Dim ClientNameTextBoxLabel As System.Windows.Forms.Label
        Dim ClientIPTextBoxLabel As System.Windows.Forms.Label
        Dim TextBox4Label As System.Windows.Forms.Label
        Dim TextBox3Label As System.Windows.Forms.Label
        Dim TextBox2Label As System.Windows.Forms.Label
        Dim TextBox1Label As System.Windows.Forms.Label
        Dim DefDepTextBoxLabel As System.Windows.Forms.Label
        Dim TextBox5Label As System.Windows.Forms.Label
        Dim TextBox8Label As System.Windows.Forms.Label
        Dim TextBox10Label As System.Windows.Forms.Label
        Dim TextBox9Label As System.Windows.Forms.Label
        Dim TextBox13Label As System.Windows.Forms.Label
        Dim TextBox12Label As System.Windows.Forms.Label
        Dim ComboBox1Label As System.Windows.Forms.Label
        Dim TextBox11Label As System.Windows.Forms.Label
        Dim TextBox17Label As System.Windows.Forms.Label
        Dim TextBox83Label As System.Windows.Forms.Label
        Dim TextBox107Label As System.Windows.Forms.Label
        Dim TextBox109Label As System.Windows.Forms.Label
        Dim TextBox130Label As System.Windows.Forms.Label
        Dim TextBox134Label As System.Windows.Forms.Label
        Dim TextBox135Label As System.Windows.Forms.Label
        Dim TextBox137Label As System.Windows.Forms.Label
        Dim TextBox136Label As System.Windows.Forms.Label
        Dim DateTimePicker2Label As System.Windows.Forms.Label
        Dim DateTimePicker1Label As System.Windows.Forms.Label
        Dim TextBox139Label As System.Windows.Forms.Label
        Dim TextBox151Label As System.Windows.Forms.Label
        Dim TextBox150Label As System.Windows.Forms.Label
        Dim Text_GateComLabel As System.Windows.Forms.Label
        Dim TextBox163Label As System.Windows.Forms.Label
        Dim TextBox164Label As System.Windows.Forms.Label
        Dim Text_PayCountOneDayMaxMoney_GeneralLabel As System.Windows.Forms.Label
        Dim Text_PayCountOneDayMaxMoney_HolidayLabel As System.Windows.Forms.Label
        Dim Label18Label As System.Windows.Forms.Label
        Dim TextBox18Label As System.Windows.Forms.Label
        Dim TextBox25Label As System.Windows.Forms.Label
        Dim ComboBox2Label As System.Windows.Forms.Label
        Dim TextBox66Label As System.Windows.Forms.Label
        Dim TextBox65Label As System.Windows.Forms.Label
        Dim TextBox68Label As System.Windows.Forms.Label
        Dim TextBox67Label As System.Windows.Forms.Label
        Dim ComboBox5Label As System.Windows.Forms.Label
        Dim TextBox59Label As System.Windows.Forms.Label
        Dim TextBox60Label As System.Windows.Forms.Label
        Dim TextBox124Label As System.Windows.Forms.Label
        Dim TextBox125Label As System.Windows.Forms.Label
        Dim TextBox138Label As System.Windows.Forms.Label
        Dim TextBox141Label As System.Windows.Forms.Label
        Dim TextBox140Label As System.Windows.Forms.Label
        Dim Text_MemberFastOutLabel As System.Windows.Forms.Label
        Dim Text_UserFastOutLabel As System.Windows.Forms.Label
        Dim Text_Dis_QRCode_ExtraLabel As System.Windows.Forms.Label
        Dim Text_Discount_Max_ValueLabel As System.Windows.Forms.Label
        Dim Text_VIP_DisCount_ValueLabel As System.Windows.Forms.Label
        Dim Text_QRCode_ServerIPLabel As System.Windows.Forms.Label
        Dim Text_PlateCanOut_Temp_MinuteLabel As System.Windows.Forms.Label
        Dim Text_EnKeepPlateData_HourLabel As System.Windows.Forms.Label
        Dim Text_NoEntryTimeLabel As System.Windows.Forms.Label
        Dim Text_ControlFastOutMinuteLabel As System.Windows.Forms.Label
        Dim Text_MemLongStayHourLabel As System.Windows.Forms.Label
        Dim Text_PingTungCodeLabel As System.Windows.Forms.Label
        Dim HoldSpaceTextBoxLabel As System.Windows.Forms.Label
        Dim MemberUseTextBoxLabel As System.Windows.Forms.Label
        Dim NormalUseTextBoxLabel As System.Windows.Forms.Label
        Dim TotalSpaceTextBoxLabel As System.Windows.Forms.Label
        Dim TextBox22Label As System.Windows.Forms.Label
        Dim TextBox21Label As System.Windows.Forms.Label
        Dim TextBox20Label As System.Windows.Forms.Label
        Dim TextBox19Label As System.Windows.Forms.Label
        Dim TextBox7Label As System.Windows.Forms.Label
        Dim TextBox6Label As System.Windows.Forms.Label
        Dim TextBox23Label As System.Windows.Forms.Label
        Dim TextBox24Label As System.Windows.Forms.Label
        Dim TextBox88Label As System.Windows.Forms.Label
        Dim TextBox87Label As System.Windows.Forms.Label
        Dim TextBox86Label As System.Windows.Forms.Label
        Dim TextBox85Label As System.Windows.Forms.Label
        Dim TextBox84Label As System.Windows.Forms.Label
        Dim TextBox122Label As System.Windows.Forms.Label
        Dim TextBox121Label As System.Windows.Forms.Label
        Dim TextBox120Label As System.Windows.Forms.Label
        Dim TextBox119Label As System.Windows.Forms.Label
        Dim TextBox118Label As System.Windows.Forms.Label
        Dim TextBox123Label As System.Windows.Forms.Label
        Dim TextBox133Label As System.Windows.Forms.Label
        Dim TextBox132Label As System.Windows.Forms.Label
        Dim TextBox131Label As System.Windows.Forms.Label
        Dim TextBox152Label As System.Windows.Forms.Label
        Dim TextBox154Label As System.Windows.Forms.Label
        Dim TextBox153Label As System.Windows.Forms.Label
        Dim TextBox171Label As System.Windows.Forms.Label
        Dim TextBox170Label As System.Windows.Forms.Label
        Dim TextBox169Label As System.Windows.Forms.Label
        Dim TextBox168Label As System.Windows.Forms.Label
        Dim TextBox167Label As System.Windows.Forms.Label
        Dim TextBox176Label As System.Windows.Forms.Label
        Dim TextBox175Label As System.Windows.Forms.Label
        Dim TextBox174Label As System.Windows.Forms.Label
        Dim TextBox173Label As System.Windows.Forms.Label
        Dim TextBox172Label As System.Windows.Forms.Label
        Dim Text_Telegram_gidLabel As System.Windows.Forms.Label
        Dim TextBox26Label As System.Windows.Forms.Label
        Dim ComboBox3Label As System.Windows.Forms.Label
        Dim TextBox28Label As System.Windows.Forms.Label
        Dim TextBox27Label As System.Windows.Forms.Label
        Dim TextBox106Label As System.Windows.Forms.Label
        Dim TextBox105Label As System.Windows.Forms.Label
        Dim TextBox104Label As System.Windows.Forms.Label
        Dim TextBox103Label As System.Windows.Forms.Label
        Dim TextBox102Label As System.Windows.Forms.Label
        Dim TextBox101Label As System.Windows.Forms.Label
        Dim TextBox100Label As System.Windows.Forms.Label
        Dim TextBox99Label As System.Windows.Forms.Label
        Dim TextBox98Label As System.Windows.Forms.Label
        Dim TextBox97Label As System.Windows.Forms.Label
        Dim TextBox96Label As System.Windows.Forms.Label
        Dim TextBox95Label As System.Windows.Forms.Label
        Dim TextBox94Label As System.Windows.Forms.Label
        Dim TextBox93Label As System.Windows.Forms.Label
        Dim TextBox92Label As System.Windows.Forms.Label
        Dim TextBox91Label As System.Windows.Forms.Label
        Dim TextBox90Label As System.Windows.Forms.Label
        Dim TextBox89Label As System.Windows.Forms.Label
        Dim TextBox29Label As System.Windows.Forms.Label
        Dim TextBox33Label As System.Windows.Forms.Label
        Dim TextBox30Label As System.Windows.Forms.Label
        Dim TextBox32Label As System.Windows.Forms.Label
        Dim TextBox31Label As System.Windows.Forms.Label
        Dim TextBox43Label As System.Windows.Forms.Label
        Dim TextBox42Label As System.Windows.Forms.Label
        Dim TextBox41Label As System.Windows.Forms.Label
        Dim TextBox40Label As System.Windows.Forms.Label
        Dim TextBox39Label As System.Windows.Forms.Label
        Dim TextBox38Label As System.Windows.Forms.Label
        Dim TextBox37Label As System.Windows.Forms.Label
        Dim TextBox36Label As System.Windows.Forms.Label
        Dim TextBox35Label As System.Windows.Forms.Label
        Dim TextBox34Label As System.Windows.Forms.Label
        Dim TextBox58Label As System.Windows.Forms.Label
        Dim TextBox57Label As System.Windows.Forms.Label
        Dim TextBox56Label As System.Windows.Forms.Label
        Dim TextBox55Label As System.Windows.Forms.Label
        Dim TextBox54Label As System.Windows.Forms.Label
        Dim TextBox53Label As System.Windows.Forms.Label
        Dim TextBox52Label As System.Windows.Forms.Label
        Dim TextBox51Label As System.Windows.Forms.Label
        Dim TextBox50Label As System.Windows.Forms.Label
        Dim TextBox49Label As System.Windows.Forms.Label
        Dim TextBox48Label As System.Windows.Forms.Label
        Dim TextBox47Label As System.Windows.Forms.Label
        Dim TextBox46Label As System.Windows.Forms.Label
        Dim TextBox45Label As System.Windows.Forms.Label
        Dim TextBox44Label As System.Windows.Forms.Label
        Dim TextBox147Label As System.Windows.Forms.Label
        Dim TextBox146Label As System.Windows.Forms.Label
        Dim TextBox145Label As System.Windows.Forms.Label
        Dim TextBox144Label As System.Windows.Forms.Label
        Dim TextBox143Label As System.Windows.Forms.Label
        Dim TextBox142Label As System.Windows.Forms.Label
        Dim TextBox_Desc_30Label As System.Windows.Forms.Label
        Dim TextBox_Desc_29Label As System.Windows.Forms.Label
        Dim TextBox_Desc_28Label As System.Windows.Forms.Label
        Dim TextBox_Desc_27Label As System.Windows.Forms.Label
        Dim TextBox_Desc_26Label As System.Windows.Forms.Label
        Dim TextBox_Desc_25Label As System.Windows.Forms.Label
        Dim TextBox_Desc_24Label As System.Windows.Forms.Label
        Dim TextBox_Desc_23Label As System.Windows.Forms.Label
        Dim TextBox_Desc_22Label As System.Windows.Forms.Label
        Dim TextBox_Desc_21Label As System.Windows.Forms.Label
        Dim TextBox_Desc_20Label As System.Windows.Forms.Label
        Dim TextBox_Desc_19Label As System.Windows.Forms.Label
        Dim TextBox_Desc_18Label As System.Windows.Forms.Label
        Dim TextBox_Desc_17Label As System.Windows.Forms.Label
        Dim TextBox_Desc_15Label As System.Windows.Forms.Label
        Dim TextBox_Desc_14Label As System.Windows.Forms.Label
        Dim TextBox_Desc_13Label As System.Windows.Forms.Label
        Dim TextBox_Desc_12Label As System.Windows.Forms.Label
        Dim TextBox_Desc_11Label As System.Windows.Forms.Label
        Dim TextBox_Desc_10Label As System.Windows.Forms.Label
        Dim TextBox_Desc_9Label As System.Windows.Forms.Label
        Dim TextBox_Desc_8Label As System.Windows.Forms.Label
        Dim TextBox_Desc_7Label As System.Windows.Forms.Label
        Dim TextBox_Desc_6Label As System.Windows.Forms.Label
        Dim TextBox_Desc_5Label As System.Windows.Forms.Label
        Dim TextBox_Desc_4Label As System.Windows.Forms.Label
        Dim TextBox_Desc_3Label As System.Windows.Forms.Label
        Dim TextBox_Desc_2Label As System.Windows.Forms.Label
        Dim TextBox_Desc_16Label As System.Windows.Forms.Label
        Dim TextBox_Desc_1Label As System.Windows.Forms.Label
        Dim TextBox64Label As System.Windows.Forms.Label
        Dim TextBox63Label As System.Windows.Forms.Label
        Dim TextBox62Label As System.Windows.Forms.Label
        Dim TextBox61Label As System.Windows.Forms.Label
        Dim TextBox77Label As System.Windows.Forms.Label
        Dim TextBox78Label As System.Windows.Forms.Label
        Dim TextBox79Label As System.Windows.Forms.Label
        Dim TextBox80Label As System.Windows.Forms.Label
        Dim TextBox73Label As System.Windows.Forms.Label
        Dim TextBox74Label As System.Windows.Forms.Label
        Dim TextBox75Label As System.Windows.Forms.Label
        Dim TextBox76Label As System.Windows.Forms.Label
        Dim TextBox69Label As System.Windows.Forms.Label
        Dim TextBox70Label As System.Windows.Forms.Label
        Dim TextBox71Label As System.Windows.Forms.Label
        Dim TextBox72Label As System.Windows.Forms.Label
        Dim ComboBox6Label As System.Windows.Forms.Label
        Dim TextBox82Label As System.Windows.Forms.Label
        Dim TextBox81Label As System.Windows.Forms.Label
        Dim TextBox149Label As System.Windows.Forms.Label
        Dim TextBox148Label As System.Windows.Forms.Label
        Dim TextBox108Label As System.Windows.Forms.Label
        Dim TextBox128Label As System.Windows.Forms.Label
        Dim TextBox127Label As System.Windows.Forms.Label
        Dim TextBox126Label As System.Windows.Forms.Label
        Dim TextBox129Label As System.Windows.Forms.Label
        Dim TextBox114Label As System.Windows.Forms.Label
        Dim TextBox113Label As System.Windows.Forms.Label
        Dim TextBox110Label As System.Windows.Forms.Label
        Dim TextBox111Label As System.Windows.Forms.Label
        Dim TextBox112Label As System.Windows.Forms.Label
        Dim TextBox115Label As System.Windows.Forms.Label
        Dim TextBox116Label As System.Windows.Forms.Label
        Dim TextBox117Label As System.Windows.Forms.Label
        Dim TextBox166Label As System.Windows.Forms.Label
        Dim Text_MC_ServerIPLabel As System.Windows.Forms.Label
        Dim Text_MC_CountLabel As System.Windows.Forms.Label
        Dim Text_LedStrComLabel As System.Windows.Forms.Label
        Dim Text_CMC_Out_MinTimeLabel As System.Windows.Forms.Label
        Dim TextBox161Label As System.Windows.Forms.Label
        Dim TextBox162Label As System.Windows.Forms.Label
        Dim TextBox159Label As System.Windows.Forms.Label
        Dim TextBox160Label As System.Windows.Forms.Label
        Dim TextBox157Label As System.Windows.Forms.Label
        Dim TextBox158Label As System.Windows.Forms.Label
        Dim TextBox155Label As System.Windows.Forms.Label
        Dim TextBox156Label As System.Windows.Forms.Label
        Dim Text_EDisCount_MaxLabel As System.Windows.Forms.Label
        Dim Text_EDisCount_TimeLabel As System.Windows.Forms.Label
        Dim Text_EDisCount_MoneyLabel As System.Windows.Forms.Label
        Dim ComboBox7Label As System.Windows.Forms.Label
        Dim TextBox165Label As System.Windows.Forms.Label
        Dim Text_CMC_ComLabel As System.Windows.Forms.Label
        Dim Text_AutoFinalCheckLabel As System.Windows.Forms.Label
        Dim Text_EVC_MoneyUnitLabel As System.Windows.Forms.Label
        Dim Text_EVC_TimeUnitLabel As System.Windows.Forms.Label
        Dim Text_EVC_MinUseTimeLabel As System.Windows.Forms.Label
        Dim Text_EVC_Hour_MoneyLabel As System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New ZenveNo.DataSet1()
        Me.ClientDataTableAdapter = New ZenveNo.DataSet1TableAdapters.ClientDataTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator()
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
        Me.ClientPortTextBox = New System.Windows.Forms.TextBox()
        Me.ClientNameTextBox = New System.Windows.Forms.TextBox()
        Me.ClientIPTextBox = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.UserTBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DefDepTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CarSpaceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarSpaceTableAdapter = New ZenveNo.DataSet1TableAdapters.CarSpaceTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.HoldSpaceTextBox = New System.Windows.Forms.TextBox()
        Me.MemberUseTextBox = New System.Windows.Forms.TextBox()
        Me.NormalUseTextBox = New System.Windows.Forms.TextBox()
        Me.TotalSpaceTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.openFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.ClientIPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientPortDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.CheckBox33 = New System.Windows.Forms.CheckBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.CheckBox32 = New System.Windows.Forms.CheckBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.CheckBox29 = New System.Windows.Forms.CheckBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox28 = New System.Windows.Forms.CheckBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.CheckBox39 = New System.Windows.Forms.CheckBox()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox()
        Me.CheckBox41 = New System.Windows.Forms.CheckBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox42 = New System.Windows.Forms.CheckBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.TextBox138 = New System.Windows.Forms.TextBox()
        Me.TextBox139 = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.CheckBox44 = New System.Windows.Forms.CheckBox()
        Me.CheckBox43 = New System.Windows.Forms.CheckBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.CheckBox45 = New System.Windows.Forms.CheckBox()
        Me.TextBox152 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.CheckBox46 = New System.Windows.Forms.CheckBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Check_EnCloneUData = New System.Windows.Forms.CheckBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.Text_MC_ServerIP = New System.Windows.Forms.TextBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Text_MC_Count = New System.Windows.Forms.TextBox()
        Me.Check_MC_32 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_31 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_30 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_29 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_28 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_27 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_26 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_25 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_24 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_23 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_22 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_21 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_20 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_19 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_18 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_17 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_16 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_15 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_14 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_13 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_12 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_11 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_10 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_09 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_08 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_07 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_06 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_05 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_04 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_03 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_02 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_01 = New System.Windows.Forms.CheckBox()
        Me.CheckBox47 = New System.Windows.Forms.CheckBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.CheckBox48 = New System.Windows.Forms.CheckBox()
        Me.Text_HIK_PW = New System.Windows.Forms.TextBox()
        Me.Text_HIK_ID = New System.Windows.Forms.TextBox()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.CheckBox_EnPlateMemberMode = New System.Windows.Forms.CheckBox()
        Me.Text_GateCom = New System.Windows.Forms.TextBox()
        Me.Check_NoCarIn = New System.Windows.Forms.CheckBox()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Text_MemberFastOut = New System.Windows.Forms.TextBox()
        Me.Text_UserFastOut = New System.Windows.Forms.TextBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Text_EDisCount_Max = New System.Windows.Forms.TextBox()
        Me.Text_EDisCount_Time = New System.Windows.Forms.TextBox()
        Me.Text_EDisCount_Money = New System.Windows.Forms.TextBox()
        Me.Check_En_EDiscount = New System.Windows.Forms.CheckBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Check_En_EDiscount_Mutile = New System.Windows.Forms.CheckBox()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.EIDiscount_StoreDataGridView = New System.Windows.Forms.DataGridView()
        Me.EIDiscount_StoreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EIDiscount_StoreBindingNavigator = New System.Windows.Forms.BindingNavigator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EIDiscount_StoreBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.EIDiscount_StoreTableAdapter = New ZenveNo.DataSet1TableAdapters.EIDiscount_StoreTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_30 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_29 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_28 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_27 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_26 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_25 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_24 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_23 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_22 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_21 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_20 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_19 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_18 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_17 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_15 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_14 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_13 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_12 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_11 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_10 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_9 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_16 = New System.Windows.Forms.TextBox()
        Me.TextBox_Desc_1 = New System.Windows.Forms.TextBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Check_EnCheckMID = New System.Windows.Forms.CheckBox()
        Me.Check_EnMCWarning = New System.Windows.Forms.CheckBox()
        Me.Check_EnPrintWaWa = New System.Windows.Forms.CheckBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Text_Dis_QRCode_Extra = New System.Windows.Forms.TextBox()
        Me.Text_Discount_Max_Value = New System.Windows.Forms.TextBox()
        Me.Text_VIP_DisCount_Value = New System.Windows.Forms.TextBox()
        Me.Text_QRCode_ServerIP = New System.Windows.Forms.TextBox()
        Me.Check_MC_64 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_63 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_62 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_61 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_60 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_59 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_58 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_57 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_56 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_55 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_54 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_53 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_52 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_51 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_50 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_49 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_48 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_47 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_46 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_45 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_44 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_43 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_42 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_41 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_40 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_39 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_38 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_37 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_36 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_35 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_34 = New System.Windows.Forms.CheckBox()
        Me.Check_MC_33 = New System.Windows.Forms.CheckBox()
        Me.Text_PlateCanOut_Temp_Minute = New System.Windows.Forms.TextBox()
        Me.Check_EnSpaceInfo = New System.Windows.Forms.CheckBox()
        Me.Check_PlateMemberNeedAllPass = New System.Windows.Forms.CheckBox()
        Me.Text_EnKeepPlateData_Hour = New System.Windows.Forms.TextBox()
        Me.Check_EnKeepPlateData = New System.Windows.Forms.CheckBox()
        Me.Check_EnLimitMemberPlate = New System.Windows.Forms.CheckBox()
        Me.Text_LedStrCom = New System.Windows.Forms.TextBox()
        Me.Check_En_Show_OBO_Car_Space = New System.Windows.Forms.CheckBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Text_NoEntryTime = New System.Windows.Forms.TextBox()
        Me.Check_EnCarOutNoEntry = New System.Windows.Forms.CheckBox()
        Me.Check_EnAnsyBehindPlate = New System.Windows.Forms.CheckBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Check_IsLocalEInvoice = New System.Windows.Forms.CheckBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.Check_EnBrarerix_RTSS = New System.Windows.Forms.CheckBox()
        Me.Check_EnLockQRCodeOnce = New System.Windows.Forms.CheckBox()
        Me.Text_ControlFastOutMinute = New System.Windows.Forms.TextBox()
        Me.Check_EnPlateInOnlyMember = New System.Windows.Forms.CheckBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.TextBox167 = New System.Windows.Forms.TextBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.Check_MemberIngroCarSpace = New System.Windows.Forms.CheckBox()
        Me.Check_EnShowNormalCarSpace = New System.Windows.Forms.CheckBox()
        Me.CheckBox54 = New System.Windows.Forms.CheckBox()
        Me.CheckBox53 = New System.Windows.Forms.CheckBox()
        Me.CheckBox52 = New System.Windows.Forms.CheckBox()
        Me.CheckBox51 = New System.Windows.Forms.CheckBox()
        Me.CheckBox50 = New System.Windows.Forms.CheckBox()
        Me.CheckBox49 = New System.Windows.Forms.CheckBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.Text_MemLongStayHour = New System.Windows.Forms.TextBox()
        Me.Check_EnMemLongStay = New System.Windows.Forms.CheckBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.Text_PingTungCode = New System.Windows.Forms.TextBox()
        Me.Text_PayCountOneDayMaxMoney_General = New System.Windows.Forms.TextBox()
        Me.Text_PayCountOneDayMaxMoney_Holiday = New System.Windows.Forms.TextBox()
        Me.Check_EnPayCountOneDayMax = New System.Windows.Forms.CheckBox()
        Me.Check_AutoCloseMe = New System.Windows.Forms.CheckBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.Text_IgnoreSN5 = New System.Windows.Forms.TextBox()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Text_IgnoreSN4 = New System.Windows.Forms.TextBox()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Text_IgnoreSN3 = New System.Windows.Forms.TextBox()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Text_IgnoreSN2 = New System.Windows.Forms.TextBox()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Text_IgnoreSN1 = New System.Windows.Forms.TextBox()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Check_CanDiscountUp = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Text_AutoFinalCheck = New System.Windows.Forms.TextBox()
        Me.Check_PlateMemberNeedAllPass_Out = New System.Windows.Forms.CheckBox()
        Me.Check_EnNonMemberPayLog = New System.Windows.Forms.CheckBox()
        Me.Combo_PlateInCount = New System.Windows.Forms.ComboBox()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Check_EnDisMemberReCheck = New System.Windows.Forms.CheckBox()
        Me.Text_Telegram_gid = New System.Windows.Forms.TextBox()
        Me.Text_CMC_Com = New System.Windows.Forms.TextBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Check_EnEVC_CarSpace_Charge = New System.Windows.Forms.CheckBox()
        Me.Text_EVC_MoneyUnit = New System.Windows.Forms.TextBox()
        Me.Text_EVC_TimeUnit = New System.Windows.Forms.TextBox()
        Me.Text_EVC_MinUseTime = New System.Windows.Forms.TextBox()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Text_EVC_Hour_Money = New System.Windows.Forms.TextBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Text_CMC_Out_MinTime = New System.Windows.Forms.TextBox()
        ClientPortTextBoxLabel = New System.Windows.Forms.Label()
        ClientNameTextBoxLabel = New System.Windows.Forms.Label()
        ClientIPTextBoxLabel = New System.Windows.Forms.Label()
        TextBox4Label = New System.Windows.Forms.Label()
        TextBox3Label = New System.Windows.Forms.Label()
        TextBox2Label = New System.Windows.Forms.Label()
        TextBox1Label = New System.Windows.Forms.Label()
        DefDepTextBoxLabel = New System.Windows.Forms.Label()
        TextBox5Label = New System.Windows.Forms.Label()
        TextBox8Label = New System.Windows.Forms.Label()
        TextBox10Label = New System.Windows.Forms.Label()
        TextBox9Label = New System.Windows.Forms.Label()
        TextBox13Label = New System.Windows.Forms.Label()
        TextBox12Label = New System.Windows.Forms.Label()
        ComboBox1Label = New System.Windows.Forms.Label()
        TextBox11Label = New System.Windows.Forms.Label()
        TextBox17Label = New System.Windows.Forms.Label()
        TextBox83Label = New System.Windows.Forms.Label()
        TextBox107Label = New System.Windows.Forms.Label()
        TextBox109Label = New System.Windows.Forms.Label()
        TextBox130Label = New System.Windows.Forms.Label()
        TextBox134Label = New System.Windows.Forms.Label()
        TextBox135Label = New System.Windows.Forms.Label()
        TextBox137Label = New System.Windows.Forms.Label()
        TextBox136Label = New System.Windows.Forms.Label()
        DateTimePicker2Label = New System.Windows.Forms.Label()
        DateTimePicker1Label = New System.Windows.Forms.Label()
        TextBox139Label = New System.Windows.Forms.Label()
        TextBox151Label = New System.Windows.Forms.Label()
        TextBox150Label = New System.Windows.Forms.Label()
        Text_GateComLabel = New System.Windows.Forms.Label()
        TextBox163Label = New System.Windows.Forms.Label()
        TextBox164Label = New System.Windows.Forms.Label()
        Text_PayCountOneDayMaxMoney_GeneralLabel = New System.Windows.Forms.Label()
        Text_PayCountOneDayMaxMoney_HolidayLabel = New System.Windows.Forms.Label()
        Label18Label = New System.Windows.Forms.Label()
        TextBox18Label = New System.Windows.Forms.Label()
        TextBox25Label = New System.Windows.Forms.Label()
        ComboBox2Label = New System.Windows.Forms.Label()
        TextBox66Label = New System.Windows.Forms.Label()
        TextBox65Label = New System.Windows.Forms.Label()
        TextBox68Label = New System.Windows.Forms.Label()
        TextBox67Label = New System.Windows.Forms.Label()
        ComboBox5Label = New System.Windows.Forms.Label()
        TextBox59Label = New System.Windows.Forms.Label()
        TextBox60Label = New System.Windows.Forms.Label()
        TextBox124Label = New System.Windows.Forms.Label()
        TextBox125Label = New System.Windows.Forms.Label()
        TextBox138Label = New System.Windows.Forms.Label()
        TextBox141Label = New System.Windows.Forms.Label()
        TextBox140Label = New System.Windows.Forms.Label()
        Text_MemberFastOutLabel = New System.Windows.Forms.Label()
        Text_UserFastOutLabel = New System.Windows.Forms.Label()
        Text_Dis_QRCode_ExtraLabel = New System.Windows.Forms.Label()
        Text_Discount_Max_ValueLabel = New System.Windows.Forms.Label()
        Text_VIP_DisCount_ValueLabel = New System.Windows.Forms.Label()
        Text_QRCode_ServerIPLabel = New System.Windows.Forms.Label()
        Text_PlateCanOut_Temp_MinuteLabel = New System.Windows.Forms.Label()
        Text_EnKeepPlateData_HourLabel = New System.Windows.Forms.Label()
        Text_NoEntryTimeLabel = New System.Windows.Forms.Label()
        Text_ControlFastOutMinuteLabel = New System.Windows.Forms.Label()
        Text_MemLongStayHourLabel = New System.Windows.Forms.Label()
        Text_PingTungCodeLabel = New System.Windows.Forms.Label()
        HoldSpaceTextBoxLabel = New System.Windows.Forms.Label()
        MemberUseTextBoxLabel = New System.Windows.Forms.Label()
        NormalUseTextBoxLabel = New System.Windows.Forms.Label()
        TotalSpaceTextBoxLabel = New System.Windows.Forms.Label()
        TextBox22Label = New System.Windows.Forms.Label()
        TextBox21Label = New System.Windows.Forms.Label()
        TextBox20Label = New System.Windows.Forms.Label()
        TextBox19Label = New System.Windows.Forms.Label()
        TextBox7Label = New System.Windows.Forms.Label()
        TextBox6Label = New System.Windows.Forms.Label()
        TextBox23Label = New System.Windows.Forms.Label()
        TextBox24Label = New System.Windows.Forms.Label()
        TextBox88Label = New System.Windows.Forms.Label()
        TextBox87Label = New System.Windows.Forms.Label()
        TextBox86Label = New System.Windows.Forms.Label()
        TextBox85Label = New System.Windows.Forms.Label()
        TextBox84Label = New System.Windows.Forms.Label()
        TextBox122Label = New System.Windows.Forms.Label()
        TextBox121Label = New System.Windows.Forms.Label()
        TextBox120Label = New System.Windows.Forms.Label()
        TextBox119Label = New System.Windows.Forms.Label()
        TextBox118Label = New System.Windows.Forms.Label()
        TextBox123Label = New System.Windows.Forms.Label()
        TextBox133Label = New System.Windows.Forms.Label()
        TextBox132Label = New System.Windows.Forms.Label()
        TextBox131Label = New System.Windows.Forms.Label()
        TextBox152Label = New System.Windows.Forms.Label()
        TextBox154Label = New System.Windows.Forms.Label()
        TextBox153Label = New System.Windows.Forms.Label()
        TextBox171Label = New System.Windows.Forms.Label()
        TextBox170Label = New System.Windows.Forms.Label()
        TextBox169Label = New System.Windows.Forms.Label()
        TextBox168Label = New System.Windows.Forms.Label()
        TextBox167Label = New System.Windows.Forms.Label()
        TextBox176Label = New System.Windows.Forms.Label()
        TextBox175Label = New System.Windows.Forms.Label()
        TextBox174Label = New System.Windows.Forms.Label()
        TextBox173Label = New System.Windows.Forms.Label()
        TextBox172Label = New System.Windows.Forms.Label()
        Text_Telegram_gidLabel = New System.Windows.Forms.Label()
        TextBox26Label = New System.Windows.Forms.Label()
        ComboBox3Label = New System.Windows.Forms.Label()
        TextBox28Label = New System.Windows.Forms.Label()
        TextBox27Label = New System.Windows.Forms.Label()
        TextBox106Label = New System.Windows.Forms.Label()
        TextBox105Label = New System.Windows.Forms.Label()
        TextBox104Label = New System.Windows.Forms.Label()
        TextBox103Label = New System.Windows.Forms.Label()
        TextBox102Label = New System.Windows.Forms.Label()
        TextBox101Label = New System.Windows.Forms.Label()
        TextBox100Label = New System.Windows.Forms.Label()
        TextBox99Label = New System.Windows.Forms.Label()
        TextBox98Label = New System.Windows.Forms.Label()
        TextBox97Label = New System.Windows.Forms.Label()
        TextBox96Label = New System.Windows.Forms.Label()
        TextBox95Label = New System.Windows.Forms.Label()
        TextBox94Label = New System.Windows.Forms.Label()
        TextBox93Label = New System.Windows.Forms.Label()
        TextBox92Label = New System.Windows.Forms.Label()
        TextBox91Label = New System.Windows.Forms.Label()
        TextBox90Label = New System.Windows.Forms.Label()
        TextBox89Label = New System.Windows.Forms.Label()
        TextBox29Label = New System.Windows.Forms.Label()
        TextBox33Label = New System.Windows.Forms.Label()
        TextBox30Label = New System.Windows.Forms.Label()
        TextBox32Label = New System.Windows.Forms.Label()
        TextBox31Label = New System.Windows.Forms.Label()
        TextBox43Label = New System.Windows.Forms.Label()
        TextBox42Label = New System.Windows.Forms.Label()
        TextBox41Label = New System.Windows.Forms.Label()
        TextBox40Label = New System.Windows.Forms.Label()
        TextBox39Label = New System.Windows.Forms.Label()
        TextBox38Label = New System.Windows.Forms.Label()
        TextBox37Label = New System.Windows.Forms.Label()
        TextBox36Label = New System.Windows.Forms.Label()
        TextBox35Label = New System.Windows.Forms.Label()
        TextBox34Label = New System.Windows.Forms.Label()
        TextBox58Label = New System.Windows.Forms.Label()
        TextBox57Label = New System.Windows.Forms.Label()
        TextBox56Label = New System.Windows.Forms.Label()
        TextBox55Label = New System.Windows.Forms.Label()
        TextBox54Label = New System.Windows.Forms.Label()
        TextBox53Label = New System.Windows.Forms.Label()
        TextBox52Label = New System.Windows.Forms.Label()
        TextBox51Label = New System.Windows.Forms.Label()
        TextBox50Label = New System.Windows.Forms.Label()
        TextBox49Label = New System.Windows.Forms.Label()
        TextBox48Label = New System.Windows.Forms.Label()
        TextBox47Label = New System.Windows.Forms.Label()
        TextBox46Label = New System.Windows.Forms.Label()
        TextBox45Label = New System.Windows.Forms.Label()
        TextBox44Label = New System.Windows.Forms.Label()
        TextBox147Label = New System.Windows.Forms.Label()
        TextBox146Label = New System.Windows.Forms.Label()
        TextBox145Label = New System.Windows.Forms.Label()
        TextBox144Label = New System.Windows.Forms.Label()
        TextBox143Label = New System.Windows.Forms.Label()
        TextBox142Label = New System.Windows.Forms.Label()
        TextBox_Desc_30Label = New System.Windows.Forms.Label()
        TextBox_Desc_29Label = New System.Windows.Forms.Label()
        TextBox_Desc_28Label = New System.Windows.Forms.Label()
        TextBox_Desc_27Label = New System.Windows.Forms.Label()
        TextBox_Desc_26Label = New System.Windows.Forms.Label()
        TextBox_Desc_25Label = New System.Windows.Forms.Label()
        TextBox_Desc_24Label = New System.Windows.Forms.Label()
        TextBox_Desc_23Label = New System.Windows.Forms.Label()
        TextBox_Desc_22Label = New System.Windows.Forms.Label()
        TextBox_Desc_21Label = New System.Windows.Forms.Label()
        TextBox_Desc_20Label = New System.Windows.Forms.Label()
        TextBox_Desc_19Label = New System.Windows.Forms.Label()
        TextBox_Desc_18Label = New System.Windows.Forms.Label()
        TextBox_Desc_17Label = New System.Windows.Forms.Label()
        TextBox_Desc_15Label = New System.Windows.Forms.Label()
        TextBox_Desc_14Label = New System.Windows.Forms.Label()
        TextBox_Desc_13Label = New System.Windows.Forms.Label()
        TextBox_Desc_12Label = New System.Windows.Forms.Label()
        TextBox_Desc_11Label = New System.Windows.Forms.Label()
        TextBox_Desc_10Label = New System.Windows.Forms.Label()
        TextBox_Desc_9Label = New System.Windows.Forms.Label()
        TextBox_Desc_8Label = New System.Windows.Forms.Label()
        TextBox_Desc_7Label = New System.Windows.Forms.Label()
        TextBox_Desc_6Label = New System.Windows.Forms.Label()
        TextBox_Desc_5Label = New System.Windows.Forms.Label()
        TextBox_Desc_4Label = New System.Windows.Forms.Label()
        TextBox_Desc_3Label = New System.Windows.Forms.Label()
        TextBox_Desc_2Label = New System.Windows.Forms.Label()
        TextBox_Desc_16Label = New System.Windows.Forms.Label()
        TextBox_Desc_1Label = New System.Windows.Forms.Label()
        TextBox64Label = New System.Windows.Forms.Label()
        TextBox63Label = New System.Windows.Forms.Label()
        TextBox62Label = New System.Windows.Forms.Label()
        TextBox61Label = New System.Windows.Forms.Label()
        TextBox77Label = New System.Windows.Forms.Label()
        TextBox78Label = New System.Windows.Forms.Label()
        TextBox79Label = New System.Windows.Forms.Label()
        TextBox80Label = New System.Windows.Forms.Label()
        TextBox73Label = New System.Windows.Forms.Label()
        TextBox74Label = New System.Windows.Forms.Label()
        TextBox75Label = New System.Windows.Forms.Label()
        TextBox76Label = New System.Windows.Forms.Label()
        TextBox69Label = New System.Windows.Forms.Label()
        TextBox70Label = New System.Windows.Forms.Label()
        TextBox71Label = New System.Windows.Forms.Label()
        TextBox72Label = New System.Windows.Forms.Label()
        ComboBox6Label = New System.Windows.Forms.Label()
        TextBox82Label = New System.Windows.Forms.Label()
        TextBox81Label = New System.Windows.Forms.Label()
        TextBox149Label = New System.Windows.Forms.Label()
        TextBox148Label = New System.Windows.Forms.Label()
        TextBox108Label = New System.Windows.Forms.Label()
        TextBox128Label = New System.Windows.Forms.Label()
        TextBox127Label = New System.Windows.Forms.Label()
        TextBox126Label = New System.Windows.Forms.Label()
        TextBox129Label = New System.Windows.Forms.Label()
        TextBox114Label = New System.Windows.Forms.Label()
        TextBox113Label = New System.Windows.Forms.Label()
        TextBox110Label = New System.Windows.Forms.Label()
        TextBox111Label = New System.Windows.Forms.Label()
        TextBox112Label = New System.Windows.Forms.Label()
        TextBox115Label = New System.Windows.Forms.Label()
        TextBox116Label = New System.Windows.Forms.Label()
        TextBox117Label = New System.Windows.Forms.Label()
        TextBox166Label = New System.Windows.Forms.Label()
        Text_MC_ServerIPLabel = New System.Windows.Forms.Label()
        Text_MC_CountLabel = New System.Windows.Forms.Label()
        Text_LedStrComLabel = New System.Windows.Forms.Label()
        Text_CMC_Out_MinTimeLabel = New System.Windows.Forms.Label()
        TextBox161Label = New System.Windows.Forms.Label()
        TextBox162Label = New System.Windows.Forms.Label()
        TextBox159Label = New System.Windows.Forms.Label()
        TextBox160Label = New System.Windows.Forms.Label()
        TextBox157Label = New System.Windows.Forms.Label()
        TextBox158Label = New System.Windows.Forms.Label()
        TextBox155Label = New System.Windows.Forms.Label()
        TextBox156Label = New System.Windows.Forms.Label()
        Text_EDisCount_MaxLabel = New System.Windows.Forms.Label()
        Text_EDisCount_TimeLabel = New System.Windows.Forms.Label()
        Text_EDisCount_MoneyLabel = New System.Windows.Forms.Label()
        ComboBox7Label = New System.Windows.Forms.Label()
        TextBox165Label = New System.Windows.Forms.Label()
        Text_CMC_ComLabel = New System.Windows.Forms.Label()
        Text_AutoFinalCheckLabel = New System.Windows.Forms.Label()
        Text_EVC_MoneyUnitLabel = New System.Windows.Forms.Label()
        Text_EVC_TimeUnitLabel = New System.Windows.Forms.Label()
        Text_EVC_MinUseTimeLabel = New System.Windows.Forms.Label()
        Text_EVC_Hour_MoneyLabel = New System.Windows.Forms.Label()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarSpaceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EIDiscount_StoreDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EIDiscount_StoreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EIDiscount_StoreBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.BindingNavigator1.SuspendLayout()
        Me.EIDiscount_StoreBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7, Me.TabPage8, Me.TabPage9, Me.TabPage10, Me.TabPage11, Me.TabPage12, Me.TabPage13, Me.TabPage14})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(960, 640)
        Me.TabControl1.TabIndex = 0
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "ClientData"
        Me.BindingSource1.DataSource = Me.DataSet1
        '
        'CarSpaceBindingSource
        '
        Me.CarSpaceBindingSource.DataMember = "CarSpace"
        Me.CarSpaceBindingSource.DataSource = Me.DataSet1
        '
        'EIDiscount_StoreBindingSource
        '
        Me.EIDiscount_StoreBindingSource.DataMember = "EIDiscount_Store"
        Me.EIDiscount_StoreBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientDataTableAdapter
        '
        Me.ClientDataTableAdapter.ClearBeforeFill = True
        '
        'CarSpaceTableAdapter
        '
        Me.CarSpaceTableAdapter.ClearBeforeFill = True
        '
        'EIDiscount_StoreTableAdapter
        '
        Me.EIDiscount_StoreTableAdapter.ClearBeforeFill = True
        '
        'openFileDialog1
        '
        Me.openFileDialog1.FileName = "openFileDialog1"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.BindingSource = Me.BindingSource1
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButton3, Me.UserTBindingNavigatorSaveItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 18)
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.Size = New System.Drawing.Size(600, 25)
        Me.BindingNavigator1.TabIndex = 0
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Text = ">"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Text = "新增"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Text = "刪除"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Text = "修改"
        '
        'UserTBindingNavigatorSaveItem
        '
        Me.UserTBindingNavigatorSaveItem.Name = "UserTBindingNavigatorSaveItem"
        Me.UserTBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.UserTBindingNavigatorSaveItem.Text = "儲存"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClientIPDataGridViewTextBoxColumn, Me.ClientNameDataGridViewTextBoxColumn, Me.ClientPortDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Location = New System.Drawing.Point(6, 46)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(600, 200)
        Me.DataGridView1.TabIndex = 1
        '
        'ClientIPDataGridViewTextBoxColumn
        '
        Me.ClientIPDataGridViewTextBoxColumn.DataPropertyName = "ClientIP"
        Me.ClientIPDataGridViewTextBoxColumn.HeaderText = "ClientIP"
        Me.ClientIPDataGridViewTextBoxColumn.Name = "ClientIPDataGridViewTextBoxColumn"
        '
        'ClientNameDataGridViewTextBoxColumn
        '
        Me.ClientNameDataGridViewTextBoxColumn.DataPropertyName = "ClientName"
        Me.ClientNameDataGridViewTextBoxColumn.HeaderText = "ClientName"
        Me.ClientNameDataGridViewTextBoxColumn.Name = "ClientNameDataGridViewTextBoxColumn"
        '
        'ClientPortDataGridViewTextBoxColumn
        '
        Me.ClientPortDataGridViewTextBoxColumn.DataPropertyName = "ClientPort"
        Me.ClientPortDataGridViewTextBoxColumn.HeaderText = "ClientPort"
        Me.ClientPortDataGridViewTextBoxColumn.Name = "ClientPortDataGridViewTextBoxColumn"
        '
        'ClientPortTextBoxLabel
        '
        ClientPortTextBoxLabel.AutoSize = True
        ClientPortTextBoxLabel.Location = New System.Drawing.Point(10, 259)
        ClientPortTextBoxLabel.Name = "ClientPortTextBoxLabel"
        ClientPortTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        ClientPortTextBoxLabel.Text = "ClientPort"
        '
        'ClientPortTextBox
        '
        Me.ClientPortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ClientPort", True))
        Me.ClientPortTextBox.Location = New System.Drawing.Point(165, 256)
        Me.ClientPortTextBox.Name = "ClientPortTextBox"
        Me.ClientPortTextBox.Size = New System.Drawing.Size(135, 22)
        Me.ClientPortTextBox.TabIndex = 2
        '
        'ClientNameTextBoxLabel
        '
        ClientNameTextBoxLabel.AutoSize = True
        ClientNameTextBoxLabel.Location = New System.Drawing.Point(310, 259)
        ClientNameTextBoxLabel.Name = "ClientNameTextBoxLabel"
        ClientNameTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        ClientNameTextBoxLabel.Text = "ClientName"
        '
        'ClientNameTextBox
        '
        Me.ClientNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ClientName", True))
        Me.ClientNameTextBox.Location = New System.Drawing.Point(465, 256)
        Me.ClientNameTextBox.Name = "ClientNameTextBox"
        Me.ClientNameTextBox.Size = New System.Drawing.Size(135, 22)
        Me.ClientNameTextBox.TabIndex = 3
        '
        'ClientIPTextBoxLabel
        '
        ClientIPTextBoxLabel.AutoSize = True
        ClientIPTextBoxLabel.Location = New System.Drawing.Point(610, 259)
        ClientIPTextBoxLabel.Name = "ClientIPTextBoxLabel"
        ClientIPTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        ClientIPTextBoxLabel.Text = "ClientIP"
        '
        'ClientIPTextBox
        '
        Me.ClientIPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ClientIP", True))
        Me.ClientIPTextBox.Location = New System.Drawing.Point(765, 256)
        Me.ClientIPTextBox.Name = "ClientIPTextBox"
        Me.ClientIPTextBox.Size = New System.Drawing.Size(135, 22)
        Me.ClientIPTextBox.TabIndex = 4
        '
        'Button9
        '
        Me.Button9.Text = "取消"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        Me.Button9.Location = New System.Drawing.Point(10, 284)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(140, 26)
        Me.Button9.TabIndex = 5
        '
        'Button10
        '
        Me.Button10.Text = "確定"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        Me.Button10.Location = New System.Drawing.Point(160, 284)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(140, 26)
        Me.Button10.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BindingNavigator1)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Controls.Add(ClientPortTextBoxLabel)
        Me.GroupBox2.Controls.Add(Me.ClientPortTextBox)
        Me.GroupBox2.Controls.Add(ClientNameTextBoxLabel)
        Me.GroupBox2.Controls.Add(Me.ClientNameTextBox)
        Me.GroupBox2.Controls.Add(ClientIPTextBoxLabel)
        Me.GroupBox2.Controls.Add(Me.ClientIPTextBox)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Text = "客戶端"
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(920, 320)
        Me.GroupBox2.TabIndex = 0
        '
        'TextBox4Label
        '
        TextBox4Label.AutoSize = True
        TextBox4Label.Location = New System.Drawing.Point(10, 23)
        TextBox4Label.Name = "TextBox4Label"
        TextBox4Label.Size = New System.Drawing.Size(150, 15)
        TextBox4Label.Text = "免費時段"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(165, 20)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(135, 22)
        Me.TextBox4.TabIndex = 0
        '
        'TextBox3Label
        '
        TextBox3Label.AutoSize = True
        TextBox3Label.Location = New System.Drawing.Point(310, 23)
        TextBox3Label.Name = "TextBox3Label"
        TextBox3Label.Size = New System.Drawing.Size(150, 15)
        TextBox3Label.Text = "跨夜加收"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(465, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(135, 22)
        Me.TextBox3.TabIndex = 1
        '
        'TextBox2Label
        '
        TextBox2Label.AutoSize = True
        TextBox2Label.Location = New System.Drawing.Point(610, 23)
        TextBox2Label.Name = "TextBox2Label"
        TextBox2Label.Size = New System.Drawing.Size(150, 15)
        TextBox2Label.Text = "MinUseTime"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(765, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(135, 22)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox1Label
        '
        TextBox1Label.AutoSize = True
        TextBox1Label.Location = New System.Drawing.Point(10, 51)
        TextBox1Label.Name = "TextBox1Label"
        TextBox1Label.Size = New System.Drawing.Size(150, 15)
        TextBox1Label.Text = "TimeUnit"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(165, 48)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(135, 22)
        Me.TextBox1.TabIndex = 3
        '
        'DefDepTextBoxLabel
        '
        DefDepTextBoxLabel.AutoSize = True
        DefDepTextBoxLabel.Location = New System.Drawing.Point(310, 51)
        DefDepTextBoxLabel.Name = "DefDepTextBoxLabel"
        DefDepTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        DefDepTextBoxLabel.Text = "MoneyUnit"
        '
        'DefDepTextBox
        '
        Me.DefDepTextBox.Location = New System.Drawing.Point(465, 48)
        Me.DefDepTextBox.Name = "DefDepTextBox"
        Me.DefDepTextBox.Size = New System.Drawing.Size(135, 22)
        Me.DefDepTextBox.TabIndex = 4
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Text = "是否計算緩衝時間"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Location = New System.Drawing.Point(610, 48)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox2.TabIndex = 5
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Text = "第一小時費率"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 76)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox1.TabIndex = 6
        '
        'TextBox5Label
        '
        TextBox5Label.AutoSize = True
        TextBox5Label.Location = New System.Drawing.Point(310, 79)
        TextBox5Label.Name = "TextBox5Label"
        TextBox5Label.Size = New System.Drawing.Size(150, 15)
        TextBox5Label.Text = "停車場名稱"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(465, 76)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(135, 22)
        Me.TextBox5.TabIndex = 7
        '
        'TextBox8Label
        '
        TextBox8Label.AutoSize = True
        TextBox8Label.Location = New System.Drawing.Point(610, 79)
        TextBox8Label.Name = "TextBox8Label"
        TextBox8Label.Size = New System.Drawing.Size(150, 15)
        TextBox8Label.Text = "自動產生ID的長度"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(765, 76)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(135, 22)
        Me.TextBox8.TabIndex = 8
        '
        'TextBox10Label
        '
        TextBox10Label.AutoSize = True
        TextBox10Label.Location = New System.Drawing.Point(10, 107)
        TextBox10Label.Name = "TextBox10Label"
        TextBox10Label.Size = New System.Drawing.Size(150, 15)
        TextBox10Label.Text = "是否限制同一卡片在20分鐘內才能停車"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(165, 104)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(135, 22)
        Me.TextBox10.TabIndex = 9
        '
        'TextBox9Label
        '
        TextBox9Label.AutoSize = True
        TextBox9Label.Location = New System.Drawing.Point(310, 107)
        TextBox9Label.Name = "TextBox9Label"
        TextBox9Label.Size = New System.Drawing.Size(150, 15)
        TextBox9Label.Text = "閒置會員幾天自動刪除"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(465, 104)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(135, 22)
        Me.TextBox9.TabIndex = 10
        '
        'TextBox13Label
        '
        TextBox13Label.AutoSize = True
        TextBox13Label.Location = New System.Drawing.Point(610, 107)
        TextBox13Label.Name = "TextBox13Label"
        TextBox13Label.Size = New System.Drawing.Size(150, 15)
        TextBox13Label.Text = "保留幾天內的照片"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(765, 104)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(135, 22)
        Me.TextBox13.TabIndex = 11
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Text = "是否將一般會員登入寫入出入口"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox5.TabIndex = 12
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(TextBox4Label)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(TextBox3Label)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(TextBox2Label)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(TextBox1Label)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(DefDepTextBoxLabel)
        Me.GroupBox1.Controls.Add(Me.DefDepTextBox)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(TextBox5Label)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(TextBox8Label)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(TextBox10Label)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(TextBox9Label)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(TextBox13Label)
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Text = "收費設定"
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(920, 166)
        Me.GroupBox1.TabIndex = 0
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Text = "是否開啟會員出入控制"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox4.TabIndex = 0
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Text = "停止開門後傳送指令"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Location = New System.Drawing.Point(310, 20)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox3.TabIndex = 1
        '
        'TextBox12Label
        '
        TextBox12Label.AutoSize = True
        TextBox12Label.Location = New System.Drawing.Point(610, 23)
        TextBox12Label.Name = "TextBox12Label"
        TextBox12Label.Size = New System.Drawing.Size(150, 15)
        TextBox12Label.Text = "客戶端自動更新秒數"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(765, 20)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(135, 22)
        Me.TextBox12.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 51)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 15)
        Me.Label15.Text = "緩衝時間(分)"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(165, 48)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(135, 22)
        Me.TextBox15.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(310, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 15)
        Me.Label14.Text = "緩衝時間"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(465, 48)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(135, 22)
        Me.TextBox14.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(610, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 15)
        Me.Label16.Text = "計時式停車場時間單位"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(765, 48)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(135, 22)
        Me.TextBox16.TabIndex = 5
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Text = "計時式停車場"
        Me.CheckBox7.UseVisualStyleBackColor = True
        Me.CheckBox7.Location = New System.Drawing.Point(10, 76)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox7.TabIndex = 6
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Text = "計費式停車場"
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.CheckBox6.Location = New System.Drawing.Point(310, 76)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox6.TabIndex = 7
        '
        'ComboBox1Label
        '
        ComboBox1Label.AutoSize = True
        ComboBox1Label.Location = New System.Drawing.Point(610, 79)
        ComboBox1Label.Name = "ComboBox1Label"
        ComboBox1Label.Size = New System.Drawing.Size(150, 15)
        ComboBox1Label.Text = "讀卡機com port"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(765, 76)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox1.TabIndex = 8
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Text = "是否啟動行動讀卡機"
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox13.Location = New System.Drawing.Point(10, 104)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox13.TabIndex = 9
        '
        'TextBox11Label
        '
        TextBox11Label.AutoSize = True
        TextBox11Label.Location = New System.Drawing.Point(310, 107)
        TextBox11Label.Name = "TextBox11Label"
        TextBox11Label.Size = New System.Drawing.Size(150, 15)
        TextBox11Label.Text = "自動產生ID的數字範圍"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(465, 104)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(135, 22)
        Me.TextBox11.TabIndex = 10
        '
        'TextBox17Label
        '
        TextBox17Label.AutoSize = True
        TextBox17Label.Location = New System.Drawing.Point(610, 107)
        TextBox17Label.Name = "TextBox17Label"
        TextBox17Label.Size = New System.Drawing.Size(150, 15)
        TextBox17Label.Text = "行動讀卡機遲到時間"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(765, 104)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(135, 22)
        Me.TextBox17.TabIndex = 11
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Text = "是否忘記掃描臨停單"
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.CheckBox16.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox16.TabIndex = 12
        '
        'TextBox83Label
        '
        TextBox83Label.AutoSize = True
        TextBox83Label.Location = New System.Drawing.Point(310, 135)
        TextBox83Label.Name = "TextBox83Label"
        TextBox83Label.Size = New System.Drawing.Size(150, 15)
        TextBox83Label.Text = "一般密碼小於此分鐘的時候會檢查"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(465, 132)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(135, 22)
        Me.TextBox83.TabIndex = 13
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(TextBox12Label)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.CheckBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox6)
        Me.GroupBox3.Controls.Add(ComboBox1Label)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox13)
        Me.GroupBox3.Controls.Add(TextBox11Label)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(TextBox17Label)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.CheckBox16)
        Me.GroupBox3.Controls.Add(TextBox83Label)
        Me.GroupBox3.Controls.Add(Me.TextBox83)
        Me.GroupBox3.Text = "收費設定"
        Me.GroupBox3.Location = New System.Drawing.Point(8, 182)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(920, 166)
        Me.GroupBox3.TabIndex = 1
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Text = "一般密碼卡是否有執行檢查"
        Me.CheckBox35.UseVisualStyleBackColor = True
        Me.CheckBox35.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox35.TabIndex = 0
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Text = "允許套號會員進出"
        Me.CheckBox36.UseVisualStyleBackColor = True
        Me.CheckBox36.Location = New System.Drawing.Point(310, 20)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox36.TabIndex = 1
        '
        'TextBox107Label
        '
        TextBox107Label.AutoSize = True
        TextBox107Label.Location = New System.Drawing.Point(610, 23)
        TextBox107Label.Name = "TextBox107Label"
        TextBox107Label.Size = New System.Drawing.Size(150, 15)
        TextBox107Label.Text = "24小時金額"
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(765, 20)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(135, 22)
        Me.TextBox107.TabIndex = 2
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Text = "允許24小時繳費"
        Me.CheckBox37.UseVisualStyleBackColor = True
        Me.CheckBox37.Location = New System.Drawing.Point(10, 48)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox37.TabIndex = 3
        '
        'TextBox109Label
        '
        TextBox109Label.AutoSize = True
        TextBox109Label.Location = New System.Drawing.Point(310, 51)
        TextBox109Label.Name = "TextBox109Label"
        TextBox109Label.Size = New System.Drawing.Size(150, 15)
        TextBox109Label.Text = "停車場ID"
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(465, 48)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(135, 22)
        Me.TextBox109.TabIndex = 4
        '
        'TextBox130Label
        '
        TextBox130Label.AutoSize = True
        TextBox130Label.Location = New System.Drawing.Point(610, 51)
        TextBox130Label.Name = "TextBox130Label"
        TextBox130Label.Size = New System.Drawing.Size(150, 15)
        TextBox130Label.Text = "CarSpaceSensor"
        '
        'TextBox130
        '
        Me.TextBox130.Location = New System.Drawing.Point(765, 48)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(135, 22)
        Me.TextBox130.TabIndex = 5
        '
        'TextBox134Label
        '
        TextBox134Label.AutoSize = True
        TextBox134Label.Location = New System.Drawing.Point(10, 79)
        TextBox134Label.Name = "TextBox134Label"
        TextBox134Label.Size = New System.Drawing.Size(150, 15)
        TextBox134Label.Text = "自動額外掃描秒數2"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New System.Drawing.Point(165, 76)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(135, 22)
        Me.TextBox134.TabIndex = 6
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Text = "BIG5"
        Me.RadioButton9.UseVisualStyleBackColor = True
        Me.RadioButton9.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton9.TabIndex = 0
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Text = "GB2312"
        Me.RadioButton10.UseVisualStyleBackColor = True
        Me.RadioButton10.Location = New System.Drawing.Point(303, 3)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton10.TabIndex = 1
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Text = "txtEncodingCode 2"
        Me.RadioButton11.UseVisualStyleBackColor = True
        Me.RadioButton11.Location = New System.Drawing.Point(603, 3)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton11.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadioButton9)
        Me.Panel2.Controls.Add(Me.RadioButton10)
        Me.Panel2.Controls.Add(Me.RadioButton11)
        Me.Panel2.Location = New System.Drawing.Point(6, 104)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(900, 32)
        Me.Panel2.TabIndex = 7
        '
        'TextBox135Label
        '
        TextBox135Label.AutoSize = True
        TextBox135Label.Location = New System.Drawing.Point(10, 143)
        TextBox135Label.Name = "TextBox135Label"
        TextBox135Label.Size = New System.Drawing.Size(150, 15)
        TextBox135Label.Text = "RangeHours"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New System.Drawing.Point(165, 140)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(135, 22)
        Me.TextBox135.TabIndex = 8
        '
        'TextBox137Label
        '
        TextBox137Label.AutoSize = True
        TextBox137Label.Location = New System.Drawing.Point(310, 143)
        TextBox137Label.Name = "TextBox137Label"
        TextBox137Label.Size = New System.Drawing.Size(150, 15)
        TextBox137Label.Text = "StageMoney2"
        '
        'TextBox137
        '
        Me.TextBox137.Location = New System.Drawing.Point(465, 140)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(135, 22)
        Me.TextBox137.TabIndex = 9
        '
        'TextBox136Label
        '
        TextBox136Label.AutoSize = True
        TextBox136Label.Location = New System.Drawing.Point(610, 143)
        TextBox136Label.Name = "TextBox136Label"
        TextBox136Label.Size = New System.Drawing.Size(150, 15)
        TextBox136Label.Text = "StageMoney1"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New System.Drawing.Point(765, 140)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(135, 22)
        Me.TextBox136.TabIndex = 10
        '
        'DateTimePicker2Label
        '
        DateTimePicker2Label.AutoSize = True
        DateTimePicker2Label.Location = New System.Drawing.Point(10, 171)
        DateTimePicker2Label.Name = "DateTimePicker2Label"
        DateTimePicker2Label.Size = New System.Drawing.Size(150, 15)
        DateTimePicker2Label.Text = "StageTime2"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "HH:mm"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Location = New System.Drawing.Point(165, 168)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(135, 22)
        Me.DateTimePicker2.TabIndex = 11
        '
        'DateTimePicker1Label
        '
        DateTimePicker1Label.AutoSize = True
        DateTimePicker1Label.Location = New System.Drawing.Point(310, 171)
        DateTimePicker1Label.Name = "DateTimePicker1Label"
        DateTimePicker1Label.Size = New System.Drawing.Size(150, 15)
        DateTimePicker1Label.Text = "StageTime1"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "HH:mm"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Location = New System.Drawing.Point(465, 168)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(135, 22)
        Me.DateTimePicker1.TabIndex = 12
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox35)
        Me.GroupBox4.Controls.Add(Me.CheckBox36)
        Me.GroupBox4.Controls.Add(TextBox107Label)
        Me.GroupBox4.Controls.Add(Me.TextBox107)
        Me.GroupBox4.Controls.Add(Me.CheckBox37)
        Me.GroupBox4.Controls.Add(TextBox109Label)
        Me.GroupBox4.Controls.Add(Me.TextBox109)
        Me.GroupBox4.Controls.Add(TextBox130Label)
        Me.GroupBox4.Controls.Add(Me.TextBox130)
        Me.GroupBox4.Controls.Add(TextBox134Label)
        Me.GroupBox4.Controls.Add(Me.TextBox134)
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Controls.Add(TextBox135Label)
        Me.GroupBox4.Controls.Add(Me.TextBox135)
        Me.GroupBox4.Controls.Add(TextBox137Label)
        Me.GroupBox4.Controls.Add(Me.TextBox137)
        Me.GroupBox4.Controls.Add(TextBox136Label)
        Me.GroupBox4.Controls.Add(Me.TextBox136)
        Me.GroupBox4.Controls.Add(DateTimePicker2Label)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox4.Controls.Add(DateTimePicker1Label)
        Me.GroupBox4.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox4.Text = "收費設定"
        Me.GroupBox4.Location = New System.Drawing.Point(8, 356)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(920, 202)
        Me.GroupBox4.TabIndex = 2
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Text = "EnTwoStage"
        Me.CheckBox42.UseVisualStyleBackColor = True
        Me.CheckBox42.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox42.TabIndex = 0
        '
        'TextBox139Label
        '
        TextBox139Label.AutoSize = True
        TextBox139Label.Location = New System.Drawing.Point(310, 23)
        TextBox139Label.Name = "TextBox139Label"
        TextBox139Label.Size = New System.Drawing.Size(150, 15)
        TextBox139Label.Text = "24小時金額 假日"
        '
        'TextBox139
        '
        Me.TextBox139.Location = New System.Drawing.Point(465, 20)
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox139.Size = New System.Drawing.Size(135, 22)
        Me.TextBox139.TabIndex = 1
        '
        'TextBox151Label
        '
        TextBox151Label.AutoSize = True
        TextBox151Label.Location = New System.Drawing.Point(610, 23)
        TextBox151Label.Name = "TextBox151Label"
        TextBox151Label.Size = New System.Drawing.Size(150, 15)
        TextBox151Label.Text = "StageMoney_Holiday2"
        '
        'TextBox151
        '
        Me.TextBox151.Location = New System.Drawing.Point(765, 20)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(135, 22)
        Me.TextBox151.TabIndex = 2
        '
        'TextBox150Label
        '
        TextBox150Label.AutoSize = True
        TextBox150Label.Location = New System.Drawing.Point(10, 51)
        TextBox150Label.Name = "TextBox150Label"
        TextBox150Label.Size = New System.Drawing.Size(150, 15)
        TextBox150Label.Text = "StageMoney_Holiday1"
        '
        'TextBox150
        '
        Me.TextBox150.Location = New System.Drawing.Point(165, 48)
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New System.Drawing.Size(135, 22)
        Me.TextBox150.TabIndex = 3
        '
        'Check_EnCloneUData
        '
        Me.Check_EnCloneUData.AutoSize = True
        Me.Check_EnCloneUData.Text = "EnCloneUData"
        Me.Check_EnCloneUData.UseVisualStyleBackColor = True
        Me.Check_EnCloneUData.Location = New System.Drawing.Point(310, 48)
        Me.Check_EnCloneUData.Name = "Check_EnCloneUData"
        Me.Check_EnCloneUData.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnCloneUData.TabIndex = 4
        '
        'Text_GateComLabel
        '
        Text_GateComLabel.AutoSize = True
        Text_GateComLabel.Location = New System.Drawing.Point(610, 51)
        Text_GateComLabel.Name = "Text_GateComLabel"
        Text_GateComLabel.Size = New System.Drawing.Size(150, 15)
        Text_GateComLabel.Text = "GateComPort"
        '
        'Text_GateCom
        '
        Me.Text_GateCom.Location = New System.Drawing.Point(765, 48)
        Me.Text_GateCom.Name = "Text_GateCom"
        Me.Text_GateCom.Size = New System.Drawing.Size(135, 22)
        Me.Text_GateCom.TabIndex = 5
        '
        'Check_NoCarIn
        '
        Me.Check_NoCarIn.AutoSize = True
        Me.Check_NoCarIn.Text = "CheckNoCarIn"
        Me.Check_NoCarIn.UseVisualStyleBackColor = True
        Me.Check_NoCarIn.Location = New System.Drawing.Point(10, 76)
        Me.Check_NoCarIn.Name = "Check_NoCarIn"
        Me.Check_NoCarIn.Size = New System.Drawing.Size(290, 19)
        Me.Check_NoCarIn.TabIndex = 6
        '
        'TextBox163Label
        '
        TextBox163Label.AutoSize = True
        TextBox163Label.Location = New System.Drawing.Point(310, 79)
        TextBox163Label.Name = "TextBox163Label"
        TextBox163Label.Size = New System.Drawing.Size(150, 15)
        TextBox163Label.Text = "24小時金額2"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New System.Drawing.Point(465, 76)
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New System.Drawing.Size(135, 22)
        Me.TextBox163.TabIndex = 7
        '
        'TextBox164Label
        '
        TextBox164Label.AutoSize = True
        TextBox164Label.Location = New System.Drawing.Point(610, 79)
        TextBox164Label.Name = "TextBox164Label"
        TextBox164Label.Size = New System.Drawing.Size(150, 15)
        TextBox164Label.Text = "24小時金額2 假日"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New System.Drawing.Point(765, 76)
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New System.Drawing.Size(135, 22)
        Me.TextBox164.TabIndex = 8
        '
        'Check_EnCheckMID
        '
        Me.Check_EnCheckMID.AutoSize = True
        Me.Check_EnCheckMID.Text = "EnCheckMID"
        Me.Check_EnCheckMID.UseVisualStyleBackColor = True
        Me.Check_EnCheckMID.Location = New System.Drawing.Point(10, 104)
        Me.Check_EnCheckMID.Name = "Check_EnCheckMID"
        Me.Check_EnCheckMID.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnCheckMID.TabIndex = 9
        '
        'Check_MemberIngroCarSpace
        '
        Me.Check_MemberIngroCarSpace.AutoSize = True
        Me.Check_MemberIngroCarSpace.Text = "MemberIngroCarSpace"
        Me.Check_MemberIngroCarSpace.UseVisualStyleBackColor = True
        Me.Check_MemberIngroCarSpace.Location = New System.Drawing.Point(310, 104)
        Me.Check_MemberIngroCarSpace.Name = "Check_MemberIngroCarSpace"
        Me.Check_MemberIngroCarSpace.Size = New System.Drawing.Size(290, 19)
        Me.Check_MemberIngroCarSpace.TabIndex = 10
        '
        'Text_PayCountOneDayMaxMoney_GeneralLabel
        '
        Text_PayCountOneDayMaxMoney_GeneralLabel.AutoSize = True
        Text_PayCountOneDayMaxMoney_GeneralLabel.Location = New System.Drawing.Point(610, 107)
        Text_PayCountOneDayMaxMoney_GeneralLabel.Name = "Text_PayCountOneDayMaxMoney_GeneralLabel"
        Text_PayCountOneDayMaxMoney_GeneralLabel.Size = New System.Drawing.Size(150, 15)
        Text_PayCountOneDayMaxMoney_GeneralLabel.Text = "PayCountOneDayMaxMoney_General"
        '
        'Text_PayCountOneDayMaxMoney_General
        '
        Me.Text_PayCountOneDayMaxMoney_General.Location = New System.Drawing.Point(765, 104)
        Me.Text_PayCountOneDayMaxMoney_General.Name = "Text_PayCountOneDayMaxMoney_General"
        Me.Text_PayCountOneDayMaxMoney_General.Size = New System.Drawing.Size(135, 22)
        Me.Text_PayCountOneDayMaxMoney_General.TabIndex = 11
        '
        'Text_PayCountOneDayMaxMoney_HolidayLabel
        '
        Text_PayCountOneDayMaxMoney_HolidayLabel.AutoSize = True
        Text_PayCountOneDayMaxMoney_HolidayLabel.Location = New System.Drawing.Point(10, 135)
        Text_PayCountOneDayMaxMoney_HolidayLabel.Name = "Text_PayCountOneDayMaxMoney_HolidayLabel"
        Text_PayCountOneDayMaxMoney_HolidayLabel.Size = New System.Drawing.Size(150, 15)
        Text_PayCountOneDayMaxMoney_HolidayLabel.Text = "PayCountOneDayMaxMoney_Holiday"
        '
        'Text_PayCountOneDayMaxMoney_Holiday
        '
        Me.Text_PayCountOneDayMaxMoney_Holiday.Location = New System.Drawing.Point(165, 132)
        Me.Text_PayCountOneDayMaxMoney_Holiday.Name = "Text_PayCountOneDayMaxMoney_Holiday"
        Me.Text_PayCountOneDayMaxMoney_Holiday.Size = New System.Drawing.Size(135, 22)
        Me.Text_PayCountOneDayMaxMoney_Holiday.TabIndex = 12
        '
        'Check_AutoCloseMe
        '
        Me.Check_AutoCloseMe.AutoSize = True
        Me.Check_AutoCloseMe.Text = "AutoCloseMe"
        Me.Check_AutoCloseMe.UseVisualStyleBackColor = True
        Me.Check_AutoCloseMe.Location = New System.Drawing.Point(310, 132)
        Me.Check_AutoCloseMe.Name = "Check_AutoCloseMe"
        Me.Check_AutoCloseMe.Size = New System.Drawing.Size(290, 19)
        Me.Check_AutoCloseMe.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Text = "儲存"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(10, 160)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 26)
        Me.Button1.TabIndex = 14
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox42)
        Me.GroupBox5.Controls.Add(TextBox139Label)
        Me.GroupBox5.Controls.Add(Me.TextBox139)
        Me.GroupBox5.Controls.Add(TextBox151Label)
        Me.GroupBox5.Controls.Add(Me.TextBox151)
        Me.GroupBox5.Controls.Add(TextBox150Label)
        Me.GroupBox5.Controls.Add(Me.TextBox150)
        Me.GroupBox5.Controls.Add(Me.Check_EnCloneUData)
        Me.GroupBox5.Controls.Add(Text_GateComLabel)
        Me.GroupBox5.Controls.Add(Me.Text_GateCom)
        Me.GroupBox5.Controls.Add(Me.Check_NoCarIn)
        Me.GroupBox5.Controls.Add(TextBox163Label)
        Me.GroupBox5.Controls.Add(Me.TextBox163)
        Me.GroupBox5.Controls.Add(TextBox164Label)
        Me.GroupBox5.Controls.Add(Me.TextBox164)
        Me.GroupBox5.Controls.Add(Me.Check_EnCheckMID)
        Me.GroupBox5.Controls.Add(Me.Check_MemberIngroCarSpace)
        Me.GroupBox5.Controls.Add(Text_PayCountOneDayMaxMoney_GeneralLabel)
        Me.GroupBox5.Controls.Add(Me.Text_PayCountOneDayMaxMoney_General)
        Me.GroupBox5.Controls.Add(Text_PayCountOneDayMaxMoney_HolidayLabel)
        Me.GroupBox5.Controls.Add(Me.Text_PayCountOneDayMaxMoney_Holiday)
        Me.GroupBox5.Controls.Add(Me.Check_AutoCloseMe)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Text = "收費設定"
        Me.GroupBox5.Location = New System.Drawing.Point(8, 566)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(920, 196)
        Me.GroupBox5.TabIndex = 3
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Text = "客戶端是否顯示時間"
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox8.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox8.TabIndex = 0
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Text = "是否啟動車牌遮罩"
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.CheckBox10.Location = New System.Drawing.Point(310, 20)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox10.TabIndex = 1
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Text = "客戶端是否顯示停車場名稱"
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.CheckBox9.Location = New System.Drawing.Point(610, 20)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox9.TabIndex = 2
        '
        'Label18Label
        '
        Label18Label.AutoSize = True
        Label18Label.Location = New System.Drawing.Point(10, 51)
        Label18Label.Name = "Label18Label"
        Label18Label.Size = New System.Drawing.Size(150, 15)
        Label18Label.Text = "遮罩顏色"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(165, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 22)
        Me.Label18.TabIndex = 3
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Text = "客戶端是否顯示會員資料"
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.CheckBox11.Location = New System.Drawing.Point(310, 48)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox11.TabIndex = 4
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Text = "是否有抓拍照片功能"
        Me.CheckBox12.UseVisualStyleBackColor = True
        Me.CheckBox12.Location = New System.Drawing.Point(610, 48)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox12.TabIndex = 5
        '
        'TextBox18Label
        '
        TextBox18Label.AutoSize = True
        TextBox18Label.Location = New System.Drawing.Point(10, 79)
        TextBox18Label.Name = "TextBox18Label"
        TextBox18Label.Size = New System.Drawing.Size(150, 15)
        TextBox18Label.Text = "多久執行一次自動檢查"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(165, 76)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(135, 22)
        Me.TextBox18.TabIndex = 6
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Text = "是否有投幣機"
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.CheckBox15.Location = New System.Drawing.Point(310, 76)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox15.TabIndex = 7
        '
        'TextBox25Label
        '
        TextBox25Label.AutoSize = True
        TextBox25Label.Location = New System.Drawing.Point(610, 79)
        TextBox25Label.Name = "TextBox25Label"
        TextBox25Label.Size = New System.Drawing.Size(150, 15)
        TextBox25Label.Text = "照片路徑儲存"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(765, 76)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(135, 22)
        Me.TextBox25.TabIndex = 8
        '
        'ComboBox2Label
        '
        ComboBox2Label.AutoSize = True
        ComboBox2Label.Location = New System.Drawing.Point(10, 107)
        ComboBox2Label.Name = "ComboBox2Label"
        ComboBox2Label.Size = New System.Drawing.Size(150, 15)
        ComboBox2Label.Text = "預設印表機"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(165, 104)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox2.TabIndex = 9
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Text = "EneTag"
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.CheckBox22.Location = New System.Drawing.Point(310, 104)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox22.TabIndex = 10
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Text = "記錄辨識參數"
        Me.CheckBox27.UseVisualStyleBackColor = True
        Me.CheckBox27.Location = New System.Drawing.Point(610, 104)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox27.TabIndex = 11
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox8)
        Me.GroupBox6.Controls.Add(Me.CheckBox10)
        Me.GroupBox6.Controls.Add(Me.CheckBox9)
        Me.GroupBox6.Controls.Add(Label18Label)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.CheckBox11)
        Me.GroupBox6.Controls.Add(Me.CheckBox12)
        Me.GroupBox6.Controls.Add(TextBox18Label)
        Me.GroupBox6.Controls.Add(Me.TextBox18)
        Me.GroupBox6.Controls.Add(Me.CheckBox15)
        Me.GroupBox6.Controls.Add(TextBox25Label)
        Me.GroupBox6.Controls.Add(Me.TextBox25)
        Me.GroupBox6.Controls.Add(ComboBox2Label)
        Me.GroupBox6.Controls.Add(Me.ComboBox2)
        Me.GroupBox6.Controls.Add(Me.CheckBox22)
        Me.GroupBox6.Controls.Add(Me.CheckBox27)
        Me.GroupBox6.Text = "照片/顯示設定"
        Me.GroupBox6.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(920, 138)
        Me.GroupBox6.TabIndex = 0
        '
        'TextBox66Label
        '
        TextBox66Label.AutoSize = True
        TextBox66Label.Location = New System.Drawing.Point(10, 23)
        TextBox66Label.Name = "TextBox66Label"
        TextBox66Label.Size = New System.Drawing.Size(150, 15)
        TextBox66Label.Text = "像素最大"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(165, 20)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(135, 22)
        Me.TextBox66.TabIndex = 0
        '
        'TextBox65Label
        '
        TextBox65Label.AutoSize = True
        TextBox65Label.Location = New System.Drawing.Point(310, 23)
        TextBox65Label.Name = "TextBox65Label"
        TextBox65Label.Size = New System.Drawing.Size(150, 15)
        TextBox65Label.Text = "像素最小"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(465, 20)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(135, 22)
        Me.TextBox65.TabIndex = 1
        '
        'TextBox68Label
        '
        TextBox68Label.AutoSize = True
        TextBox68Label.Location = New System.Drawing.Point(610, 23)
        TextBox68Label.Name = "TextBox68Label"
        TextBox68Label.Size = New System.Drawing.Size(150, 15)
        TextBox68Label.Text = "RotateAngle"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(765, 20)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(135, 22)
        Me.TextBox68.TabIndex = 2
        '
        'TextBox67Label
        '
        TextBox67Label.AutoSize = True
        TextBox67Label.Location = New System.Drawing.Point(10, 51)
        TextBox67Label.Name = "TextBox67Label"
        TextBox67Label.Size = New System.Drawing.Size(150, 15)
        TextBox67Label.Text = "DeviationAngle"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(165, 48)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(135, 22)
        Me.TextBox67.TabIndex = 3
        '
        'ComboBox5Label
        '
        ComboBox5Label.AutoSize = True
        ComboBox5Label.Location = New System.Drawing.Point(310, 51)
        ComboBox5Label.Name = "ComboBox5Label"
        ComboBox5Label.Size = New System.Drawing.Size(150, 15)
        ComboBox5Label.Text = "精準模式 0 '最佳化 1'最精確"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"最佳化", "最精確"})
        Me.ComboBox5.Location = New System.Drawing.Point(465, 48)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox5.TabIndex = 4
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(610, 51)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(150, 15)
        Me.Label78.Text = "高反差增強程度 0弱 1中 2強"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"弱", "中", "強"})
        Me.ComboBox4.Location = New System.Drawing.Point(765, 48)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox4.TabIndex = 5
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(10, 76)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(290, 22)
        Me.PictureBox1.TabIndex = 6
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Text = "AnsyPhoto"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Location = New System.Drawing.Point(310, 76)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton1.TabIndex = 7
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Text = "AnsyPhoto False"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Location = New System.Drawing.Point(610, 76)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton2.TabIndex = 8
        '
        'TextBox59Label
        '
        TextBox59Label.AutoSize = True
        TextBox59Label.Location = New System.Drawing.Point(10, 107)
        TextBox59Label.Name = "TextBox59Label"
        TextBox59Label.Size = New System.Drawing.Size(150, 15)
        TextBox59Label.Text = "保留多少天照片"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(165, 104)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(135, 22)
        Me.TextBox59.TabIndex = 9
        '
        'TextBox60Label
        '
        TextBox60Label.AutoSize = True
        TextBox60Label.Location = New System.Drawing.Point(310, 107)
        TextBox60Label.Name = "TextBox60Label"
        TextBox60Label.Size = New System.Drawing.Size(150, 15)
        TextBox60Label.Text = "特殊IP"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(465, 104)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(135, 22)
        Me.TextBox60.TabIndex = 10
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Text = "是否有IPCam"
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.CheckBox17.Location = New System.Drawing.Point(610, 104)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox17.TabIndex = 11
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(TextBox66Label)
        Me.GroupBox7.Controls.Add(Me.TextBox66)
        Me.GroupBox7.Controls.Add(TextBox65Label)
        Me.GroupBox7.Controls.Add(Me.TextBox65)
        Me.GroupBox7.Controls.Add(TextBox68Label)
        Me.GroupBox7.Controls.Add(Me.TextBox68)
        Me.GroupBox7.Controls.Add(TextBox67Label)
        Me.GroupBox7.Controls.Add(Me.TextBox67)
        Me.GroupBox7.Controls.Add(ComboBox5Label)
        Me.GroupBox7.Controls.Add(Me.ComboBox5)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Controls.Add(Me.PictureBox1)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Controls.Add(TextBox59Label)
        Me.GroupBox7.Controls.Add(Me.TextBox59)
        Me.GroupBox7.Controls.Add(TextBox60Label)
        Me.GroupBox7.Controls.Add(Me.TextBox60)
        Me.GroupBox7.Controls.Add(Me.CheckBox17)
        Me.GroupBox7.Text = "照片/顯示設定"
        Me.GroupBox7.Location = New System.Drawing.Point(8, 154)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(920, 138)
        Me.GroupBox7.TabIndex = 1
        '
        'TextBox124Label
        '
        TextBox124Label.AutoSize = True
        TextBox124Label.Location = New System.Drawing.Point(10, 23)
        TextBox124Label.Name = "TextBox124Label"
        TextBox124Label.Size = New System.Drawing.Size(150, 15)
        TextBox124Label.Text = "SkypeCom"
        '
        'TextBox124
        '
        Me.TextBox124.Location = New System.Drawing.Point(165, 20)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New System.Drawing.Size(135, 22)
        Me.TextBox124.TabIndex = 0
        '
        'TextBox125Label
        '
        TextBox125Label.AutoSize = True
        TextBox125Label.Location = New System.Drawing.Point(310, 23)
        TextBox125Label.Name = "TextBox125Label"
        TextBox125Label.Size = New System.Drawing.Size(150, 15)
        TextBox125Label.Text = "SkypeServiceID"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New System.Drawing.Point(465, 20)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(135, 22)
        Me.TextBox125.TabIndex = 1
        '
        'TextBox138Label
        '
        TextBox138Label.AutoSize = True
        TextBox138Label.Location = New System.Drawing.Point(610, 23)
        TextBox138Label.Name = "TextBox138Label"
        TextBox138Label.Size = New System.Drawing.Size(150, 15)
        TextBox138Label.Text = "OBO_Wait_Time"
        '
        'TextBox138
        '
        Me.TextBox138.Location = New System.Drawing.Point(765, 20)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(135, 22)
        Me.TextBox138.TabIndex = 2
        '
        'TextBox141Label
        '
        TextBox141Label.AutoSize = True
        TextBox141Label.Location = New System.Drawing.Point(10, 51)
        TextBox141Label.Name = "TextBox141Label"
        TextBox141Label.Size = New System.Drawing.Size(150, 15)
        TextBox141Label.Text = "PaperSeviceNumWarning"
        '
        'TextBox141
        '
        Me.TextBox141.Location = New System.Drawing.Point(165, 48)
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New System.Drawing.Size(135, 22)
        Me.TextBox141.TabIndex = 3
        '
        'TextBox140Label
        '
        TextBox140Label.AutoSize = True
        TextBox140Label.Location = New System.Drawing.Point(310, 51)
        TextBox140Label.Name = "TextBox140Label"
        TextBox140Label.Size = New System.Drawing.Size(150, 15)
        TextBox140Label.Text = "CoinSeviceNumWarning"
        '
        'TextBox140
        '
        Me.TextBox140.Location = New System.Drawing.Point(465, 48)
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New System.Drawing.Size(135, 22)
        Me.TextBox140.TabIndex = 4
        '
        'Text_MemberFastOutLabel
        '
        Text_MemberFastOutLabel.AutoSize = True
        Text_MemberFastOutLabel.Location = New System.Drawing.Point(610, 51)
        Text_MemberFastOutLabel.Name = "Text_MemberFastOutLabel"
        Text_MemberFastOutLabel.Size = New System.Drawing.Size(150, 15)
        Text_MemberFastOutLabel.Text = "MemberFastOut"
        '
        'Text_MemberFastOut
        '
        Me.Text_MemberFastOut.Location = New System.Drawing.Point(765, 48)
        Me.Text_MemberFastOut.Name = "Text_MemberFastOut"
        Me.Text_MemberFastOut.Size = New System.Drawing.Size(135, 22)
        Me.Text_MemberFastOut.TabIndex = 5
        '
        'Text_UserFastOutLabel
        '
        Text_UserFastOutLabel.AutoSize = True
        Text_UserFastOutLabel.Location = New System.Drawing.Point(10, 79)
        Text_UserFastOutLabel.Name = "Text_UserFastOutLabel"
        Text_UserFastOutLabel.Size = New System.Drawing.Size(150, 15)
        Text_UserFastOutLabel.Text = "UserFastOut"
        '
        'Text_UserFastOut
        '
        Me.Text_UserFastOut.Location = New System.Drawing.Point(165, 76)
        Me.Text_UserFastOut.Name = "Text_UserFastOut"
        Me.Text_UserFastOut.Size = New System.Drawing.Size(135, 22)
        Me.Text_UserFastOut.TabIndex = 6
        '
        'Check_EnPrintWaWa
        '
        Me.Check_EnPrintWaWa.AutoSize = True
        Me.Check_EnPrintWaWa.Text = "EnPrintWaWa"
        Me.Check_EnPrintWaWa.UseVisualStyleBackColor = True
        Me.Check_EnPrintWaWa.Location = New System.Drawing.Point(310, 76)
        Me.Check_EnPrintWaWa.Name = "Check_EnPrintWaWa"
        Me.Check_EnPrintWaWa.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnPrintWaWa.TabIndex = 7
        '
        'Text_Dis_QRCode_ExtraLabel
        '
        Text_Dis_QRCode_ExtraLabel.AutoSize = True
        Text_Dis_QRCode_ExtraLabel.Location = New System.Drawing.Point(610, 79)
        Text_Dis_QRCode_ExtraLabel.Name = "Text_Dis_QRCode_ExtraLabel"
        Text_Dis_QRCode_ExtraLabel.Size = New System.Drawing.Size(150, 15)
        Text_Dis_QRCode_ExtraLabel.Text = "Dis_QRCode_Extra"
        '
        'Text_Dis_QRCode_Extra
        '
        Me.Text_Dis_QRCode_Extra.Location = New System.Drawing.Point(765, 76)
        Me.Text_Dis_QRCode_Extra.Name = "Text_Dis_QRCode_Extra"
        Me.Text_Dis_QRCode_Extra.Size = New System.Drawing.Size(135, 22)
        Me.Text_Dis_QRCode_Extra.TabIndex = 8
        '
        'Text_Discount_Max_ValueLabel
        '
        Text_Discount_Max_ValueLabel.AutoSize = True
        Text_Discount_Max_ValueLabel.Location = New System.Drawing.Point(10, 107)
        Text_Discount_Max_ValueLabel.Name = "Text_Discount_Max_ValueLabel"
        Text_Discount_Max_ValueLabel.Size = New System.Drawing.Size(150, 15)
        Text_Discount_Max_ValueLabel.Text = "Discount_Max_Value"
        '
        'Text_Discount_Max_Value
        '
        Me.Text_Discount_Max_Value.Location = New System.Drawing.Point(165, 104)
        Me.Text_Discount_Max_Value.Name = "Text_Discount_Max_Value"
        Me.Text_Discount_Max_Value.Size = New System.Drawing.Size(135, 22)
        Me.Text_Discount_Max_Value.TabIndex = 9
        '
        'Text_VIP_DisCount_ValueLabel
        '
        Text_VIP_DisCount_ValueLabel.AutoSize = True
        Text_VIP_DisCount_ValueLabel.Location = New System.Drawing.Point(310, 107)
        Text_VIP_DisCount_ValueLabel.Name = "Text_VIP_DisCount_ValueLabel"
        Text_VIP_DisCount_ValueLabel.Size = New System.Drawing.Size(150, 15)
        Text_VIP_DisCount_ValueLabel.Text = "VIP_DisCount_Value"
        '
        'Text_VIP_DisCount_Value
        '
        Me.Text_VIP_DisCount_Value.Location = New System.Drawing.Point(465, 104)
        Me.Text_VIP_DisCount_Value.Name = "Text_VIP_DisCount_Value"
        Me.Text_VIP_DisCount_Value.Size = New System.Drawing.Size(135, 22)
        Me.Text_VIP_DisCount_Value.TabIndex = 10
        '
        'Text_QRCode_ServerIPLabel
        '
        Text_QRCode_ServerIPLabel.AutoSize = True
        Text_QRCode_ServerIPLabel.Location = New System.Drawing.Point(610, 107)
        Text_QRCode_ServerIPLabel.Name = "Text_QRCode_ServerIPLabel"
        Text_QRCode_ServerIPLabel.Size = New System.Drawing.Size(150, 15)
        Text_QRCode_ServerIPLabel.Text = "QRCode_ServerIP"
        '
        'Text_QRCode_ServerIP
        '
        Me.Text_QRCode_ServerIP.Location = New System.Drawing.Point(765, 104)
        Me.Text_QRCode_ServerIP.Name = "Text_QRCode_ServerIP"
        Me.Text_QRCode_ServerIP.Size = New System.Drawing.Size(135, 22)
        Me.Text_QRCode_ServerIP.TabIndex = 11
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(TextBox124Label)
        Me.GroupBox8.Controls.Add(Me.TextBox124)
        Me.GroupBox8.Controls.Add(TextBox125Label)
        Me.GroupBox8.Controls.Add(Me.TextBox125)
        Me.GroupBox8.Controls.Add(TextBox138Label)
        Me.GroupBox8.Controls.Add(Me.TextBox138)
        Me.GroupBox8.Controls.Add(TextBox141Label)
        Me.GroupBox8.Controls.Add(Me.TextBox141)
        Me.GroupBox8.Controls.Add(TextBox140Label)
        Me.GroupBox8.Controls.Add(Me.TextBox140)
        Me.GroupBox8.Controls.Add(Text_MemberFastOutLabel)
        Me.GroupBox8.Controls.Add(Me.Text_MemberFastOut)
        Me.GroupBox8.Controls.Add(Text_UserFastOutLabel)
        Me.GroupBox8.Controls.Add(Me.Text_UserFastOut)
        Me.GroupBox8.Controls.Add(Me.Check_EnPrintWaWa)
        Me.GroupBox8.Controls.Add(Text_Dis_QRCode_ExtraLabel)
        Me.GroupBox8.Controls.Add(Me.Text_Dis_QRCode_Extra)
        Me.GroupBox8.Controls.Add(Text_Discount_Max_ValueLabel)
        Me.GroupBox8.Controls.Add(Me.Text_Discount_Max_Value)
        Me.GroupBox8.Controls.Add(Text_VIP_DisCount_ValueLabel)
        Me.GroupBox8.Controls.Add(Me.Text_VIP_DisCount_Value)
        Me.GroupBox8.Controls.Add(Text_QRCode_ServerIPLabel)
        Me.GroupBox8.Controls.Add(Me.Text_QRCode_ServerIP)
        Me.GroupBox8.Text = "照片/顯示設定"
        Me.GroupBox8.Location = New System.Drawing.Point(8, 300)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(920, 138)
        Me.GroupBox8.TabIndex = 2
        '
        'Text_PlateCanOut_Temp_MinuteLabel
        '
        Text_PlateCanOut_Temp_MinuteLabel.AutoSize = True
        Text_PlateCanOut_Temp_MinuteLabel.Location = New System.Drawing.Point(10, 23)
        Text_PlateCanOut_Temp_MinuteLabel.Name = "Text_PlateCanOut_Temp_MinuteLabel"
        Text_PlateCanOut_Temp_MinuteLabel.Size = New System.Drawing.Size(150, 15)
        Text_PlateCanOut_Temp_MinuteLabel.Text = "PlateCanOut_Temp_Minute"
        '
        'Text_PlateCanOut_Temp_Minute
        '
        Me.Text_PlateCanOut_Temp_Minute.Location = New System.Drawing.Point(165, 20)
        Me.Text_PlateCanOut_Temp_Minute.Name = "Text_PlateCanOut_Temp_Minute"
        Me.Text_PlateCanOut_Temp_Minute.Size = New System.Drawing.Size(135, 22)
        Me.Text_PlateCanOut_Temp_Minute.TabIndex = 0
        '
        'Check_EnSpaceInfo
        '
        Me.Check_EnSpaceInfo.AutoSize = True
        Me.Check_EnSpaceInfo.Text = "EnSpaceInfo"
        Me.Check_EnSpaceInfo.UseVisualStyleBackColor = True
        Me.Check_EnSpaceInfo.Location = New System.Drawing.Point(310, 20)
        Me.Check_EnSpaceInfo.Name = "Check_EnSpaceInfo"
        Me.Check_EnSpaceInfo.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnSpaceInfo.TabIndex = 1
        '
        'Text_EnKeepPlateData_HourLabel
        '
        Text_EnKeepPlateData_HourLabel.AutoSize = True
        Text_EnKeepPlateData_HourLabel.Location = New System.Drawing.Point(610, 23)
        Text_EnKeepPlateData_HourLabel.Name = "Text_EnKeepPlateData_HourLabel"
        Text_EnKeepPlateData_HourLabel.Size = New System.Drawing.Size(150, 15)
        Text_EnKeepPlateData_HourLabel.Text = "EnKeepPlateData_Hour"
        '
        'Text_EnKeepPlateData_Hour
        '
        Me.Text_EnKeepPlateData_Hour.Location = New System.Drawing.Point(765, 20)
        Me.Text_EnKeepPlateData_Hour.Name = "Text_EnKeepPlateData_Hour"
        Me.Text_EnKeepPlateData_Hour.Size = New System.Drawing.Size(135, 22)
        Me.Text_EnKeepPlateData_Hour.TabIndex = 2
        '
        'Check_EnKeepPlateData
        '
        Me.Check_EnKeepPlateData.AutoSize = True
        Me.Check_EnKeepPlateData.Text = "EnKeepPlateData"
        Me.Check_EnKeepPlateData.UseVisualStyleBackColor = True
        Me.Check_EnKeepPlateData.Location = New System.Drawing.Point(10, 48)
        Me.Check_EnKeepPlateData.Name = "Check_EnKeepPlateData"
        Me.Check_EnKeepPlateData.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnKeepPlateData.TabIndex = 3
        '
        'Text_NoEntryTimeLabel
        '
        Text_NoEntryTimeLabel.AutoSize = True
        Text_NoEntryTimeLabel.Location = New System.Drawing.Point(310, 51)
        Text_NoEntryTimeLabel.Name = "Text_NoEntryTimeLabel"
        Text_NoEntryTimeLabel.Size = New System.Drawing.Size(150, 15)
        Text_NoEntryTimeLabel.Text = "NoEntryTime"
        '
        'Text_NoEntryTime
        '
        Me.Text_NoEntryTime.Location = New System.Drawing.Point(465, 48)
        Me.Text_NoEntryTime.Name = "Text_NoEntryTime"
        Me.Text_NoEntryTime.Size = New System.Drawing.Size(135, 22)
        Me.Text_NoEntryTime.TabIndex = 4
        '
        'Check_EnCarOutNoEntry
        '
        Me.Check_EnCarOutNoEntry.AutoSize = True
        Me.Check_EnCarOutNoEntry.Text = "EnCarOutNoEntry"
        Me.Check_EnCarOutNoEntry.UseVisualStyleBackColor = True
        Me.Check_EnCarOutNoEntry.Location = New System.Drawing.Point(610, 48)
        Me.Check_EnCarOutNoEntry.Name = "Check_EnCarOutNoEntry"
        Me.Check_EnCarOutNoEntry.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnCarOutNoEntry.TabIndex = 5
        '
        'Check_EnLockQRCodeOnce
        '
        Me.Check_EnLockQRCodeOnce.AutoSize = True
        Me.Check_EnLockQRCodeOnce.Text = "EnLockQRCodeOnce"
        Me.Check_EnLockQRCodeOnce.UseVisualStyleBackColor = True
        Me.Check_EnLockQRCodeOnce.Location = New System.Drawing.Point(10, 76)
        Me.Check_EnLockQRCodeOnce.Name = "Check_EnLockQRCodeOnce"
        Me.Check_EnLockQRCodeOnce.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnLockQRCodeOnce.TabIndex = 6
        '
        'Text_ControlFastOutMinuteLabel
        '
        Text_ControlFastOutMinuteLabel.AutoSize = True
        Text_ControlFastOutMinuteLabel.Location = New System.Drawing.Point(310, 79)
        Text_ControlFastOutMinuteLabel.Name = "Text_ControlFastOutMinuteLabel"
        Text_ControlFastOutMinuteLabel.Size = New System.Drawing.Size(150, 15)
        Text_ControlFastOutMinuteLabel.Text = "ControlFastOutMinute"
        '
        'Text_ControlFastOutMinute
        '
        Me.Text_ControlFastOutMinute.Location = New System.Drawing.Point(465, 76)
        Me.Text_ControlFastOutMinute.Name = "Text_ControlFastOutMinute"
        Me.Text_ControlFastOutMinute.Size = New System.Drawing.Size(135, 22)
        Me.Text_ControlFastOutMinute.TabIndex = 7
        '
        'Text_MemLongStayHourLabel
        '
        Text_MemLongStayHourLabel.AutoSize = True
        Text_MemLongStayHourLabel.Location = New System.Drawing.Point(610, 79)
        Text_MemLongStayHourLabel.Name = "Text_MemLongStayHourLabel"
        Text_MemLongStayHourLabel.Size = New System.Drawing.Size(150, 15)
        Text_MemLongStayHourLabel.Text = "MemLongStayHour"
        '
        'Text_MemLongStayHour
        '
        Me.Text_MemLongStayHour.Location = New System.Drawing.Point(765, 76)
        Me.Text_MemLongStayHour.Name = "Text_MemLongStayHour"
        Me.Text_MemLongStayHour.Size = New System.Drawing.Size(135, 22)
        Me.Text_MemLongStayHour.TabIndex = 8
        '
        'Check_EnMemLongStay
        '
        Me.Check_EnMemLongStay.AutoSize = True
        Me.Check_EnMemLongStay.Text = "EnMemLongStay"
        Me.Check_EnMemLongStay.UseVisualStyleBackColor = True
        Me.Check_EnMemLongStay.Location = New System.Drawing.Point(10, 104)
        Me.Check_EnMemLongStay.Name = "Check_EnMemLongStay"
        Me.Check_EnMemLongStay.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnMemLongStay.TabIndex = 9
        '
        'Text_PingTungCodeLabel
        '
        Text_PingTungCodeLabel.AutoSize = True
        Text_PingTungCodeLabel.Location = New System.Drawing.Point(310, 107)
        Text_PingTungCodeLabel.Name = "Text_PingTungCodeLabel"
        Text_PingTungCodeLabel.Size = New System.Drawing.Size(150, 15)
        Text_PingTungCodeLabel.Text = "PingTungCode"
        '
        'Text_PingTungCode
        '
        Me.Text_PingTungCode.Location = New System.Drawing.Point(465, 104)
        Me.Text_PingTungCode.Name = "Text_PingTungCode"
        Me.Text_PingTungCode.Size = New System.Drawing.Size(135, 22)
        Me.Text_PingTungCode.TabIndex = 10
        '
        'Check_EnPayCountOneDayMax
        '
        Me.Check_EnPayCountOneDayMax.AutoSize = True
        Me.Check_EnPayCountOneDayMax.Text = "EnPayCountOneDayMax"
        Me.Check_EnPayCountOneDayMax.UseVisualStyleBackColor = True
        Me.Check_EnPayCountOneDayMax.Location = New System.Drawing.Point(610, 104)
        Me.Check_EnPayCountOneDayMax.Name = "Check_EnPayCountOneDayMax"
        Me.Check_EnPayCountOneDayMax.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnPayCountOneDayMax.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.Text = "儲存"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Location = New System.Drawing.Point(10, 132)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 26)
        Me.Button2.TabIndex = 12
        '
        'Button15
        '
        Me.Button15.Text = "儲存"
        Me.Button15.UseVisualStyleBackColor = True
        Me.Button15.Location = New System.Drawing.Point(160, 132)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(140, 26)
        Me.Button15.TabIndex = 13
        '
        'Button16
        '
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button16.Location = New System.Drawing.Point(310, 132)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(140, 26)
        Me.Button16.TabIndex = 14
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Text_PlateCanOut_Temp_MinuteLabel)
        Me.GroupBox9.Controls.Add(Me.Text_PlateCanOut_Temp_Minute)
        Me.GroupBox9.Controls.Add(Me.Check_EnSpaceInfo)
        Me.GroupBox9.Controls.Add(Text_EnKeepPlateData_HourLabel)
        Me.GroupBox9.Controls.Add(Me.Text_EnKeepPlateData_Hour)
        Me.GroupBox9.Controls.Add(Me.Check_EnKeepPlateData)
        Me.GroupBox9.Controls.Add(Text_NoEntryTimeLabel)
        Me.GroupBox9.Controls.Add(Me.Text_NoEntryTime)
        Me.GroupBox9.Controls.Add(Me.Check_EnCarOutNoEntry)
        Me.GroupBox9.Controls.Add(Me.Check_EnLockQRCodeOnce)
        Me.GroupBox9.Controls.Add(Text_ControlFastOutMinuteLabel)
        Me.GroupBox9.Controls.Add(Me.Text_ControlFastOutMinute)
        Me.GroupBox9.Controls.Add(Text_MemLongStayHourLabel)
        Me.GroupBox9.Controls.Add(Me.Text_MemLongStayHour)
        Me.GroupBox9.Controls.Add(Me.Check_EnMemLongStay)
        Me.GroupBox9.Controls.Add(Text_PingTungCodeLabel)
        Me.GroupBox9.Controls.Add(Me.Text_PingTungCode)
        Me.GroupBox9.Controls.Add(Me.Check_EnPayCountOneDayMax)
        Me.GroupBox9.Controls.Add(Me.Button2)
        Me.GroupBox9.Controls.Add(Me.Button15)
        Me.GroupBox9.Controls.Add(Me.Button16)
        Me.GroupBox9.Text = "照片/顯示設定"
        Me.GroupBox9.Location = New System.Drawing.Point(8, 446)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(920, 168)
        Me.GroupBox9.TabIndex = 3
        '
        'HoldSpaceTextBoxLabel
        '
        HoldSpaceTextBoxLabel.AutoSize = True
        HoldSpaceTextBoxLabel.Location = New System.Drawing.Point(10, 23)
        HoldSpaceTextBoxLabel.Name = "HoldSpaceTextBoxLabel"
        HoldSpaceTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        HoldSpaceTextBoxLabel.Text = "HoldSpace"
        '
        'HoldSpaceTextBox
        '
        Me.HoldSpaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CarSpaceBindingSource, "HoldSpace", True))
        Me.HoldSpaceTextBox.Location = New System.Drawing.Point(165, 20)
        Me.HoldSpaceTextBox.Name = "HoldSpaceTextBox"
        Me.HoldSpaceTextBox.Size = New System.Drawing.Size(135, 22)
        Me.HoldSpaceTextBox.TabIndex = 0
        '
        'MemberUseTextBoxLabel
        '
        MemberUseTextBoxLabel.AutoSize = True
        MemberUseTextBoxLabel.Location = New System.Drawing.Point(310, 23)
        MemberUseTextBoxLabel.Name = "MemberUseTextBoxLabel"
        MemberUseTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        MemberUseTextBoxLabel.Text = "MemberUse"
        '
        'MemberUseTextBox
        '
        Me.MemberUseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CarSpaceBindingSource, "MemberUse", True))
        Me.MemberUseTextBox.Location = New System.Drawing.Point(465, 20)
        Me.MemberUseTextBox.Name = "MemberUseTextBox"
        Me.MemberUseTextBox.Size = New System.Drawing.Size(135, 22)
        Me.MemberUseTextBox.TabIndex = 1
        '
        'NormalUseTextBoxLabel
        '
        NormalUseTextBoxLabel.AutoSize = True
        NormalUseTextBoxLabel.Location = New System.Drawing.Point(610, 23)
        NormalUseTextBoxLabel.Name = "NormalUseTextBoxLabel"
        NormalUseTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        NormalUseTextBoxLabel.Text = "NormalUse"
        '
        'NormalUseTextBox
        '
        Me.NormalUseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CarSpaceBindingSource, "NormalUse", True))
        Me.NormalUseTextBox.Location = New System.Drawing.Point(765, 20)
        Me.NormalUseTextBox.Name = "NormalUseTextBox"
        Me.NormalUseTextBox.Size = New System.Drawing.Size(135, 22)
        Me.NormalUseTextBox.TabIndex = 2
        '
        'TotalSpaceTextBoxLabel
        '
        TotalSpaceTextBoxLabel.AutoSize = True
        TotalSpaceTextBoxLabel.Location = New System.Drawing.Point(10, 51)
        TotalSpaceTextBoxLabel.Name = "TotalSpaceTextBoxLabel"
        TotalSpaceTextBoxLabel.Size = New System.Drawing.Size(150, 15)
        TotalSpaceTextBoxLabel.Text = "TotalSpace"
        '
        'TotalSpaceTextBox
        '
        Me.TotalSpaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CarSpaceBindingSource, "TotalSpace", True))
        Me.TotalSpaceTextBox.Location = New System.Drawing.Point(165, 48)
        Me.TotalSpaceTextBox.Name = "TotalSpaceTextBox"
        Me.TotalSpaceTextBox.Size = New System.Drawing.Size(135, 22)
        Me.TotalSpaceTextBox.TabIndex = 3
        '
        'TextBox22Label
        '
        TextBox22Label.AutoSize = True
        TextBox22Label.Location = New System.Drawing.Point(310, 51)
        TextBox22Label.Name = "TextBox22Label"
        TextBox22Label.Size = New System.Drawing.Size(150, 15)
        TextBox22Label.Text = "多久傳送一次"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(465, 48)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(135, 22)
        Me.TextBox22.TabIndex = 4
        '
        'TextBox21Label
        '
        TextBox21Label.AutoSize = True
        TextBox21Label.Location = New System.Drawing.Point(610, 51)
        TextBox21Label.Name = "TextBox21Label"
        TextBox21Label.Size = New System.Drawing.Size(150, 15)
        TextBox21Label.Text = "警衛手機 3"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(765, 48)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(135, 22)
        Me.TextBox21.TabIndex = 5
        '
        'TextBox20Label
        '
        TextBox20Label.AutoSize = True
        TextBox20Label.Location = New System.Drawing.Point(10, 79)
        TextBox20Label.Name = "TextBox20Label"
        TextBox20Label.Size = New System.Drawing.Size(150, 15)
        TextBox20Label.Text = "警衛手機 2"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(165, 76)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(135, 22)
        Me.TextBox20.TabIndex = 6
        '
        'TextBox19Label
        '
        TextBox19Label.AutoSize = True
        TextBox19Label.Location = New System.Drawing.Point(310, 79)
        TextBox19Label.Name = "TextBox19Label"
        TextBox19Label.Size = New System.Drawing.Size(150, 15)
        TextBox19Label.Text = "警衛手機1"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(465, 76)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(135, 22)
        Me.TextBox19.TabIndex = 7
        '
        'TextBox7Label
        '
        TextBox7Label.AutoSize = True
        TextBox7Label.Location = New System.Drawing.Point(610, 79)
        TextBox7Label.Name = "TextBox7Label"
        TextBox7Label.Size = New System.Drawing.Size(150, 15)
        TextBox7Label.Text = "SMS密碼"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(765, 76)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(135, 22)
        Me.TextBox7.TabIndex = 8
        '
        'TextBox6Label
        '
        TextBox6Label.AutoSize = True
        TextBox6Label.Location = New System.Drawing.Point(10, 107)
        TextBox6Label.Name = "TextBox6Label"
        TextBox6Label.Size = New System.Drawing.Size(150, 15)
        TextBox6Label.Text = "SMS帳號"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(165, 104)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(135, 22)
        Me.TextBox6.TabIndex = 9
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Text = "是否檢查老闆登入"
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.CheckBox14.Location = New System.Drawing.Point(310, 104)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox14.TabIndex = 10
        '
        'TextBox23Label
        '
        TextBox23Label.AutoSize = True
        TextBox23Label.Location = New System.Drawing.Point(610, 107)
        TextBox23Label.Name = "TextBox23Label"
        TextBox23Label.Size = New System.Drawing.Size(150, 15)
        TextBox23Label.Text = "老闆ID"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(765, 104)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(135, 22)
        Me.TextBox23.TabIndex = 11
        '
        'TextBox24Label
        '
        TextBox24Label.AutoSize = True
        TextBox24Label.Location = New System.Drawing.Point(10, 135)
        TextBox24Label.Name = "TextBox24Label"
        TextBox24Label.Size = New System.Drawing.Size(150, 15)
        TextBox24Label.Text = "老闆密碼"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(165, 132)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(135, 22)
        Me.TextBox24.TabIndex = 12
        '
        'TextBox88Label
        '
        TextBox88Label.AutoSize = True
        TextBox88Label.Location = New System.Drawing.Point(310, 135)
        TextBox88Label.Name = "TextBox88Label"
        TextBox88Label.Size = New System.Drawing.Size(150, 15)
        TextBox88Label.Text = "SpecialCarSpace"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(465, 132)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(135, 22)
        Me.TextBox88.TabIndex = 13
        '
        'TextBox87Label
        '
        TextBox87Label.AutoSize = True
        TextBox87Label.Location = New System.Drawing.Point(610, 135)
        TextBox87Label.Name = "TextBox87Label"
        TextBox87Label.Size = New System.Drawing.Size(150, 15)
        TextBox87Label.Text = "SpecialCarSpace"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(765, 132)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(135, 22)
        Me.TextBox87.TabIndex = 14
        '
        'TextBox86Label
        '
        TextBox86Label.AutoSize = True
        TextBox86Label.Location = New System.Drawing.Point(10, 163)
        TextBox86Label.Name = "TextBox86Label"
        TextBox86Label.Size = New System.Drawing.Size(150, 15)
        TextBox86Label.Text = "SpecialCarSpace"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(165, 160)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(135, 22)
        Me.TextBox86.TabIndex = 15
        '
        'TextBox85Label
        '
        TextBox85Label.AutoSize = True
        TextBox85Label.Location = New System.Drawing.Point(310, 163)
        TextBox85Label.Name = "TextBox85Label"
        TextBox85Label.Size = New System.Drawing.Size(150, 15)
        TextBox85Label.Text = "SpecialCarSpace"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(465, 160)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(135, 22)
        Me.TextBox85.TabIndex = 16
        '
        'TextBox84Label
        '
        TextBox84Label.AutoSize = True
        TextBox84Label.Location = New System.Drawing.Point(610, 163)
        TextBox84Label.Name = "TextBox84Label"
        TextBox84Label.Size = New System.Drawing.Size(150, 15)
        TextBox84Label.Text = "SpecialCarSpace"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(765, 160)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(135, 22)
        Me.TextBox84.TabIndex = 17
        '
        'TextBox122Label
        '
        TextBox122Label.AutoSize = True
        TextBox122Label.Location = New System.Drawing.Point(10, 191)
        TextBox122Label.Name = "TextBox122Label"
        TextBox122Label.Size = New System.Drawing.Size(150, 15)
        TextBox122Label.Text = "TotalAreaCraSpace5"
        '
        'TextBox122
        '
        Me.TextBox122.ReadOnly = True
        Me.TextBox122.Location = New System.Drawing.Point(165, 188)
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New System.Drawing.Size(135, 22)
        Me.TextBox122.TabIndex = 18
        '
        'TextBox121Label
        '
        TextBox121Label.AutoSize = True
        TextBox121Label.Location = New System.Drawing.Point(310, 191)
        TextBox121Label.Name = "TextBox121Label"
        TextBox121Label.Size = New System.Drawing.Size(150, 15)
        TextBox121Label.Text = "TotalAreaCraSpace4"
        '
        'TextBox121
        '
        Me.TextBox121.ReadOnly = True
        Me.TextBox121.Location = New System.Drawing.Point(465, 188)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(135, 22)
        Me.TextBox121.TabIndex = 19
        '
        'TextBox120Label
        '
        TextBox120Label.AutoSize = True
        TextBox120Label.Location = New System.Drawing.Point(610, 191)
        TextBox120Label.Name = "TextBox120Label"
        TextBox120Label.Size = New System.Drawing.Size(150, 15)
        TextBox120Label.Text = "TotalAreaCraSpace3"
        '
        'TextBox120
        '
        Me.TextBox120.ReadOnly = True
        Me.TextBox120.Location = New System.Drawing.Point(765, 188)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(135, 22)
        Me.TextBox120.TabIndex = 20
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(HoldSpaceTextBoxLabel)
        Me.GroupBox10.Controls.Add(Me.HoldSpaceTextBox)
        Me.GroupBox10.Controls.Add(MemberUseTextBoxLabel)
        Me.GroupBox10.Controls.Add(Me.MemberUseTextBox)
        Me.GroupBox10.Controls.Add(NormalUseTextBoxLabel)
        Me.GroupBox10.Controls.Add(Me.NormalUseTextBox)
        Me.GroupBox10.Controls.Add(TotalSpaceTextBoxLabel)
        Me.GroupBox10.Controls.Add(Me.TotalSpaceTextBox)
        Me.GroupBox10.Controls.Add(TextBox22Label)
        Me.GroupBox10.Controls.Add(Me.TextBox22)
        Me.GroupBox10.Controls.Add(TextBox21Label)
        Me.GroupBox10.Controls.Add(Me.TextBox21)
        Me.GroupBox10.Controls.Add(TextBox20Label)
        Me.GroupBox10.Controls.Add(Me.TextBox20)
        Me.GroupBox10.Controls.Add(TextBox19Label)
        Me.GroupBox10.Controls.Add(Me.TextBox19)
        Me.GroupBox10.Controls.Add(TextBox7Label)
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(TextBox6Label)
        Me.GroupBox10.Controls.Add(Me.TextBox6)
        Me.GroupBox10.Controls.Add(Me.CheckBox14)
        Me.GroupBox10.Controls.Add(TextBox23Label)
        Me.GroupBox10.Controls.Add(Me.TextBox23)
        Me.GroupBox10.Controls.Add(TextBox24Label)
        Me.GroupBox10.Controls.Add(Me.TextBox24)
        Me.GroupBox10.Controls.Add(TextBox88Label)
        Me.GroupBox10.Controls.Add(Me.TextBox88)
        Me.GroupBox10.Controls.Add(TextBox87Label)
        Me.GroupBox10.Controls.Add(Me.TextBox87)
        Me.GroupBox10.Controls.Add(TextBox86Label)
        Me.GroupBox10.Controls.Add(Me.TextBox86)
        Me.GroupBox10.Controls.Add(TextBox85Label)
        Me.GroupBox10.Controls.Add(Me.TextBox85)
        Me.GroupBox10.Controls.Add(TextBox84Label)
        Me.GroupBox10.Controls.Add(Me.TextBox84)
        Me.GroupBox10.Controls.Add(TextBox122Label)
        Me.GroupBox10.Controls.Add(Me.TextBox122)
        Me.GroupBox10.Controls.Add(TextBox121Label)
        Me.GroupBox10.Controls.Add(Me.TextBox121)
        Me.GroupBox10.Controls.Add(TextBox120Label)
        Me.GroupBox10.Controls.Add(Me.TextBox120)
        Me.GroupBox10.Text = "車位設定"
        Me.GroupBox10.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(920, 222)
        Me.GroupBox10.TabIndex = 0
        '
        'TextBox119Label
        '
        TextBox119Label.AutoSize = True
        TextBox119Label.Location = New System.Drawing.Point(10, 23)
        TextBox119Label.Name = "TextBox119Label"
        TextBox119Label.Size = New System.Drawing.Size(150, 15)
        TextBox119Label.Text = "TotalAreaCraSpace2"
        '
        'TextBox119
        '
        Me.TextBox119.ReadOnly = True
        Me.TextBox119.Location = New System.Drawing.Point(165, 20)
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New System.Drawing.Size(135, 22)
        Me.TextBox119.TabIndex = 0
        '
        'TextBox118Label
        '
        TextBox118Label.AutoSize = True
        TextBox118Label.Location = New System.Drawing.Point(310, 23)
        TextBox118Label.Name = "TextBox118Label"
        TextBox118Label.Size = New System.Drawing.Size(150, 15)
        TextBox118Label.Text = "TotalAreaCraSpace1"
        '
        'TextBox118
        '
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Location = New System.Drawing.Point(465, 20)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(135, 22)
        Me.TextBox118.TabIndex = 1
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Text = "EnWhatsAPP_Function"
        Me.CheckBox41.UseVisualStyleBackColor = True
        Me.CheckBox41.Location = New System.Drawing.Point(610, 20)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox41.TabIndex = 2
        '
        'TextBox123Label
        '
        TextBox123Label.AutoSize = True
        TextBox123Label.Location = New System.Drawing.Point(10, 51)
        TextBox123Label.Name = "TextBox123Label"
        TextBox123Label.Size = New System.Drawing.Size(150, 15)
        TextBox123Label.Text = "WhatsAPP_Service_IP"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New System.Drawing.Point(165, 48)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(135, 22)
        Me.TextBox123.TabIndex = 3
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Text = "WhatsAPP_Index 0"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.Location = New System.Drawing.Point(3, 3)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton3.TabIndex = 0
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Text = "WhatsAPP_Index 1"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton4.Location = New System.Drawing.Point(303, 3)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton4.TabIndex = 1
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Text = "WhatsAPP_Index 2"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton5.Location = New System.Drawing.Point(603, 3)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton5.TabIndex = 2
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Text = "WhatsAPP_Index 3"
        Me.RadioButton6.UseVisualStyleBackColor = True
        Me.RadioButton6.Location = New System.Drawing.Point(3, 29)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton6.TabIndex = 3
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Text = "WhatsAPP_Index 4"
        Me.RadioButton7.UseVisualStyleBackColor = True
        Me.RadioButton7.Location = New System.Drawing.Point(303, 29)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton7.TabIndex = 4
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Text = "WhatsAPP_Index 5"
        Me.RadioButton8.UseVisualStyleBackColor = True
        Me.RadioButton8.Location = New System.Drawing.Point(603, 29)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(290, 19)
        Me.RadioButton8.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.RadioButton6)
        Me.Panel1.Controls.Add(Me.RadioButton7)
        Me.Panel1.Controls.Add(Me.RadioButton8)
        Me.Panel1.Location = New System.Drawing.Point(6, 76)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 58)
        Me.Panel1.TabIndex = 4
        '
        'TextBox133Label
        '
        TextBox133Label.AutoSize = True
        TextBox133Label.Location = New System.Drawing.Point(10, 141)
        TextBox133Label.Name = "TextBox133Label"
        TextBox133Label.Size = New System.Drawing.Size(150, 15)
        TextBox133Label.Text = "CarInRangeCount"
        '
        'TextBox133
        '
        Me.TextBox133.Location = New System.Drawing.Point(165, 138)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(135, 22)
        Me.TextBox133.TabIndex = 5
        '
        'TextBox132Label
        '
        TextBox132Label.AutoSize = True
        TextBox132Label.Location = New System.Drawing.Point(310, 141)
        TextBox132Label.Name = "TextBox132Label"
        TextBox132Label.Size = New System.Drawing.Size(150, 15)
        TextBox132Label.Text = "CarInMinRange"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New System.Drawing.Point(465, 138)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(135, 22)
        Me.TextBox132.TabIndex = 6
        '
        'TextBox131Label
        '
        TextBox131Label.AutoSize = True
        TextBox131Label.Location = New System.Drawing.Point(610, 141)
        TextBox131Label.Name = "TextBox131Label"
        TextBox131Label.Size = New System.Drawing.Size(150, 15)
        TextBox131Label.Text = "MinCarSpace"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New System.Drawing.Point(765, 138)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(135, 22)
        Me.TextBox131.TabIndex = 7
        '
        'TextBox152Label
        '
        TextBox152Label.AutoSize = True
        TextBox152Label.Location = New System.Drawing.Point(10, 169)
        TextBox152Label.Name = "TextBox152Label"
        TextBox152Label.Size = New System.Drawing.Size(150, 15)
        TextBox152Label.Text = "Led_LighBoxCom"
        '
        'TextBox152
        '
        Me.TextBox152.Location = New System.Drawing.Point(165, 166)
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New System.Drawing.Size(135, 22)
        Me.TextBox152.TabIndex = 8
        '
        'TextBox154Label
        '
        TextBox154Label.AutoSize = True
        TextBox154Label.Location = New System.Drawing.Point(310, 169)
        TextBox154Label.Name = "TextBox154Label"
        TextBox154Label.Size = New System.Drawing.Size(150, 15)
        TextBox154Label.Text = "Led_NightBright"
        '
        'TextBox154
        '
        Me.TextBox154.Location = New System.Drawing.Point(465, 166)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New System.Drawing.Size(135, 22)
        Me.TextBox154.TabIndex = 9
        '
        'TextBox153Label
        '
        TextBox153Label.AutoSize = True
        TextBox153Label.Location = New System.Drawing.Point(610, 169)
        TextBox153Label.Name = "TextBox153Label"
        TextBox153Label.Size = New System.Drawing.Size(150, 15)
        TextBox153Label.Text = "Led_DayBright"
        '
        'TextBox153
        '
        Me.TextBox153.Location = New System.Drawing.Point(765, 166)
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New System.Drawing.Size(135, 22)
        Me.TextBox153.TabIndex = 10
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(TextBox119Label)
        Me.GroupBox14.Controls.Add(Me.TextBox119)
        Me.GroupBox14.Controls.Add(TextBox118Label)
        Me.GroupBox14.Controls.Add(Me.TextBox118)
        Me.GroupBox14.Controls.Add(Me.CheckBox41)
        Me.GroupBox14.Controls.Add(TextBox123Label)
        Me.GroupBox14.Controls.Add(Me.TextBox123)
        Me.GroupBox14.Controls.Add(Me.Panel1)
        Me.GroupBox14.Controls.Add(TextBox133Label)
        Me.GroupBox14.Controls.Add(Me.TextBox133)
        Me.GroupBox14.Controls.Add(TextBox132Label)
        Me.GroupBox14.Controls.Add(Me.TextBox132)
        Me.GroupBox14.Controls.Add(TextBox131Label)
        Me.GroupBox14.Controls.Add(Me.TextBox131)
        Me.GroupBox14.Controls.Add(TextBox152Label)
        Me.GroupBox14.Controls.Add(Me.TextBox152)
        Me.GroupBox14.Controls.Add(TextBox154Label)
        Me.GroupBox14.Controls.Add(Me.TextBox154)
        Me.GroupBox14.Controls.Add(TextBox153Label)
        Me.GroupBox14.Controls.Add(Me.TextBox153)
        Me.GroupBox14.Text = "車位設定"
        Me.GroupBox14.Location = New System.Drawing.Point(8, 238)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(920, 200)
        Me.GroupBox14.TabIndex = 1
        '
        'TextBox171Label
        '
        TextBox171Label.AutoSize = True
        TextBox171Label.Location = New System.Drawing.Point(10, 23)
        TextBox171Label.Name = "TextBox171Label"
        TextBox171Label.Size = New System.Drawing.Size(150, 15)
        TextBox171Label.Text = "TotalAreaCraSpace10"
        '
        'TextBox171
        '
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Location = New System.Drawing.Point(165, 20)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New System.Drawing.Size(135, 22)
        Me.TextBox171.TabIndex = 0
        '
        'TextBox170Label
        '
        TextBox170Label.AutoSize = True
        TextBox170Label.Location = New System.Drawing.Point(310, 23)
        TextBox170Label.Name = "TextBox170Label"
        TextBox170Label.Size = New System.Drawing.Size(150, 15)
        TextBox170Label.Text = "TotalAreaCraSpace9"
        '
        'TextBox170
        '
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.Location = New System.Drawing.Point(465, 20)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New System.Drawing.Size(135, 22)
        Me.TextBox170.TabIndex = 1
        '
        'TextBox169Label
        '
        TextBox169Label.AutoSize = True
        TextBox169Label.Location = New System.Drawing.Point(610, 23)
        TextBox169Label.Name = "TextBox169Label"
        TextBox169Label.Size = New System.Drawing.Size(150, 15)
        TextBox169Label.Text = "TotalAreaCraSpace8"
        '
        'TextBox169
        '
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Location = New System.Drawing.Point(765, 20)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New System.Drawing.Size(135, 22)
        Me.TextBox169.TabIndex = 2
        '
        'TextBox168Label
        '
        TextBox168Label.AutoSize = True
        TextBox168Label.Location = New System.Drawing.Point(10, 51)
        TextBox168Label.Name = "TextBox168Label"
        TextBox168Label.Size = New System.Drawing.Size(150, 15)
        TextBox168Label.Text = "TotalAreaCraSpace7"
        '
        'TextBox168
        '
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Location = New System.Drawing.Point(165, 48)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New System.Drawing.Size(135, 22)
        Me.TextBox168.TabIndex = 3
        '
        'TextBox167Label
        '
        TextBox167Label.AutoSize = True
        TextBox167Label.Location = New System.Drawing.Point(310, 51)
        TextBox167Label.Name = "TextBox167Label"
        TextBox167Label.Size = New System.Drawing.Size(150, 15)
        TextBox167Label.Text = "TotalAreaCraSpace6"
        '
        'TextBox167
        '
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Location = New System.Drawing.Point(465, 48)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New System.Drawing.Size(135, 22)
        Me.TextBox167.TabIndex = 4
        '
        'TextBox176Label
        '
        TextBox176Label.AutoSize = True
        TextBox176Label.Location = New System.Drawing.Point(610, 51)
        TextBox176Label.Name = "TextBox176Label"
        TextBox176Label.Size = New System.Drawing.Size(150, 15)
        TextBox176Label.Text = "SpecialCarSpace"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(765, 48)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(135, 22)
        Me.TextBox176.TabIndex = 5
        '
        'TextBox175Label
        '
        TextBox175Label.AutoSize = True
        TextBox175Label.Location = New System.Drawing.Point(10, 79)
        TextBox175Label.Name = "TextBox175Label"
        TextBox175Label.Size = New System.Drawing.Size(150, 15)
        TextBox175Label.Text = "SpecialCarSpace"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New System.Drawing.Point(165, 76)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New System.Drawing.Size(135, 22)
        Me.TextBox175.TabIndex = 6
        '
        'TextBox174Label
        '
        TextBox174Label.AutoSize = True
        TextBox174Label.Location = New System.Drawing.Point(310, 79)
        TextBox174Label.Name = "TextBox174Label"
        TextBox174Label.Size = New System.Drawing.Size(150, 15)
        TextBox174Label.Text = "SpecialCarSpace"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New System.Drawing.Point(465, 76)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New System.Drawing.Size(135, 22)
        Me.TextBox174.TabIndex = 7
        '
        'TextBox173Label
        '
        TextBox173Label.AutoSize = True
        TextBox173Label.Location = New System.Drawing.Point(610, 79)
        TextBox173Label.Name = "TextBox173Label"
        TextBox173Label.Size = New System.Drawing.Size(150, 15)
        TextBox173Label.Text = "SpecialCarSpace"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New System.Drawing.Point(765, 76)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New System.Drawing.Size(135, 22)
        Me.TextBox173.TabIndex = 8
        '
        'TextBox172Label
        '
        TextBox172Label.AutoSize = True
        TextBox172Label.Location = New System.Drawing.Point(10, 107)
        TextBox172Label.Name = "TextBox172Label"
        TextBox172Label.Size = New System.Drawing.Size(150, 15)
        TextBox172Label.Text = "SpecialCarSpace"
        '
        'TextBox172
        '
        Me.TextBox172.Location = New System.Drawing.Point(165, 104)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New System.Drawing.Size(135, 22)
        Me.TextBox172.TabIndex = 9
        '
        'Text_Telegram_gidLabel
        '
        Text_Telegram_gidLabel.AutoSize = True
        Text_Telegram_gidLabel.Location = New System.Drawing.Point(310, 107)
        Text_Telegram_gidLabel.Name = "Text_Telegram_gidLabel"
        Text_Telegram_gidLabel.Size = New System.Drawing.Size(150, 15)
        Text_Telegram_gidLabel.Text = "Telegram_gid"
        '
        'Text_Telegram_gid
        '
        Me.Text_Telegram_gid.Location = New System.Drawing.Point(465, 104)
        Me.Text_Telegram_gid.Name = "Text_Telegram_gid"
        Me.Text_Telegram_gid.Size = New System.Drawing.Size(135, 22)
        Me.Text_Telegram_gid.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.Text = "儲存"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(10, 132)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 26)
        Me.Button3.TabIndex = 11
        '
        'Button4
        '
        Me.Button4.Text = "..."
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Location = New System.Drawing.Point(160, 132)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 26)
        Me.Button4.TabIndex = 12
        '
        'Button5
        '
        Me.Button5.Text = "簡訊系統測試"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Location = New System.Drawing.Point(310, 132)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(140, 26)
        Me.Button5.TabIndex = 13
        '
        'Button29
        '
        Me.Button29.Text = "設定分區全部車位數"
        Me.Button29.UseVisualStyleBackColor = True
        Me.Button29.Location = New System.Drawing.Point(460, 132)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(140, 26)
        Me.Button29.TabIndex = 14
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(TextBox171Label)
        Me.GroupBox13.Controls.Add(Me.TextBox171)
        Me.GroupBox13.Controls.Add(TextBox170Label)
        Me.GroupBox13.Controls.Add(Me.TextBox170)
        Me.GroupBox13.Controls.Add(TextBox169Label)
        Me.GroupBox13.Controls.Add(Me.TextBox169)
        Me.GroupBox13.Controls.Add(TextBox168Label)
        Me.GroupBox13.Controls.Add(Me.TextBox168)
        Me.GroupBox13.Controls.Add(TextBox167Label)
        Me.GroupBox13.Controls.Add(Me.TextBox167)
        Me.GroupBox13.Controls.Add(TextBox176Label)
        Me.GroupBox13.Controls.Add(Me.TextBox176)
        Me.GroupBox13.Controls.Add(TextBox175Label)
        Me.GroupBox13.Controls.Add(Me.TextBox175)
        Me.GroupBox13.Controls.Add(TextBox174Label)
        Me.GroupBox13.Controls.Add(Me.TextBox174)
        Me.GroupBox13.Controls.Add(TextBox173Label)
        Me.GroupBox13.Controls.Add(Me.TextBox173)
        Me.GroupBox13.Controls.Add(TextBox172Label)
        Me.GroupBox13.Controls.Add(Me.TextBox172)
        Me.GroupBox13.Controls.Add(Text_Telegram_gidLabel)
        Me.GroupBox13.Controls.Add(Me.Text_Telegram_gid)
        Me.GroupBox13.Controls.Add(Me.Button3)
        Me.GroupBox13.Controls.Add(Me.Button4)
        Me.GroupBox13.Controls.Add(Me.Button5)
        Me.GroupBox13.Controls.Add(Me.Button29)
        Me.GroupBox13.Text = "車位設定"
        Me.GroupBox13.Location = New System.Drawing.Point(8, 446)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(920, 168)
        Me.GroupBox13.TabIndex = 2
        '
        'TextBox26Label
        '
        TextBox26Label.AutoSize = True
        TextBox26Label.Location = New System.Drawing.Point(10, 23)
        TextBox26Label.Name = "TextBox26Label"
        TextBox26Label.Size = New System.Drawing.Size(150, 15)
        TextBox26Label.Text = "PinCode"
        '
        'TextBox26
        '
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Location = New System.Drawing.Point(165, 20)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(135, 22)
        Me.TextBox26.TabIndex = 0
        '
        'ComboBox3Label
        '
        ComboBox3Label.AutoSize = True
        ComboBox3Label.Location = New System.Drawing.Point(310, 23)
        ComboBox3Label.Name = "ComboBox3Label"
        ComboBox3Label.Size = New System.Drawing.Size(150, 15)
        ComboBox3Label.Text = "Sector"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox3.Location = New System.Drawing.Point(465, 20)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox3.TabIndex = 1
        '
        'Button6
        '
        Me.Button6.Tag = "0"
        Me.Button6.Text = "變更安全碼"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Location = New System.Drawing.Point(10, 48)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(140, 26)
        Me.Button6.TabIndex = 2
        '
        'Button7
        '
        Me.Button7.Text = "取消"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        Me.Button7.Location = New System.Drawing.Point(160, 48)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(140, 26)
        Me.Button7.TabIndex = 3
        '
        'Button8
        '
        Me.Button8.Text = "儲存"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Location = New System.Drawing.Point(310, 48)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(140, 26)
        Me.Button8.TabIndex = 4
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(TextBox26Label)
        Me.GroupBox16.Controls.Add(Me.TextBox26)
        Me.GroupBox16.Controls.Add(ComboBox3Label)
        Me.GroupBox16.Controls.Add(Me.ComboBox3)
        Me.GroupBox16.Controls.Add(Me.Button6)
        Me.GroupBox16.Controls.Add(Me.Button7)
        Me.GroupBox16.Controls.Add(Me.Button8)
        Me.GroupBox16.Text = "重要設定"
        Me.GroupBox16.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(920, 84)
        Me.GroupBox16.TabIndex = 0
        '
        'TextBox28Label
        '
        TextBox28Label.AutoSize = True
        TextBox28Label.Location = New System.Drawing.Point(10, 23)
        TextBox28Label.Name = "TextBox28Label"
        TextBox28Label.Size = New System.Drawing.Size(150, 15)
        TextBox28Label.Text = "InvoiceCount"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(165, 20)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(135, 22)
        Me.TextBox28.TabIndex = 0
        '
        'TextBox27Label
        '
        TextBox27Label.AutoSize = True
        TextBox27Label.Location = New System.Drawing.Point(310, 23)
        TextBox27Label.Name = "TextBox27Label"
        TextBox27Label.Size = New System.Drawing.Size(150, 15)
        TextBox27Label.Text = "InvoiceNum"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(465, 20)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(135, 22)
        Me.TextBox27.TabIndex = 1
        '
        'TextBox106Label
        '
        TextBox106Label.AutoSize = True
        TextBox106Label.Location = New System.Drawing.Point(610, 23)
        TextBox106Label.Name = "TextBox106Label"
        TextBox106Label.Size = New System.Drawing.Size(150, 15)
        TextBox106Label.Text = "InvoiceCount10"
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(765, 20)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(135, 22)
        Me.TextBox106.TabIndex = 2
        '
        'TextBox105Label
        '
        TextBox105Label.AutoSize = True
        TextBox105Label.Location = New System.Drawing.Point(10, 51)
        TextBox105Label.Name = "TextBox105Label"
        TextBox105Label.Size = New System.Drawing.Size(150, 15)
        TextBox105Label.Text = "InvoiceCount9"
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(165, 48)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(135, 22)
        Me.TextBox105.TabIndex = 3
        '
        'TextBox104Label
        '
        TextBox104Label.AutoSize = True
        TextBox104Label.Location = New System.Drawing.Point(310, 51)
        TextBox104Label.Name = "TextBox104Label"
        TextBox104Label.Size = New System.Drawing.Size(150, 15)
        TextBox104Label.Text = "InvoiceCount8"
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(465, 48)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(135, 22)
        Me.TextBox104.TabIndex = 4
        '
        'TextBox103Label
        '
        TextBox103Label.AutoSize = True
        TextBox103Label.Location = New System.Drawing.Point(610, 51)
        TextBox103Label.Name = "TextBox103Label"
        TextBox103Label.Size = New System.Drawing.Size(150, 15)
        TextBox103Label.Text = "InvoiceCount7"
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(765, 48)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(135, 22)
        Me.TextBox103.TabIndex = 5
        '
        'TextBox102Label
        '
        TextBox102Label.AutoSize = True
        TextBox102Label.Location = New System.Drawing.Point(10, 79)
        TextBox102Label.Name = "TextBox102Label"
        TextBox102Label.Size = New System.Drawing.Size(150, 15)
        TextBox102Label.Text = "InvoiceCount6"
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(165, 76)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(135, 22)
        Me.TextBox102.TabIndex = 6
        '
        'TextBox101Label
        '
        TextBox101Label.AutoSize = True
        TextBox101Label.Location = New System.Drawing.Point(310, 79)
        TextBox101Label.Name = "TextBox101Label"
        TextBox101Label.Size = New System.Drawing.Size(150, 15)
        TextBox101Label.Text = "InvoiceCount5"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(465, 76)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(135, 22)
        Me.TextBox101.TabIndex = 7
        '
        'TextBox100Label
        '
        TextBox100Label.AutoSize = True
        TextBox100Label.Location = New System.Drawing.Point(610, 79)
        TextBox100Label.Name = "TextBox100Label"
        TextBox100Label.Size = New System.Drawing.Size(150, 15)
        TextBox100Label.Text = "InvoiceCount4"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(765, 76)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(135, 22)
        Me.TextBox100.TabIndex = 8
        '
        'TextBox99Label
        '
        TextBox99Label.AutoSize = True
        TextBox99Label.Location = New System.Drawing.Point(10, 107)
        TextBox99Label.Name = "TextBox99Label"
        TextBox99Label.Size = New System.Drawing.Size(150, 15)
        TextBox99Label.Text = "InvoiceCount3"
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(165, 104)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(135, 22)
        Me.TextBox99.TabIndex = 9
        '
        'TextBox98Label
        '
        TextBox98Label.AutoSize = True
        TextBox98Label.Location = New System.Drawing.Point(310, 107)
        TextBox98Label.Name = "TextBox98Label"
        TextBox98Label.Size = New System.Drawing.Size(150, 15)
        TextBox98Label.Text = "InvoiceCount2"
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(465, 104)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(135, 22)
        Me.TextBox98.TabIndex = 10
        '
        'TextBox97Label
        '
        TextBox97Label.AutoSize = True
        TextBox97Label.Location = New System.Drawing.Point(610, 107)
        TextBox97Label.Name = "TextBox97Label"
        TextBox97Label.Size = New System.Drawing.Size(150, 15)
        TextBox97Label.Text = "InvoiceNum10"
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(765, 104)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(135, 22)
        Me.TextBox97.TabIndex = 11
        '
        'TextBox96Label
        '
        TextBox96Label.AutoSize = True
        TextBox96Label.Location = New System.Drawing.Point(10, 135)
        TextBox96Label.Name = "TextBox96Label"
        TextBox96Label.Size = New System.Drawing.Size(150, 15)
        TextBox96Label.Text = "InvoiceNum9"
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(165, 132)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(135, 22)
        Me.TextBox96.TabIndex = 12
        '
        'TextBox95Label
        '
        TextBox95Label.AutoSize = True
        TextBox95Label.Location = New System.Drawing.Point(310, 135)
        TextBox95Label.Name = "TextBox95Label"
        TextBox95Label.Size = New System.Drawing.Size(150, 15)
        TextBox95Label.Text = "InvoiceNum8"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(465, 132)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(135, 22)
        Me.TextBox95.TabIndex = 13
        '
        'TextBox94Label
        '
        TextBox94Label.AutoSize = True
        TextBox94Label.Location = New System.Drawing.Point(610, 135)
        TextBox94Label.Name = "TextBox94Label"
        TextBox94Label.Size = New System.Drawing.Size(150, 15)
        TextBox94Label.Text = "InvoiceNum7"
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(765, 132)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(135, 22)
        Me.TextBox94.TabIndex = 14
        '
        'TextBox93Label
        '
        TextBox93Label.AutoSize = True
        TextBox93Label.Location = New System.Drawing.Point(10, 163)
        TextBox93Label.Name = "TextBox93Label"
        TextBox93Label.Size = New System.Drawing.Size(150, 15)
        TextBox93Label.Text = "InvoiceNum6"
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(165, 160)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(135, 22)
        Me.TextBox93.TabIndex = 15
        '
        'TextBox92Label
        '
        TextBox92Label.AutoSize = True
        TextBox92Label.Location = New System.Drawing.Point(310, 163)
        TextBox92Label.Name = "TextBox92Label"
        TextBox92Label.Size = New System.Drawing.Size(150, 15)
        TextBox92Label.Text = "InvoiceNum5"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(465, 160)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(135, 22)
        Me.TextBox92.TabIndex = 16
        '
        'TextBox91Label
        '
        TextBox91Label.AutoSize = True
        TextBox91Label.Location = New System.Drawing.Point(610, 163)
        TextBox91Label.Name = "TextBox91Label"
        TextBox91Label.Size = New System.Drawing.Size(150, 15)
        TextBox91Label.Text = "InvoiceNum4"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(765, 160)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(135, 22)
        Me.TextBox91.TabIndex = 17
        '
        'TextBox90Label
        '
        TextBox90Label.AutoSize = True
        TextBox90Label.Location = New System.Drawing.Point(10, 191)
        TextBox90Label.Name = "TextBox90Label"
        TextBox90Label.Size = New System.Drawing.Size(150, 15)
        TextBox90Label.Text = "InvoiceNum3"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(165, 188)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(135, 22)
        Me.TextBox90.TabIndex = 18
        '
        'TextBox89Label
        '
        TextBox89Label.AutoSize = True
        TextBox89Label.Location = New System.Drawing.Point(310, 191)
        TextBox89Label.Name = "TextBox89Label"
        TextBox89Label.Size = New System.Drawing.Size(150, 15)
        TextBox89Label.Text = "InvoiceNum2"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(465, 188)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(135, 22)
        Me.TextBox89.TabIndex = 19
        '
        'Button11
        '
        Me.Button11.Tag = "1"
        Me.Button11.Text = "發票1 儲存"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Location = New System.Drawing.Point(10, 216)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(140, 26)
        Me.Button11.TabIndex = 20
        '
        'Button26
        '
        Me.Button26.Tag = "10"
        Me.Button26.Text = "發票10 儲存"
        Me.Button26.UseVisualStyleBackColor = True
        Me.Button26.Location = New System.Drawing.Point(160, 216)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(140, 26)
        Me.Button26.TabIndex = 21
        '
        'Button25
        '
        Me.Button25.Tag = "9"
        Me.Button25.Text = "發票9 儲存"
        Me.Button25.UseVisualStyleBackColor = True
        Me.Button25.Location = New System.Drawing.Point(310, 216)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(140, 26)
        Me.Button25.TabIndex = 22
        '
        'Button24
        '
        Me.Button24.Tag = "8"
        Me.Button24.Text = "發票8 儲存"
        Me.Button24.UseVisualStyleBackColor = True
        Me.Button24.Location = New System.Drawing.Point(460, 216)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(140, 26)
        Me.Button24.TabIndex = 23
        '
        'Button23
        '
        Me.Button23.Tag = "7"
        Me.Button23.Text = "發票7 儲存"
        Me.Button23.UseVisualStyleBackColor = True
        Me.Button23.Location = New System.Drawing.Point(610, 216)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(140, 26)
        Me.Button23.TabIndex = 24
        '
        'Button22
        '
        Me.Button22.Tag = "6"
        Me.Button22.Text = "發票6 儲存"
        Me.Button22.UseVisualStyleBackColor = True
        Me.Button22.Location = New System.Drawing.Point(760, 216)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(140, 26)
        Me.Button22.TabIndex = 25
        '
        'Button21
        '
        Me.Button21.Tag = "5"
        Me.Button21.Text = "發票5 儲存"
        Me.Button21.UseVisualStyleBackColor = True
        Me.Button21.Location = New System.Drawing.Point(10, 246)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(140, 26)
        Me.Button21.TabIndex = 26
        '
        'Button20
        '
        Me.Button20.Tag = "4"
        Me.Button20.Text = "發票4 儲存"
        Me.Button20.UseVisualStyleBackColor = True
        Me.Button20.Location = New System.Drawing.Point(160, 246)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(140, 26)
        Me.Button20.TabIndex = 27
        '
        'Button19
        '
        Me.Button19.Tag = "3"
        Me.Button19.Text = "發票3 儲存"
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.Location = New System.Drawing.Point(310, 246)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(140, 26)
        Me.Button19.TabIndex = 28
        '
        'Button18
        '
        Me.Button18.Tag = "2"
        Me.Button18.Text = "發票2 儲存"
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button18.Location = New System.Drawing.Point(460, 246)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(140, 26)
        Me.Button18.TabIndex = 29
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(TextBox28Label)
        Me.GroupBox11.Controls.Add(Me.TextBox28)
        Me.GroupBox11.Controls.Add(TextBox27Label)
        Me.GroupBox11.Controls.Add(Me.TextBox27)
        Me.GroupBox11.Controls.Add(TextBox106Label)
        Me.GroupBox11.Controls.Add(Me.TextBox106)
        Me.GroupBox11.Controls.Add(TextBox105Label)
        Me.GroupBox11.Controls.Add(Me.TextBox105)
        Me.GroupBox11.Controls.Add(TextBox104Label)
        Me.GroupBox11.Controls.Add(Me.TextBox104)
        Me.GroupBox11.Controls.Add(TextBox103Label)
        Me.GroupBox11.Controls.Add(Me.TextBox103)
        Me.GroupBox11.Controls.Add(TextBox102Label)
        Me.GroupBox11.Controls.Add(Me.TextBox102)
        Me.GroupBox11.Controls.Add(TextBox101Label)
        Me.GroupBox11.Controls.Add(Me.TextBox101)
        Me.GroupBox11.Controls.Add(TextBox100Label)
        Me.GroupBox11.Controls.Add(Me.TextBox100)
        Me.GroupBox11.Controls.Add(TextBox99Label)
        Me.GroupBox11.Controls.Add(Me.TextBox99)
        Me.GroupBox11.Controls.Add(TextBox98Label)
        Me.GroupBox11.Controls.Add(Me.TextBox98)
        Me.GroupBox11.Controls.Add(TextBox97Label)
        Me.GroupBox11.Controls.Add(Me.TextBox97)
        Me.GroupBox11.Controls.Add(TextBox96Label)
        Me.GroupBox11.Controls.Add(Me.TextBox96)
        Me.GroupBox11.Controls.Add(TextBox95Label)
        Me.GroupBox11.Controls.Add(Me.TextBox95)
        Me.GroupBox11.Controls.Add(TextBox94Label)
        Me.GroupBox11.Controls.Add(Me.TextBox94)
        Me.GroupBox11.Controls.Add(TextBox93Label)
        Me.GroupBox11.Controls.Add(Me.TextBox93)
        Me.GroupBox11.Controls.Add(TextBox92Label)
        Me.GroupBox11.Controls.Add(Me.TextBox92)
        Me.GroupBox11.Controls.Add(TextBox91Label)
        Me.GroupBox11.Controls.Add(Me.TextBox91)
        Me.GroupBox11.Controls.Add(TextBox90Label)
        Me.GroupBox11.Controls.Add(Me.TextBox90)
        Me.GroupBox11.Controls.Add(TextBox89Label)
        Me.GroupBox11.Controls.Add(Me.TextBox89)
        Me.GroupBox11.Controls.Add(Me.Button11)
        Me.GroupBox11.Controls.Add(Me.Button26)
        Me.GroupBox11.Controls.Add(Me.Button25)
        Me.GroupBox11.Controls.Add(Me.Button24)
        Me.GroupBox11.Controls.Add(Me.Button23)
        Me.GroupBox11.Controls.Add(Me.Button22)
        Me.GroupBox11.Controls.Add(Me.Button21)
        Me.GroupBox11.Controls.Add(Me.Button20)
        Me.GroupBox11.Controls.Add(Me.Button19)
        Me.GroupBox11.Controls.Add(Me.Button18)
        Me.GroupBox11.Text = "發票設定"
        Me.GroupBox11.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(920, 282)
        Me.GroupBox11.TabIndex = 1
        '
        'TextBox29Label
        '
        TextBox29Label.AutoSize = True
        TextBox29Label.Location = New System.Drawing.Point(10, 23)
        TextBox29Label.Name = "TextBox29Label"
        TextBox29Label.Size = New System.Drawing.Size(150, 15)
        TextBox29Label.Text = "AcceptIP1"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(165, 20)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(135, 22)
        Me.TextBox29.TabIndex = 0
        '
        'TextBox33Label
        '
        TextBox33Label.AutoSize = True
        TextBox33Label.Location = New System.Drawing.Point(310, 23)
        TextBox33Label.Name = "TextBox33Label"
        TextBox33Label.Size = New System.Drawing.Size(150, 15)
        TextBox33Label.Text = "AcceptIP5"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(465, 20)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(135, 22)
        Me.TextBox33.TabIndex = 1
        '
        'TextBox30Label
        '
        TextBox30Label.AutoSize = True
        TextBox30Label.Location = New System.Drawing.Point(610, 23)
        TextBox30Label.Name = "TextBox30Label"
        TextBox30Label.Size = New System.Drawing.Size(150, 15)
        TextBox30Label.Text = "AcceptIP2"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(765, 20)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(135, 22)
        Me.TextBox30.TabIndex = 2
        '
        'TextBox32Label
        '
        TextBox32Label.AutoSize = True
        TextBox32Label.Location = New System.Drawing.Point(10, 51)
        TextBox32Label.Name = "TextBox32Label"
        TextBox32Label.Size = New System.Drawing.Size(150, 15)
        TextBox32Label.Text = "AcceptIP4"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(165, 48)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(135, 22)
        Me.TextBox32.TabIndex = 3
        '
        'TextBox31Label
        '
        TextBox31Label.AutoSize = True
        TextBox31Label.Location = New System.Drawing.Point(310, 51)
        TextBox31Label.Name = "TextBox31Label"
        TextBox31Label.Size = New System.Drawing.Size(150, 15)
        TextBox31Label.Text = "AcceptIP3"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(465, 48)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(135, 22)
        Me.TextBox31.TabIndex = 4
        '
        'TextBox43Label
        '
        TextBox43Label.AutoSize = True
        TextBox43Label.Location = New System.Drawing.Point(610, 51)
        TextBox43Label.Name = "TextBox43Label"
        TextBox43Label.Size = New System.Drawing.Size(150, 15)
        TextBox43Label.Text = "AcceptIP15"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(765, 48)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(135, 22)
        Me.TextBox43.TabIndex = 5
        '
        'TextBox42Label
        '
        TextBox42Label.AutoSize = True
        TextBox42Label.Location = New System.Drawing.Point(10, 79)
        TextBox42Label.Name = "TextBox42Label"
        TextBox42Label.Size = New System.Drawing.Size(150, 15)
        TextBox42Label.Text = "AcceptIP14"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(165, 76)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(135, 22)
        Me.TextBox42.TabIndex = 6
        '
        'TextBox41Label
        '
        TextBox41Label.AutoSize = True
        TextBox41Label.Location = New System.Drawing.Point(310, 79)
        TextBox41Label.Name = "TextBox41Label"
        TextBox41Label.Size = New System.Drawing.Size(150, 15)
        TextBox41Label.Text = "AcceptIP13"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(465, 76)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(135, 22)
        Me.TextBox41.TabIndex = 7
        '
        'TextBox40Label
        '
        TextBox40Label.AutoSize = True
        TextBox40Label.Location = New System.Drawing.Point(610, 79)
        TextBox40Label.Name = "TextBox40Label"
        TextBox40Label.Size = New System.Drawing.Size(150, 15)
        TextBox40Label.Text = "AcceptIP12"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(765, 76)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(135, 22)
        Me.TextBox40.TabIndex = 8
        '
        'TextBox39Label
        '
        TextBox39Label.AutoSize = True
        TextBox39Label.Location = New System.Drawing.Point(10, 107)
        TextBox39Label.Name = "TextBox39Label"
        TextBox39Label.Size = New System.Drawing.Size(150, 15)
        TextBox39Label.Text = "AcceptIP11"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(165, 104)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(135, 22)
        Me.TextBox39.TabIndex = 9
        '
        'TextBox38Label
        '
        TextBox38Label.AutoSize = True
        TextBox38Label.Location = New System.Drawing.Point(310, 107)
        TextBox38Label.Name = "TextBox38Label"
        TextBox38Label.Size = New System.Drawing.Size(150, 15)
        TextBox38Label.Text = "AcceptIP10"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(465, 104)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(135, 22)
        Me.TextBox38.TabIndex = 10
        '
        'TextBox37Label
        '
        TextBox37Label.AutoSize = True
        TextBox37Label.Location = New System.Drawing.Point(610, 107)
        TextBox37Label.Name = "TextBox37Label"
        TextBox37Label.Size = New System.Drawing.Size(150, 15)
        TextBox37Label.Text = "AcceptIP9"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(765, 104)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(135, 22)
        Me.TextBox37.TabIndex = 11
        '
        'TextBox36Label
        '
        TextBox36Label.AutoSize = True
        TextBox36Label.Location = New System.Drawing.Point(10, 135)
        TextBox36Label.Name = "TextBox36Label"
        TextBox36Label.Size = New System.Drawing.Size(150, 15)
        TextBox36Label.Text = "AcceptIP8"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(165, 132)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(135, 22)
        Me.TextBox36.TabIndex = 12
        '
        'TextBox35Label
        '
        TextBox35Label.AutoSize = True
        TextBox35Label.Location = New System.Drawing.Point(310, 135)
        TextBox35Label.Name = "TextBox35Label"
        TextBox35Label.Size = New System.Drawing.Size(150, 15)
        TextBox35Label.Text = "AcceptIP7"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(465, 132)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(135, 22)
        Me.TextBox35.TabIndex = 13
        '
        'TextBox34Label
        '
        TextBox34Label.AutoSize = True
        TextBox34Label.Location = New System.Drawing.Point(610, 135)
        TextBox34Label.Name = "TextBox34Label"
        TextBox34Label.Size = New System.Drawing.Size(150, 15)
        TextBox34Label.Text = "AcceptIP6"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(765, 132)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(135, 22)
        Me.TextBox34.TabIndex = 14
        '
        'TextBox58Label
        '
        TextBox58Label.AutoSize = True
        TextBox58Label.Location = New System.Drawing.Point(10, 163)
        TextBox58Label.Name = "TextBox58Label"
        TextBox58Label.Size = New System.Drawing.Size(150, 15)
        TextBox58Label.Text = "AcceptIP30"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(165, 160)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(135, 22)
        Me.TextBox58.TabIndex = 15
        '
        'TextBox57Label
        '
        TextBox57Label.AutoSize = True
        TextBox57Label.Location = New System.Drawing.Point(310, 163)
        TextBox57Label.Name = "TextBox57Label"
        TextBox57Label.Size = New System.Drawing.Size(150, 15)
        TextBox57Label.Text = "AcceptIP29"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(465, 160)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(135, 22)
        Me.TextBox57.TabIndex = 16
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(TextBox29Label)
        Me.GroupBox15.Controls.Add(Me.TextBox29)
        Me.GroupBox15.Controls.Add(TextBox33Label)
        Me.GroupBox15.Controls.Add(Me.TextBox33)
        Me.GroupBox15.Controls.Add(TextBox30Label)
        Me.GroupBox15.Controls.Add(Me.TextBox30)
        Me.GroupBox15.Controls.Add(TextBox32Label)
        Me.GroupBox15.Controls.Add(Me.TextBox32)
        Me.GroupBox15.Controls.Add(TextBox31Label)
        Me.GroupBox15.Controls.Add(Me.TextBox31)
        Me.GroupBox15.Controls.Add(TextBox43Label)
        Me.GroupBox15.Controls.Add(Me.TextBox43)
        Me.GroupBox15.Controls.Add(TextBox42Label)
        Me.GroupBox15.Controls.Add(Me.TextBox42)
        Me.GroupBox15.Controls.Add(TextBox41Label)
        Me.GroupBox15.Controls.Add(Me.TextBox41)
        Me.GroupBox15.Controls.Add(TextBox40Label)
        Me.GroupBox15.Controls.Add(Me.TextBox40)
        Me.GroupBox15.Controls.Add(TextBox39Label)
        Me.GroupBox15.Controls.Add(Me.TextBox39)
        Me.GroupBox15.Controls.Add(TextBox38Label)
        Me.GroupBox15.Controls.Add(Me.TextBox38)
        Me.GroupBox15.Controls.Add(TextBox37Label)
        Me.GroupBox15.Controls.Add(Me.TextBox37)
        Me.GroupBox15.Controls.Add(TextBox36Label)
        Me.GroupBox15.Controls.Add(Me.TextBox36)
        Me.GroupBox15.Controls.Add(TextBox35Label)
        Me.GroupBox15.Controls.Add(Me.TextBox35)
        Me.GroupBox15.Controls.Add(TextBox34Label)
        Me.GroupBox15.Controls.Add(Me.TextBox34)
        Me.GroupBox15.Controls.Add(TextBox58Label)
        Me.GroupBox15.Controls.Add(Me.TextBox58)
        Me.GroupBox15.Controls.Add(TextBox57Label)
        Me.GroupBox15.Controls.Add(Me.TextBox57)
        Me.GroupBox15.Text = "允許遠端連線設定"
        Me.GroupBox15.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(920, 194)
        Me.GroupBox15.TabIndex = 0
        '
        'TextBox56Label
        '
        TextBox56Label.AutoSize = True
        TextBox56Label.Location = New System.Drawing.Point(10, 23)
        TextBox56Label.Name = "TextBox56Label"
        TextBox56Label.Size = New System.Drawing.Size(150, 15)
        TextBox56Label.Text = "AcceptIP28"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(165, 20)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(135, 22)
        Me.TextBox56.TabIndex = 0
        '
        'TextBox55Label
        '
        TextBox55Label.AutoSize = True
        TextBox55Label.Location = New System.Drawing.Point(310, 23)
        TextBox55Label.Name = "TextBox55Label"
        TextBox55Label.Size = New System.Drawing.Size(150, 15)
        TextBox55Label.Text = "AcceptIP27"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(465, 20)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(135, 22)
        Me.TextBox55.TabIndex = 1
        '
        'TextBox54Label
        '
        TextBox54Label.AutoSize = True
        TextBox54Label.Location = New System.Drawing.Point(610, 23)
        TextBox54Label.Name = "TextBox54Label"
        TextBox54Label.Size = New System.Drawing.Size(150, 15)
        TextBox54Label.Text = "AcceptIP26"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(765, 20)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(135, 22)
        Me.TextBox54.TabIndex = 2
        '
        'TextBox53Label
        '
        TextBox53Label.AutoSize = True
        TextBox53Label.Location = New System.Drawing.Point(10, 51)
        TextBox53Label.Name = "TextBox53Label"
        TextBox53Label.Size = New System.Drawing.Size(150, 15)
        TextBox53Label.Text = "AcceptIP25"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(165, 48)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(135, 22)
        Me.TextBox53.TabIndex = 3
        '
        'TextBox52Label
        '
        TextBox52Label.AutoSize = True
        TextBox52Label.Location = New System.Drawing.Point(310, 51)
        TextBox52Label.Name = "TextBox52Label"
        TextBox52Label.Size = New System.Drawing.Size(150, 15)
        TextBox52Label.Text = "AcceptIP24"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(465, 48)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(135, 22)
        Me.TextBox52.TabIndex = 4
        '
        'TextBox51Label
        '
        TextBox51Label.AutoSize = True
        TextBox51Label.Location = New System.Drawing.Point(610, 51)
        TextBox51Label.Name = "TextBox51Label"
        TextBox51Label.Size = New System.Drawing.Size(150, 15)
        TextBox51Label.Text = "AcceptIP23"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(765, 48)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(135, 22)
        Me.TextBox51.TabIndex = 5
        '
        'TextBox50Label
        '
        TextBox50Label.AutoSize = True
        TextBox50Label.Location = New System.Drawing.Point(10, 79)
        TextBox50Label.Name = "TextBox50Label"
        TextBox50Label.Size = New System.Drawing.Size(150, 15)
        TextBox50Label.Text = "AcceptIP22"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(165, 76)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(135, 22)
        Me.TextBox50.TabIndex = 6
        '
        'TextBox49Label
        '
        TextBox49Label.AutoSize = True
        TextBox49Label.Location = New System.Drawing.Point(310, 79)
        TextBox49Label.Name = "TextBox49Label"
        TextBox49Label.Size = New System.Drawing.Size(150, 15)
        TextBox49Label.Text = "AcceptIP21"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(465, 76)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(135, 22)
        Me.TextBox49.TabIndex = 7
        '
        'TextBox48Label
        '
        TextBox48Label.AutoSize = True
        TextBox48Label.Location = New System.Drawing.Point(610, 79)
        TextBox48Label.Name = "TextBox48Label"
        TextBox48Label.Size = New System.Drawing.Size(150, 15)
        TextBox48Label.Text = "AcceptIP20"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(765, 76)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(135, 22)
        Me.TextBox48.TabIndex = 8
        '
        'TextBox47Label
        '
        TextBox47Label.AutoSize = True
        TextBox47Label.Location = New System.Drawing.Point(10, 107)
        TextBox47Label.Name = "TextBox47Label"
        TextBox47Label.Size = New System.Drawing.Size(150, 15)
        TextBox47Label.Text = "AcceptIP19"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(165, 104)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(135, 22)
        Me.TextBox47.TabIndex = 9
        '
        'TextBox46Label
        '
        TextBox46Label.AutoSize = True
        TextBox46Label.Location = New System.Drawing.Point(310, 107)
        TextBox46Label.Name = "TextBox46Label"
        TextBox46Label.Size = New System.Drawing.Size(150, 15)
        TextBox46Label.Text = "AcceptIP18"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(465, 104)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(135, 22)
        Me.TextBox46.TabIndex = 10
        '
        'TextBox45Label
        '
        TextBox45Label.AutoSize = True
        TextBox45Label.Location = New System.Drawing.Point(610, 107)
        TextBox45Label.Name = "TextBox45Label"
        TextBox45Label.Size = New System.Drawing.Size(150, 15)
        TextBox45Label.Text = "AcceptIP17"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(765, 104)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(135, 22)
        Me.TextBox45.TabIndex = 11
        '
        'TextBox44Label
        '
        TextBox44Label.AutoSize = True
        TextBox44Label.Location = New System.Drawing.Point(10, 135)
        TextBox44Label.Name = "TextBox44Label"
        TextBox44Label.Size = New System.Drawing.Size(150, 15)
        TextBox44Label.Text = "AcceptIP16"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(165, 132)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(135, 22)
        Me.TextBox44.TabIndex = 12
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Text = "EnMemberTestFailWarning"
        Me.CheckBox38.UseVisualStyleBackColor = True
        Me.CheckBox38.Location = New System.Drawing.Point(310, 132)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox38.TabIndex = 13
        '
        'TextBox147Label
        '
        TextBox147Label.AutoSize = True
        TextBox147Label.Location = New System.Drawing.Point(610, 135)
        TextBox147Label.Name = "TextBox147Label"
        TextBox147Label.Size = New System.Drawing.Size(150, 15)
        TextBox147Label.Text = "Lane6"
        '
        'TextBox147
        '
        Me.TextBox147.Location = New System.Drawing.Point(765, 132)
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New System.Drawing.Size(135, 22)
        Me.TextBox147.TabIndex = 14
        '
        'TextBox146Label
        '
        TextBox146Label.AutoSize = True
        TextBox146Label.Location = New System.Drawing.Point(10, 163)
        TextBox146Label.Name = "TextBox146Label"
        TextBox146Label.Size = New System.Drawing.Size(150, 15)
        TextBox146Label.Text = "Lane5"
        '
        'TextBox146
        '
        Me.TextBox146.Location = New System.Drawing.Point(165, 160)
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox146.Size = New System.Drawing.Size(135, 22)
        Me.TextBox146.TabIndex = 15
        '
        'TextBox145Label
        '
        TextBox145Label.AutoSize = True
        TextBox145Label.Location = New System.Drawing.Point(310, 163)
        TextBox145Label.Name = "TextBox145Label"
        TextBox145Label.Size = New System.Drawing.Size(150, 15)
        TextBox145Label.Text = "Lane4"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New System.Drawing.Point(465, 160)
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New System.Drawing.Size(135, 22)
        Me.TextBox145.TabIndex = 16
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(TextBox56Label)
        Me.GroupBox17.Controls.Add(Me.TextBox56)
        Me.GroupBox17.Controls.Add(TextBox55Label)
        Me.GroupBox17.Controls.Add(Me.TextBox55)
        Me.GroupBox17.Controls.Add(TextBox54Label)
        Me.GroupBox17.Controls.Add(Me.TextBox54)
        Me.GroupBox17.Controls.Add(TextBox53Label)
        Me.GroupBox17.Controls.Add(Me.TextBox53)
        Me.GroupBox17.Controls.Add(TextBox52Label)
        Me.GroupBox17.Controls.Add(Me.TextBox52)
        Me.GroupBox17.Controls.Add(TextBox51Label)
        Me.GroupBox17.Controls.Add(Me.TextBox51)
        Me.GroupBox17.Controls.Add(TextBox50Label)
        Me.GroupBox17.Controls.Add(Me.TextBox50)
        Me.GroupBox17.Controls.Add(TextBox49Label)
        Me.GroupBox17.Controls.Add(Me.TextBox49)
        Me.GroupBox17.Controls.Add(TextBox48Label)
        Me.GroupBox17.Controls.Add(Me.TextBox48)
        Me.GroupBox17.Controls.Add(TextBox47Label)
        Me.GroupBox17.Controls.Add(Me.TextBox47)
        Me.GroupBox17.Controls.Add(TextBox46Label)
        Me.GroupBox17.Controls.Add(Me.TextBox46)
        Me.GroupBox17.Controls.Add(TextBox45Label)
        Me.GroupBox17.Controls.Add(Me.TextBox45)
        Me.GroupBox17.Controls.Add(TextBox44Label)
        Me.GroupBox17.Controls.Add(Me.TextBox44)
        Me.GroupBox17.Controls.Add(Me.CheckBox38)
        Me.GroupBox17.Controls.Add(TextBox147Label)
        Me.GroupBox17.Controls.Add(Me.TextBox147)
        Me.GroupBox17.Controls.Add(TextBox146Label)
        Me.GroupBox17.Controls.Add(Me.TextBox146)
        Me.GroupBox17.Controls.Add(TextBox145Label)
        Me.GroupBox17.Controls.Add(Me.TextBox145)
        Me.GroupBox17.Text = "允許遠端連線設定"
        Me.GroupBox17.Location = New System.Drawing.Point(8, 210)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(920, 194)
        Me.GroupBox17.TabIndex = 1
        '
        'TextBox144Label
        '
        TextBox144Label.AutoSize = True
        TextBox144Label.Location = New System.Drawing.Point(10, 23)
        TextBox144Label.Name = "TextBox144Label"
        TextBox144Label.Size = New System.Drawing.Size(150, 15)
        TextBox144Label.Text = "Lane3"
        '
        'TextBox144
        '
        Me.TextBox144.Location = New System.Drawing.Point(165, 20)
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New System.Drawing.Size(135, 22)
        Me.TextBox144.TabIndex = 0
        '
        'TextBox143Label
        '
        TextBox143Label.AutoSize = True
        TextBox143Label.Location = New System.Drawing.Point(310, 23)
        TextBox143Label.Name = "TextBox143Label"
        TextBox143Label.Size = New System.Drawing.Size(150, 15)
        TextBox143Label.Text = "Lane2"
        '
        'TextBox143
        '
        Me.TextBox143.Location = New System.Drawing.Point(465, 20)
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox143.Size = New System.Drawing.Size(135, 22)
        Me.TextBox143.TabIndex = 1
        '
        'TextBox142Label
        '
        TextBox142Label.AutoSize = True
        TextBox142Label.Location = New System.Drawing.Point(610, 23)
        TextBox142Label.Name = "TextBox142Label"
        TextBox142Label.Size = New System.Drawing.Size(150, 15)
        TextBox142Label.Text = "Lane1"
        '
        'TextBox142
        '
        Me.TextBox142.Location = New System.Drawing.Point(765, 20)
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New System.Drawing.Size(135, 22)
        Me.TextBox142.TabIndex = 2
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Text = "EnRemotePayCoin"
        Me.CheckBox47.UseVisualStyleBackColor = True
        Me.CheckBox47.Location = New System.Drawing.Point(10, 48)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox47.TabIndex = 3
        '
        'TextBox_Desc_30Label
        '
        TextBox_Desc_30Label.AutoSize = True
        TextBox_Desc_30Label.Location = New System.Drawing.Point(310, 51)
        TextBox_Desc_30Label.Name = "TextBox_Desc_30Label"
        TextBox_Desc_30Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_30Label.Text = "IPDesc"
        '
        'TextBox_Desc_30
        '
        Me.TextBox_Desc_30.Location = New System.Drawing.Point(465, 48)
        Me.TextBox_Desc_30.Name = "TextBox_Desc_30"
        Me.TextBox_Desc_30.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_30.TabIndex = 4
        '
        'TextBox_Desc_29Label
        '
        TextBox_Desc_29Label.AutoSize = True
        TextBox_Desc_29Label.Location = New System.Drawing.Point(610, 51)
        TextBox_Desc_29Label.Name = "TextBox_Desc_29Label"
        TextBox_Desc_29Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_29Label.Text = "IPDesc"
        '
        'TextBox_Desc_29
        '
        Me.TextBox_Desc_29.Location = New System.Drawing.Point(765, 48)
        Me.TextBox_Desc_29.Name = "TextBox_Desc_29"
        Me.TextBox_Desc_29.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_29.TabIndex = 5
        '
        'TextBox_Desc_28Label
        '
        TextBox_Desc_28Label.AutoSize = True
        TextBox_Desc_28Label.Location = New System.Drawing.Point(10, 79)
        TextBox_Desc_28Label.Name = "TextBox_Desc_28Label"
        TextBox_Desc_28Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_28Label.Text = "IPDesc"
        '
        'TextBox_Desc_28
        '
        Me.TextBox_Desc_28.Location = New System.Drawing.Point(165, 76)
        Me.TextBox_Desc_28.Name = "TextBox_Desc_28"
        Me.TextBox_Desc_28.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_28.TabIndex = 6
        '
        'TextBox_Desc_27Label
        '
        TextBox_Desc_27Label.AutoSize = True
        TextBox_Desc_27Label.Location = New System.Drawing.Point(310, 79)
        TextBox_Desc_27Label.Name = "TextBox_Desc_27Label"
        TextBox_Desc_27Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_27Label.Text = "IPDesc"
        '
        'TextBox_Desc_27
        '
        Me.TextBox_Desc_27.Location = New System.Drawing.Point(465, 76)
        Me.TextBox_Desc_27.Name = "TextBox_Desc_27"
        Me.TextBox_Desc_27.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_27.TabIndex = 7
        '
        'TextBox_Desc_26Label
        '
        TextBox_Desc_26Label.AutoSize = True
        TextBox_Desc_26Label.Location = New System.Drawing.Point(610, 79)
        TextBox_Desc_26Label.Name = "TextBox_Desc_26Label"
        TextBox_Desc_26Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_26Label.Text = "IPDesc"
        '
        'TextBox_Desc_26
        '
        Me.TextBox_Desc_26.Location = New System.Drawing.Point(765, 76)
        Me.TextBox_Desc_26.Name = "TextBox_Desc_26"
        Me.TextBox_Desc_26.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_26.TabIndex = 8
        '
        'TextBox_Desc_25Label
        '
        TextBox_Desc_25Label.AutoSize = True
        TextBox_Desc_25Label.Location = New System.Drawing.Point(10, 107)
        TextBox_Desc_25Label.Name = "TextBox_Desc_25Label"
        TextBox_Desc_25Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_25Label.Text = "IPDesc"
        '
        'TextBox_Desc_25
        '
        Me.TextBox_Desc_25.Location = New System.Drawing.Point(165, 104)
        Me.TextBox_Desc_25.Name = "TextBox_Desc_25"
        Me.TextBox_Desc_25.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_25.TabIndex = 9
        '
        'TextBox_Desc_24Label
        '
        TextBox_Desc_24Label.AutoSize = True
        TextBox_Desc_24Label.Location = New System.Drawing.Point(310, 107)
        TextBox_Desc_24Label.Name = "TextBox_Desc_24Label"
        TextBox_Desc_24Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_24Label.Text = "IPDesc"
        '
        'TextBox_Desc_24
        '
        Me.TextBox_Desc_24.Location = New System.Drawing.Point(465, 104)
        Me.TextBox_Desc_24.Name = "TextBox_Desc_24"
        Me.TextBox_Desc_24.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_24.TabIndex = 10
        '
        'TextBox_Desc_23Label
        '
        TextBox_Desc_23Label.AutoSize = True
        TextBox_Desc_23Label.Location = New System.Drawing.Point(610, 107)
        TextBox_Desc_23Label.Name = "TextBox_Desc_23Label"
        TextBox_Desc_23Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_23Label.Text = "IPDesc"
        '
        'TextBox_Desc_23
        '
        Me.TextBox_Desc_23.Location = New System.Drawing.Point(765, 104)
        Me.TextBox_Desc_23.Name = "TextBox_Desc_23"
        Me.TextBox_Desc_23.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_23.TabIndex = 11
        '
        'TextBox_Desc_22Label
        '
        TextBox_Desc_22Label.AutoSize = True
        TextBox_Desc_22Label.Location = New System.Drawing.Point(10, 135)
        TextBox_Desc_22Label.Name = "TextBox_Desc_22Label"
        TextBox_Desc_22Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_22Label.Text = "IPDesc"
        '
        'TextBox_Desc_22
        '
        Me.TextBox_Desc_22.Location = New System.Drawing.Point(165, 132)
        Me.TextBox_Desc_22.Name = "TextBox_Desc_22"
        Me.TextBox_Desc_22.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_22.TabIndex = 12
        '
        'TextBox_Desc_21Label
        '
        TextBox_Desc_21Label.AutoSize = True
        TextBox_Desc_21Label.Location = New System.Drawing.Point(310, 135)
        TextBox_Desc_21Label.Name = "TextBox_Desc_21Label"
        TextBox_Desc_21Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_21Label.Text = "IPDesc"
        '
        'TextBox_Desc_21
        '
        Me.TextBox_Desc_21.Location = New System.Drawing.Point(465, 132)
        Me.TextBox_Desc_21.Name = "TextBox_Desc_21"
        Me.TextBox_Desc_21.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_21.TabIndex = 13
        '
        'TextBox_Desc_20Label
        '
        TextBox_Desc_20Label.AutoSize = True
        TextBox_Desc_20Label.Location = New System.Drawing.Point(610, 135)
        TextBox_Desc_20Label.Name = "TextBox_Desc_20Label"
        TextBox_Desc_20Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_20Label.Text = "IPDesc"
        '
        'TextBox_Desc_20
        '
        Me.TextBox_Desc_20.Location = New System.Drawing.Point(765, 132)
        Me.TextBox_Desc_20.Name = "TextBox_Desc_20"
        Me.TextBox_Desc_20.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_20.TabIndex = 14
        '
        'TextBox_Desc_19Label
        '
        TextBox_Desc_19Label.AutoSize = True
        TextBox_Desc_19Label.Location = New System.Drawing.Point(10, 163)
        TextBox_Desc_19Label.Name = "TextBox_Desc_19Label"
        TextBox_Desc_19Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_19Label.Text = "IPDesc"
        '
        'TextBox_Desc_19
        '
        Me.TextBox_Desc_19.Location = New System.Drawing.Point(165, 160)
        Me.TextBox_Desc_19.Name = "TextBox_Desc_19"
        Me.TextBox_Desc_19.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_19.TabIndex = 15
        '
        'TextBox_Desc_18Label
        '
        TextBox_Desc_18Label.AutoSize = True
        TextBox_Desc_18Label.Location = New System.Drawing.Point(310, 163)
        TextBox_Desc_18Label.Name = "TextBox_Desc_18Label"
        TextBox_Desc_18Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_18Label.Text = "IPDesc"
        '
        'TextBox_Desc_18
        '
        Me.TextBox_Desc_18.Location = New System.Drawing.Point(465, 160)
        Me.TextBox_Desc_18.Name = "TextBox_Desc_18"
        Me.TextBox_Desc_18.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_18.TabIndex = 16
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(TextBox144Label)
        Me.GroupBox20.Controls.Add(Me.TextBox144)
        Me.GroupBox20.Controls.Add(TextBox143Label)
        Me.GroupBox20.Controls.Add(Me.TextBox143)
        Me.GroupBox20.Controls.Add(TextBox142Label)
        Me.GroupBox20.Controls.Add(Me.TextBox142)
        Me.GroupBox20.Controls.Add(Me.CheckBox47)
        Me.GroupBox20.Controls.Add(TextBox_Desc_30Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_30)
        Me.GroupBox20.Controls.Add(TextBox_Desc_29Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_29)
        Me.GroupBox20.Controls.Add(TextBox_Desc_28Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_28)
        Me.GroupBox20.Controls.Add(TextBox_Desc_27Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_27)
        Me.GroupBox20.Controls.Add(TextBox_Desc_26Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_26)
        Me.GroupBox20.Controls.Add(TextBox_Desc_25Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_25)
        Me.GroupBox20.Controls.Add(TextBox_Desc_24Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_24)
        Me.GroupBox20.Controls.Add(TextBox_Desc_23Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_23)
        Me.GroupBox20.Controls.Add(TextBox_Desc_22Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_22)
        Me.GroupBox20.Controls.Add(TextBox_Desc_21Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_21)
        Me.GroupBox20.Controls.Add(TextBox_Desc_20Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_20)
        Me.GroupBox20.Controls.Add(TextBox_Desc_19Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_19)
        Me.GroupBox20.Controls.Add(TextBox_Desc_18Label)
        Me.GroupBox20.Controls.Add(Me.TextBox_Desc_18)
        Me.GroupBox20.Text = "允許遠端連線設定"
        Me.GroupBox20.Location = New System.Drawing.Point(8, 412)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(920, 194)
        Me.GroupBox20.TabIndex = 2
        '
        'TextBox_Desc_17Label
        '
        TextBox_Desc_17Label.AutoSize = True
        TextBox_Desc_17Label.Location = New System.Drawing.Point(10, 23)
        TextBox_Desc_17Label.Name = "TextBox_Desc_17Label"
        TextBox_Desc_17Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_17Label.Text = "IPDesc"
        '
        'TextBox_Desc_17
        '
        Me.TextBox_Desc_17.Location = New System.Drawing.Point(165, 20)
        Me.TextBox_Desc_17.Name = "TextBox_Desc_17"
        Me.TextBox_Desc_17.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_17.TabIndex = 0
        '
        'TextBox_Desc_15Label
        '
        TextBox_Desc_15Label.AutoSize = True
        TextBox_Desc_15Label.Location = New System.Drawing.Point(310, 23)
        TextBox_Desc_15Label.Name = "TextBox_Desc_15Label"
        TextBox_Desc_15Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_15Label.Text = "IPDesc"
        '
        'TextBox_Desc_15
        '
        Me.TextBox_Desc_15.Location = New System.Drawing.Point(465, 20)
        Me.TextBox_Desc_15.Name = "TextBox_Desc_15"
        Me.TextBox_Desc_15.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_15.TabIndex = 1
        '
        'TextBox_Desc_14Label
        '
        TextBox_Desc_14Label.AutoSize = True
        TextBox_Desc_14Label.Location = New System.Drawing.Point(610, 23)
        TextBox_Desc_14Label.Name = "TextBox_Desc_14Label"
        TextBox_Desc_14Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_14Label.Text = "IPDesc"
        '
        'TextBox_Desc_14
        '
        Me.TextBox_Desc_14.Location = New System.Drawing.Point(765, 20)
        Me.TextBox_Desc_14.Name = "TextBox_Desc_14"
        Me.TextBox_Desc_14.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_14.TabIndex = 2
        '
        'TextBox_Desc_13Label
        '
        TextBox_Desc_13Label.AutoSize = True
        TextBox_Desc_13Label.Location = New System.Drawing.Point(10, 51)
        TextBox_Desc_13Label.Name = "TextBox_Desc_13Label"
        TextBox_Desc_13Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_13Label.Text = "IPDesc"
        '
        'TextBox_Desc_13
        '
        Me.TextBox_Desc_13.Location = New System.Drawing.Point(165, 48)
        Me.TextBox_Desc_13.Name = "TextBox_Desc_13"
        Me.TextBox_Desc_13.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_13.TabIndex = 3
        '
        'TextBox_Desc_12Label
        '
        TextBox_Desc_12Label.AutoSize = True
        TextBox_Desc_12Label.Location = New System.Drawing.Point(310, 51)
        TextBox_Desc_12Label.Name = "TextBox_Desc_12Label"
        TextBox_Desc_12Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_12Label.Text = "IPDesc"
        '
        'TextBox_Desc_12
        '
        Me.TextBox_Desc_12.Location = New System.Drawing.Point(465, 48)
        Me.TextBox_Desc_12.Name = "TextBox_Desc_12"
        Me.TextBox_Desc_12.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_12.TabIndex = 4
        '
        'TextBox_Desc_11Label
        '
        TextBox_Desc_11Label.AutoSize = True
        TextBox_Desc_11Label.Location = New System.Drawing.Point(610, 51)
        TextBox_Desc_11Label.Name = "TextBox_Desc_11Label"
        TextBox_Desc_11Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_11Label.Text = "IPDesc"
        '
        'TextBox_Desc_11
        '
        Me.TextBox_Desc_11.Location = New System.Drawing.Point(765, 48)
        Me.TextBox_Desc_11.Name = "TextBox_Desc_11"
        Me.TextBox_Desc_11.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_11.TabIndex = 5
        '
        'TextBox_Desc_10Label
        '
        TextBox_Desc_10Label.AutoSize = True
        TextBox_Desc_10Label.Location = New System.Drawing.Point(10, 79)
        TextBox_Desc_10Label.Name = "TextBox_Desc_10Label"
        TextBox_Desc_10Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_10Label.Text = "IPDesc"
        '
        'TextBox_Desc_10
        '
        Me.TextBox_Desc_10.Location = New System.Drawing.Point(165, 76)
        Me.TextBox_Desc_10.Name = "TextBox_Desc_10"
        Me.TextBox_Desc_10.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_10.TabIndex = 6
        '
        'TextBox_Desc_9Label
        '
        TextBox_Desc_9Label.AutoSize = True
        TextBox_Desc_9Label.Location = New System.Drawing.Point(310, 79)
        TextBox_Desc_9Label.Name = "TextBox_Desc_9Label"
        TextBox_Desc_9Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_9Label.Text = "IPDesc"
        '
        'TextBox_Desc_9
        '
        Me.TextBox_Desc_9.Location = New System.Drawing.Point(465, 76)
        Me.TextBox_Desc_9.Name = "TextBox_Desc_9"
        Me.TextBox_Desc_9.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_9.TabIndex = 7
        '
        'TextBox_Desc_8Label
        '
        TextBox_Desc_8Label.AutoSize = True
        TextBox_Desc_8Label.Location = New System.Drawing.Point(610, 79)
        TextBox_Desc_8Label.Name = "TextBox_Desc_8Label"
        TextBox_Desc_8Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_8Label.Text = "IPDesc"
        '
        'TextBox_Desc_8
        '
        Me.TextBox_Desc_8.Location = New System.Drawing.Point(765, 76)
        Me.TextBox_Desc_8.Name = "TextBox_Desc_8"
        Me.TextBox_Desc_8.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_8.TabIndex = 8
        '
        'TextBox_Desc_7Label
        '
        TextBox_Desc_7Label.AutoSize = True
        TextBox_Desc_7Label.Location = New System.Drawing.Point(10, 107)
        TextBox_Desc_7Label.Name = "TextBox_Desc_7Label"
        TextBox_Desc_7Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_7Label.Text = "IPDesc"
        '
        'TextBox_Desc_7
        '
        Me.TextBox_Desc_7.Location = New System.Drawing.Point(165, 104)
        Me.TextBox_Desc_7.Name = "TextBox_Desc_7"
        Me.TextBox_Desc_7.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_7.TabIndex = 9
        '
        'TextBox_Desc_6Label
        '
        TextBox_Desc_6Label.AutoSize = True
        TextBox_Desc_6Label.Location = New System.Drawing.Point(310, 107)
        TextBox_Desc_6Label.Name = "TextBox_Desc_6Label"
        TextBox_Desc_6Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_6Label.Text = "IPDesc"
        '
        'TextBox_Desc_6
        '
        Me.TextBox_Desc_6.Location = New System.Drawing.Point(465, 104)
        Me.TextBox_Desc_6.Name = "TextBox_Desc_6"
        Me.TextBox_Desc_6.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_6.TabIndex = 10
        '
        'TextBox_Desc_5Label
        '
        TextBox_Desc_5Label.AutoSize = True
        TextBox_Desc_5Label.Location = New System.Drawing.Point(610, 107)
        TextBox_Desc_5Label.Name = "TextBox_Desc_5Label"
        TextBox_Desc_5Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_5Label.Text = "IPDesc"
        '
        'TextBox_Desc_5
        '
        Me.TextBox_Desc_5.Location = New System.Drawing.Point(765, 104)
        Me.TextBox_Desc_5.Name = "TextBox_Desc_5"
        Me.TextBox_Desc_5.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_5.TabIndex = 11
        '
        'TextBox_Desc_4Label
        '
        TextBox_Desc_4Label.AutoSize = True
        TextBox_Desc_4Label.Location = New System.Drawing.Point(10, 135)
        TextBox_Desc_4Label.Name = "TextBox_Desc_4Label"
        TextBox_Desc_4Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_4Label.Text = "IPDesc"
        '
        'TextBox_Desc_4
        '
        Me.TextBox_Desc_4.Location = New System.Drawing.Point(165, 132)
        Me.TextBox_Desc_4.Name = "TextBox_Desc_4"
        Me.TextBox_Desc_4.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_4.TabIndex = 12
        '
        'TextBox_Desc_3Label
        '
        TextBox_Desc_3Label.AutoSize = True
        TextBox_Desc_3Label.Location = New System.Drawing.Point(310, 135)
        TextBox_Desc_3Label.Name = "TextBox_Desc_3Label"
        TextBox_Desc_3Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_3Label.Text = "IPDesc"
        '
        'TextBox_Desc_3
        '
        Me.TextBox_Desc_3.Location = New System.Drawing.Point(465, 132)
        Me.TextBox_Desc_3.Name = "TextBox_Desc_3"
        Me.TextBox_Desc_3.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_3.TabIndex = 13
        '
        'TextBox_Desc_2Label
        '
        TextBox_Desc_2Label.AutoSize = True
        TextBox_Desc_2Label.Location = New System.Drawing.Point(610, 135)
        TextBox_Desc_2Label.Name = "TextBox_Desc_2Label"
        TextBox_Desc_2Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_2Label.Text = "IPDesc"
        '
        'TextBox_Desc_2
        '
        Me.TextBox_Desc_2.Location = New System.Drawing.Point(765, 132)
        Me.TextBox_Desc_2.Name = "TextBox_Desc_2"
        Me.TextBox_Desc_2.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_2.TabIndex = 14
        '
        'TextBox_Desc_16Label
        '
        TextBox_Desc_16Label.AutoSize = True
        TextBox_Desc_16Label.Location = New System.Drawing.Point(10, 163)
        TextBox_Desc_16Label.Name = "TextBox_Desc_16Label"
        TextBox_Desc_16Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_16Label.Text = "IPDesc"
        '
        'TextBox_Desc_16
        '
        Me.TextBox_Desc_16.Location = New System.Drawing.Point(165, 160)
        Me.TextBox_Desc_16.Name = "TextBox_Desc_16"
        Me.TextBox_Desc_16.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_16.TabIndex = 15
        '
        'TextBox_Desc_1Label
        '
        TextBox_Desc_1Label.AutoSize = True
        TextBox_Desc_1Label.Location = New System.Drawing.Point(310, 163)
        TextBox_Desc_1Label.Name = "TextBox_Desc_1Label"
        TextBox_Desc_1Label.Size = New System.Drawing.Size(150, 15)
        TextBox_Desc_1Label.Text = "IPDesc"
        '
        'TextBox_Desc_1
        '
        Me.TextBox_Desc_1.Location = New System.Drawing.Point(465, 160)
        Me.TextBox_Desc_1.Name = "TextBox_Desc_1"
        Me.TextBox_Desc_1.Size = New System.Drawing.Size(135, 22)
        Me.TextBox_Desc_1.TabIndex = 16
        '
        'Check_EnBrarerix_RTSS
        '
        Me.Check_EnBrarerix_RTSS.AutoSize = True
        Me.Check_EnBrarerix_RTSS.Text = "EnBrarerix_RTSS"
        Me.Check_EnBrarerix_RTSS.UseVisualStyleBackColor = True
        Me.Check_EnBrarerix_RTSS.Location = New System.Drawing.Point(610, 160)
        Me.Check_EnBrarerix_RTSS.Name = "Check_EnBrarerix_RTSS"
        Me.Check_EnBrarerix_RTSS.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnBrarerix_RTSS.TabIndex = 17
        '
        'Button12
        '
        Me.Button12.Text = "儲存"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Location = New System.Drawing.Point(10, 188)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(140, 26)
        Me.Button12.TabIndex = 18
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(TextBox_Desc_17Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_17)
        Me.GroupBox19.Controls.Add(TextBox_Desc_15Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_15)
        Me.GroupBox19.Controls.Add(TextBox_Desc_14Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_14)
        Me.GroupBox19.Controls.Add(TextBox_Desc_13Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_13)
        Me.GroupBox19.Controls.Add(TextBox_Desc_12Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_12)
        Me.GroupBox19.Controls.Add(TextBox_Desc_11Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_11)
        Me.GroupBox19.Controls.Add(TextBox_Desc_10Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_10)
        Me.GroupBox19.Controls.Add(TextBox_Desc_9Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_9)
        Me.GroupBox19.Controls.Add(TextBox_Desc_8Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_8)
        Me.GroupBox19.Controls.Add(TextBox_Desc_7Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_7)
        Me.GroupBox19.Controls.Add(TextBox_Desc_6Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_6)
        Me.GroupBox19.Controls.Add(TextBox_Desc_5Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_5)
        Me.GroupBox19.Controls.Add(TextBox_Desc_4Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_4)
        Me.GroupBox19.Controls.Add(TextBox_Desc_3Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_3)
        Me.GroupBox19.Controls.Add(TextBox_Desc_2Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_2)
        Me.GroupBox19.Controls.Add(TextBox_Desc_16Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_16)
        Me.GroupBox19.Controls.Add(TextBox_Desc_1Label)
        Me.GroupBox19.Controls.Add(Me.TextBox_Desc_1)
        Me.GroupBox19.Controls.Add(Me.Check_EnBrarerix_RTSS)
        Me.GroupBox19.Controls.Add(Me.Button12)
        Me.GroupBox19.Text = "允許遠端連線設定"
        Me.GroupBox19.Location = New System.Drawing.Point(8, 614)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(920, 224)
        Me.GroupBox19.TabIndex = 3
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Text = "EnMonitorFTPClient"
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.CheckBox23.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox23.TabIndex = 0
        '
        'Button14
        '
        Me.Button14.Text = "儲存"
        Me.Button14.UseVisualStyleBackColor = True
        Me.Button14.Location = New System.Drawing.Point(10, 48)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(140, 26)
        Me.Button14.TabIndex = 1
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.CheckBox23)
        Me.GroupBox18.Controls.Add(Me.Button14)
        Me.GroupBox18.Text = "EnMonitorFTPClient"
        Me.GroupBox18.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(920, 84)
        Me.GroupBox18.TabIndex = 0
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Text = "是否會手動抓拍兩張照片"
        Me.CheckBox26.UseVisualStyleBackColor = True
        Me.CheckBox26.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox26.TabIndex = 0
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Text = "是否會手動抓拍照片"
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox25.Location = New System.Drawing.Point(310, 20)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox25.TabIndex = 1
        '
        'TextBox64Label
        '
        TextBox64Label.AutoSize = True
        TextBox64Label.Location = New System.Drawing.Point(610, 23)
        TextBox64Label.Name = "TextBox64Label"
        TextBox64Label.Size = New System.Drawing.Size(150, 15)
        TextBox64Label.Text = "IPCamFrameRate1"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(765, 20)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(135, 22)
        Me.TextBox64.TabIndex = 2
        '
        'TextBox63Label
        '
        TextBox63Label.AutoSize = True
        TextBox63Label.Location = New System.Drawing.Point(10, 51)
        TextBox63Label.Name = "TextBox63Label"
        TextBox63Label.Size = New System.Drawing.Size(150, 15)
        TextBox63Label.Text = "IPCamPW1"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(165, 48)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(135, 22)
        Me.TextBox63.TabIndex = 3
        '
        'TextBox62Label
        '
        TextBox62Label.AutoSize = True
        TextBox62Label.Location = New System.Drawing.Point(310, 51)
        TextBox62Label.Name = "TextBox62Label"
        TextBox62Label.Size = New System.Drawing.Size(150, 15)
        TextBox62Label.Text = "IPCamID1"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(465, 48)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(135, 22)
        Me.TextBox62.TabIndex = 4
        '
        'TextBox61Label
        '
        TextBox61Label.AutoSize = True
        TextBox61Label.Location = New System.Drawing.Point(610, 51)
        TextBox61Label.Name = "TextBox61Label"
        TextBox61Label.Size = New System.Drawing.Size(150, 15)
        TextBox61Label.Text = "IPCamURL1"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(765, 48)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(135, 22)
        Me.TextBox61.TabIndex = 5
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Text = "EnPhotoIPCam1"
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox24.Location = New System.Drawing.Point(10, 76)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox24.TabIndex = 6
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Text = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        Me.CheckBox33.Location = New System.Drawing.Point(310, 76)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox33.TabIndex = 7
        '
        'TextBox77Label
        '
        TextBox77Label.AutoSize = True
        TextBox77Label.Location = New System.Drawing.Point(610, 79)
        TextBox77Label.Name = "TextBox77Label"
        TextBox77Label.Size = New System.Drawing.Size(150, 15)
        TextBox77Label.Text = "IPCamFrameRate4"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(765, 76)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(135, 22)
        Me.TextBox77.TabIndex = 8
        '
        'TextBox78Label
        '
        TextBox78Label.AutoSize = True
        TextBox78Label.Location = New System.Drawing.Point(10, 107)
        TextBox78Label.Name = "TextBox78Label"
        TextBox78Label.Size = New System.Drawing.Size(150, 15)
        TextBox78Label.Text = "IPCamPW4"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(165, 104)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(135, 22)
        Me.TextBox78.TabIndex = 9
        '
        'TextBox79Label
        '
        TextBox79Label.AutoSize = True
        TextBox79Label.Location = New System.Drawing.Point(310, 107)
        TextBox79Label.Name = "TextBox79Label"
        TextBox79Label.Size = New System.Drawing.Size(150, 15)
        TextBox79Label.Text = "IPCamID4"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(465, 104)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(135, 22)
        Me.TextBox79.TabIndex = 10
        '
        'TextBox80Label
        '
        TextBox80Label.AutoSize = True
        TextBox80Label.Location = New System.Drawing.Point(610, 107)
        TextBox80Label.Name = "TextBox80Label"
        TextBox80Label.Size = New System.Drawing.Size(150, 15)
        TextBox80Label.Text = "IPCamURL4"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(765, 104)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(135, 22)
        Me.TextBox80.TabIndex = 11
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Text = "EnPhotoIPCam4"
        Me.CheckBox34.UseVisualStyleBackColor = True
        Me.CheckBox34.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox34.TabIndex = 12
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Text = "IsCarInCam4"
        Me.CheckBox31.UseVisualStyleBackColor = True
        Me.CheckBox31.Location = New System.Drawing.Point(310, 132)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox31.TabIndex = 13
        '
        'TextBox73Label
        '
        TextBox73Label.AutoSize = True
        TextBox73Label.Location = New System.Drawing.Point(610, 135)
        TextBox73Label.Name = "TextBox73Label"
        TextBox73Label.Size = New System.Drawing.Size(150, 15)
        TextBox73Label.Text = "IPCamFrameRate3"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(765, 132)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(135, 22)
        Me.TextBox73.TabIndex = 14
        '
        'TextBox74Label
        '
        TextBox74Label.AutoSize = True
        TextBox74Label.Location = New System.Drawing.Point(10, 163)
        TextBox74Label.Name = "TextBox74Label"
        TextBox74Label.Size = New System.Drawing.Size(150, 15)
        TextBox74Label.Text = "IPCamPW3"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(165, 160)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(135, 22)
        Me.TextBox74.TabIndex = 15
        '
        'TextBox75Label
        '
        TextBox75Label.AutoSize = True
        TextBox75Label.Location = New System.Drawing.Point(310, 163)
        TextBox75Label.Name = "TextBox75Label"
        TextBox75Label.Size = New System.Drawing.Size(150, 15)
        TextBox75Label.Text = "IPCamID3"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(465, 160)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(135, 22)
        Me.TextBox75.TabIndex = 16
        '
        'TextBox76Label
        '
        TextBox76Label.AutoSize = True
        TextBox76Label.Location = New System.Drawing.Point(610, 163)
        TextBox76Label.Name = "TextBox76Label"
        TextBox76Label.Size = New System.Drawing.Size(150, 15)
        TextBox76Label.Text = "IPCamURL3"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(765, 160)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(135, 22)
        Me.TextBox76.TabIndex = 17
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Text = "EnPhotoIPCam3"
        Me.CheckBox32.UseVisualStyleBackColor = True
        Me.CheckBox32.Location = New System.Drawing.Point(10, 188)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox32.TabIndex = 18
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Text = "IsCarInCam2"
        Me.CheckBox29.UseVisualStyleBackColor = True
        Me.CheckBox29.Location = New System.Drawing.Point(310, 188)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox29.TabIndex = 19
        '
        'TextBox69Label
        '
        TextBox69Label.AutoSize = True
        TextBox69Label.Location = New System.Drawing.Point(610, 191)
        TextBox69Label.Name = "TextBox69Label"
        TextBox69Label.Size = New System.Drawing.Size(150, 15)
        TextBox69Label.Text = "IPCamFrameRate2"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(765, 188)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(135, 22)
        Me.TextBox69.TabIndex = 20
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.CheckBox26)
        Me.GroupBox21.Controls.Add(Me.CheckBox25)
        Me.GroupBox21.Controls.Add(TextBox64Label)
        Me.GroupBox21.Controls.Add(Me.TextBox64)
        Me.GroupBox21.Controls.Add(TextBox63Label)
        Me.GroupBox21.Controls.Add(Me.TextBox63)
        Me.GroupBox21.Controls.Add(TextBox62Label)
        Me.GroupBox21.Controls.Add(Me.TextBox62)
        Me.GroupBox21.Controls.Add(TextBox61Label)
        Me.GroupBox21.Controls.Add(Me.TextBox61)
        Me.GroupBox21.Controls.Add(Me.CheckBox24)
        Me.GroupBox21.Controls.Add(Me.CheckBox33)
        Me.GroupBox21.Controls.Add(TextBox77Label)
        Me.GroupBox21.Controls.Add(Me.TextBox77)
        Me.GroupBox21.Controls.Add(TextBox78Label)
        Me.GroupBox21.Controls.Add(Me.TextBox78)
        Me.GroupBox21.Controls.Add(TextBox79Label)
        Me.GroupBox21.Controls.Add(Me.TextBox79)
        Me.GroupBox21.Controls.Add(TextBox80Label)
        Me.GroupBox21.Controls.Add(Me.TextBox80)
        Me.GroupBox21.Controls.Add(Me.CheckBox34)
        Me.GroupBox21.Controls.Add(Me.CheckBox31)
        Me.GroupBox21.Controls.Add(TextBox73Label)
        Me.GroupBox21.Controls.Add(Me.TextBox73)
        Me.GroupBox21.Controls.Add(TextBox74Label)
        Me.GroupBox21.Controls.Add(Me.TextBox74)
        Me.GroupBox21.Controls.Add(TextBox75Label)
        Me.GroupBox21.Controls.Add(Me.TextBox75)
        Me.GroupBox21.Controls.Add(TextBox76Label)
        Me.GroupBox21.Controls.Add(Me.TextBox76)
        Me.GroupBox21.Controls.Add(Me.CheckBox32)
        Me.GroupBox21.Controls.Add(Me.CheckBox29)
        Me.GroupBox21.Controls.Add(TextBox69Label)
        Me.GroupBox21.Controls.Add(Me.TextBox69)
        Me.GroupBox21.Text = "IPCam/車牌辨識設定"
        Me.GroupBox21.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(920, 222)
        Me.GroupBox21.TabIndex = 0
        '
        'TextBox70Label
        '
        TextBox70Label.AutoSize = True
        TextBox70Label.Location = New System.Drawing.Point(10, 23)
        TextBox70Label.Name = "TextBox70Label"
        TextBox70Label.Size = New System.Drawing.Size(150, 15)
        TextBox70Label.Text = "IPCamPW2"
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(165, 20)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(135, 22)
        Me.TextBox70.TabIndex = 0
        '
        'TextBox71Label
        '
        TextBox71Label.AutoSize = True
        TextBox71Label.Location = New System.Drawing.Point(310, 23)
        TextBox71Label.Name = "TextBox71Label"
        TextBox71Label.Size = New System.Drawing.Size(150, 15)
        TextBox71Label.Text = "IPCamID2"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(465, 20)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(135, 22)
        Me.TextBox71.TabIndex = 1
        '
        'TextBox72Label
        '
        TextBox72Label.AutoSize = True
        TextBox72Label.Location = New System.Drawing.Point(610, 23)
        TextBox72Label.Name = "TextBox72Label"
        TextBox72Label.Size = New System.Drawing.Size(150, 15)
        TextBox72Label.Text = "IPCamURL2"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(765, 20)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(135, 22)
        Me.TextBox72.TabIndex = 2
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Text = "EnPhotoIPCam2"
        Me.CheckBox30.UseVisualStyleBackColor = True
        Me.CheckBox30.Location = New System.Drawing.Point(10, 48)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox30.TabIndex = 3
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Text = "IsCarInCam1"
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.CheckBox28.Location = New System.Drawing.Point(310, 48)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox28.TabIndex = 4
        '
        'ComboBox6Label
        '
        ComboBox6Label.AutoSize = True
        ComboBox6Label.Location = New System.Drawing.Point(610, 51)
        ComboBox6Label.Name = "ComboBox6Label"
        ComboBox6Label.Size = New System.Drawing.Size(150, 15)
        ComboBox6Label.Text = "顯示辨識區"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"640*480", "800*600", "1024*768", "1280*720", "1920*1080"})
        Me.ComboBox6.Location = New System.Drawing.Point(765, 48)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox6.TabIndex = 5
        '
        'TextBox82Label
        '
        TextBox82Label.AutoSize = True
        TextBox82Label.Location = New System.Drawing.Point(10, 79)
        TextBox82Label.Name = "TextBox82Label"
        TextBox82Label.Size = New System.Drawing.Size(150, 15)
        TextBox82Label.Text = "圖片顯示 高"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(165, 76)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(135, 22)
        Me.TextBox82.TabIndex = 6
        '
        'TextBox81Label
        '
        TextBox81Label.AutoSize = True
        TextBox81Label.Location = New System.Drawing.Point(310, 79)
        TextBox81Label.Name = "TextBox81Label"
        TextBox81Label.Size = New System.Drawing.Size(150, 15)
        TextBox81Label.Text = "圖片顯示 寬"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(465, 76)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(135, 22)
        Me.TextBox81.TabIndex = 7
        '
        'TextBox149Label
        '
        TextBox149Label.AutoSize = True
        TextBox149Label.Location = New System.Drawing.Point(610, 79)
        TextBox149Label.Name = "TextBox149Label"
        TextBox149Label.Size = New System.Drawing.Size(150, 15)
        TextBox149Label.Text = "IPCamURL6"
        '
        'TextBox149
        '
        Me.TextBox149.Location = New System.Drawing.Point(765, 76)
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New System.Drawing.Size(135, 22)
        Me.TextBox149.TabIndex = 8
        '
        'TextBox148Label
        '
        TextBox148Label.AutoSize = True
        TextBox148Label.Location = New System.Drawing.Point(10, 107)
        TextBox148Label.Name = "TextBox148Label"
        TextBox148Label.Size = New System.Drawing.Size(150, 15)
        TextBox148Label.Text = "IPCamURL5"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New System.Drawing.Point(165, 104)
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New System.Drawing.Size(135, 22)
        Me.TextBox148.TabIndex = 9
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Text = "EnPhotoIPCam6"
        Me.CheckBox44.UseVisualStyleBackColor = True
        Me.CheckBox44.Location = New System.Drawing.Point(310, 104)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox44.TabIndex = 10
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Text = "EnPhotoIPCam5"
        Me.CheckBox43.UseVisualStyleBackColor = True
        Me.CheckBox43.Location = New System.Drawing.Point(610, 104)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox43.TabIndex = 11
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Text = "EnEmguCV_IPCam"
        Me.CheckBox45.UseVisualStyleBackColor = True
        Me.CheckBox45.Location = New System.Drawing.Point(10, 132)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox45.TabIndex = 12
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Text = "EnHik_IpCam"
        Me.CheckBox48.UseVisualStyleBackColor = True
        Me.CheckBox48.Location = New System.Drawing.Point(310, 132)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox48.TabIndex = 13
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(610, 135)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(150, 15)
        Me.Label182.Text = "Hik_PW"
        '
        'Text_HIK_PW
        '
        Me.Text_HIK_PW.Location = New System.Drawing.Point(765, 132)
        Me.Text_HIK_PW.Name = "Text_HIK_PW"
        Me.Text_HIK_PW.Size = New System.Drawing.Size(135, 22)
        Me.Text_HIK_PW.TabIndex = 14
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(10, 163)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(150, 15)
        Me.Label181.Text = "Hik_ID"
        '
        'Text_HIK_ID
        '
        Me.Text_HIK_ID.Location = New System.Drawing.Point(165, 160)
        Me.Text_HIK_ID.Name = "Text_HIK_ID"
        Me.Text_HIK_ID.Size = New System.Drawing.Size(135, 22)
        Me.Text_HIK_ID.TabIndex = 15
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Text = "UseSST6"
        Me.CheckBox54.UseVisualStyleBackColor = True
        Me.CheckBox54.Location = New System.Drawing.Point(310, 160)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox54.TabIndex = 16
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Text = "UseSST5"
        Me.CheckBox53.UseVisualStyleBackColor = True
        Me.CheckBox53.Location = New System.Drawing.Point(610, 160)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox53.TabIndex = 17
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Text = "UseSST4"
        Me.CheckBox52.UseVisualStyleBackColor = True
        Me.CheckBox52.Location = New System.Drawing.Point(10, 188)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox52.TabIndex = 18
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Text = "UseSST3"
        Me.CheckBox51.UseVisualStyleBackColor = True
        Me.CheckBox51.Location = New System.Drawing.Point(310, 188)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox51.TabIndex = 19
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Text = "UseSST2"
        Me.CheckBox50.UseVisualStyleBackColor = True
        Me.CheckBox50.Location = New System.Drawing.Point(610, 188)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox50.TabIndex = 20
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Text = "UseSST1"
        Me.CheckBox49.UseVisualStyleBackColor = True
        Me.CheckBox49.Location = New System.Drawing.Point(10, 216)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox49.TabIndex = 21
        '
        'Button17
        '
        Me.Button17.Text = "儲存"
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Location = New System.Drawing.Point(10, 244)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(140, 26)
        Me.Button17.TabIndex = 22
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(TextBox70Label)
        Me.GroupBox22.Controls.Add(Me.TextBox70)
        Me.GroupBox22.Controls.Add(TextBox71Label)
        Me.GroupBox22.Controls.Add(Me.TextBox71)
        Me.GroupBox22.Controls.Add(TextBox72Label)
        Me.GroupBox22.Controls.Add(Me.TextBox72)
        Me.GroupBox22.Controls.Add(Me.CheckBox30)
        Me.GroupBox22.Controls.Add(Me.CheckBox28)
        Me.GroupBox22.Controls.Add(ComboBox6Label)
        Me.GroupBox22.Controls.Add(Me.ComboBox6)
        Me.GroupBox22.Controls.Add(TextBox82Label)
        Me.GroupBox22.Controls.Add(Me.TextBox82)
        Me.GroupBox22.Controls.Add(TextBox81Label)
        Me.GroupBox22.Controls.Add(Me.TextBox81)
        Me.GroupBox22.Controls.Add(TextBox149Label)
        Me.GroupBox22.Controls.Add(Me.TextBox149)
        Me.GroupBox22.Controls.Add(TextBox148Label)
        Me.GroupBox22.Controls.Add(Me.TextBox148)
        Me.GroupBox22.Controls.Add(Me.CheckBox44)
        Me.GroupBox22.Controls.Add(Me.CheckBox43)
        Me.GroupBox22.Controls.Add(Me.CheckBox45)
        Me.GroupBox22.Controls.Add(Me.CheckBox48)
        Me.GroupBox22.Controls.Add(Me.Label182)
        Me.GroupBox22.Controls.Add(Me.Text_HIK_PW)
        Me.GroupBox22.Controls.Add(Me.Label181)
        Me.GroupBox22.Controls.Add(Me.Text_HIK_ID)
        Me.GroupBox22.Controls.Add(Me.CheckBox54)
        Me.GroupBox22.Controls.Add(Me.CheckBox53)
        Me.GroupBox22.Controls.Add(Me.CheckBox52)
        Me.GroupBox22.Controls.Add(Me.CheckBox51)
        Me.GroupBox22.Controls.Add(Me.CheckBox50)
        Me.GroupBox22.Controls.Add(Me.CheckBox49)
        Me.GroupBox22.Controls.Add(Me.Button17)
        Me.GroupBox22.Text = "IPCam/車牌辨識設定"
        Me.GroupBox22.Location = New System.Drawing.Point(8, 238)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(920, 280)
        Me.GroupBox22.TabIndex = 1
        '
        'TextBox108Label
        '
        TextBox108Label.AutoSize = True
        TextBox108Label.Location = New System.Drawing.Point(10, 23)
        TextBox108Label.Name = "TextBox108Label"
        TextBox108Label.Size = New System.Drawing.Size(150, 15)
        TextBox108Label.Text = "發票號碼警戒值"
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(165, 20)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(135, 22)
        Me.TextBox108.TabIndex = 0
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Text = "EnOldInvoice"
        Me.CheckBox39.UseVisualStyleBackColor = True
        Me.CheckBox39.Location = New System.Drawing.Point(310, 20)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox39.TabIndex = 1
        '
        'Button27
        '
        Me.Button27.Text = "儲存"
        Me.Button27.UseVisualStyleBackColor = True
        Me.Button27.Location = New System.Drawing.Point(10, 48)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(140, 26)
        Me.Button27.TabIndex = 2
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(TextBox108Label)
        Me.GroupBox23.Controls.Add(Me.TextBox108)
        Me.GroupBox23.Controls.Add(Me.CheckBox39)
        Me.GroupBox23.Controls.Add(Me.Button27)
        Me.GroupBox23.Text = "發票警訊張數"
        Me.GroupBox23.Location = New System.Drawing.Point(8, 526)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(920, 84)
        Me.GroupBox23.TabIndex = 2
        '
        'TextBox128Label
        '
        TextBox128Label.AutoSize = True
        TextBox128Label.Location = New System.Drawing.Point(10, 23)
        TextBox128Label.Name = "TextBox128Label"
        TextBox128Label.Size = New System.Drawing.Size(150, 15)
        TextBox128Label.Text = "EPayFTP_PW"
        '
        'TextBox128
        '
        Me.TextBox128.Location = New System.Drawing.Point(165, 20)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(135, 22)
        Me.TextBox128.TabIndex = 0
        '
        'TextBox127Label
        '
        TextBox127Label.AutoSize = True
        TextBox127Label.Location = New System.Drawing.Point(310, 23)
        TextBox127Label.Name = "TextBox127Label"
        TextBox127Label.Size = New System.Drawing.Size(150, 15)
        TextBox127Label.Text = "EPayFTP_ID"
        '
        'TextBox127
        '
        Me.TextBox127.Location = New System.Drawing.Point(465, 20)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(135, 22)
        Me.TextBox127.TabIndex = 1
        '
        'TextBox126Label
        '
        TextBox126Label.AutoSize = True
        TextBox126Label.Location = New System.Drawing.Point(610, 23)
        TextBox126Label.Name = "TextBox126Label"
        TextBox126Label.Size = New System.Drawing.Size(150, 15)
        TextBox126Label.Text = "EPayFTP_IP"
        '
        'TextBox126
        '
        Me.TextBox126.Location = New System.Drawing.Point(765, 20)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(135, 22)
        Me.TextBox126.TabIndex = 2
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Text = "EnIPass"
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.CheckBox18.Location = New System.Drawing.Point(10, 48)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox18.TabIndex = 3
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Text = "EnNFC"
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.CheckBox21.Location = New System.Drawing.Point(310, 48)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox21.TabIndex = 4
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Text = "EnCreditCard"
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.CheckBox20.Location = New System.Drawing.Point(610, 48)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox20.TabIndex = 5
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Text = "EnEasyCard"
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.CheckBox19.Location = New System.Drawing.Point(10, 76)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox19.TabIndex = 6
        '
        'TextBox129Label
        '
        TextBox129Label.AutoSize = True
        TextBox129Label.Location = New System.Drawing.Point(310, 79)
        TextBox129Label.Name = "TextBox129Label"
        TextBox129Label.Size = New System.Drawing.Size(150, 15)
        TextBox129Label.Text = "EPayFTP_IP2"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New System.Drawing.Point(465, 76)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(135, 22)
        Me.TextBox129.TabIndex = 7
        '
        'Button13
        '
        Me.Button13.Text = "儲存"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Location = New System.Drawing.Point(10, 104)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(140, 26)
        Me.Button13.TabIndex = 8
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(TextBox128Label)
        Me.GroupBox24.Controls.Add(Me.TextBox128)
        Me.GroupBox24.Controls.Add(TextBox127Label)
        Me.GroupBox24.Controls.Add(Me.TextBox127)
        Me.GroupBox24.Controls.Add(TextBox126Label)
        Me.GroupBox24.Controls.Add(Me.TextBox126)
        Me.GroupBox24.Controls.Add(Me.CheckBox18)
        Me.GroupBox24.Controls.Add(Me.CheckBox21)
        Me.GroupBox24.Controls.Add(Me.CheckBox20)
        Me.GroupBox24.Controls.Add(Me.CheckBox19)
        Me.GroupBox24.Controls.Add(TextBox129Label)
        Me.GroupBox24.Controls.Add(Me.TextBox129)
        Me.GroupBox24.Controls.Add(Me.Button13)
        Me.GroupBox24.Text = "電子金流設定"
        Me.GroupBox24.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(920, 140)
        Me.GroupBox24.TabIndex = 0
        '
        'TextBox114Label
        '
        TextBox114Label.AutoSize = True
        TextBox114Label.Location = New System.Drawing.Point(10, 23)
        TextBox114Label.Name = "TextBox114Label"
        TextBox114Label.Size = New System.Drawing.Size(150, 15)
        TextBox114Label.Text = "NPOBAN_Name"
        '
        'TextBox114
        '
        Me.TextBox114.Location = New System.Drawing.Point(165, 20)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(135, 22)
        Me.TextBox114.TabIndex = 0
        '
        'TextBox113Label
        '
        TextBox113Label.AutoSize = True
        TextBox113Label.Location = New System.Drawing.Point(310, 23)
        TextBox113Label.Name = "TextBox113Label"
        TextBox113Label.Size = New System.Drawing.Size(150, 15)
        TextBox113Label.Text = "NPOBAN_SN"
        '
        'TextBox113
        '
        Me.TextBox113.Location = New System.Drawing.Point(465, 20)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(135, 22)
        Me.TextBox113.TabIndex = 1
        '
        'TextBox110Label
        '
        TextBox110Label.AutoSize = True
        TextBox110Label.Location = New System.Drawing.Point(610, 23)
        TextBox110Label.Name = "TextBox110Label"
        TextBox110Label.Size = New System.Drawing.Size(150, 15)
        TextBox110Label.Text = "MainCompanyName"
        '
        'TextBox110
        '
        Me.TextBox110.Location = New System.Drawing.Point(765, 20)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(135, 22)
        Me.TextBox110.TabIndex = 2
        '
        'TextBox111Label
        '
        TextBox111Label.AutoSize = True
        TextBox111Label.Location = New System.Drawing.Point(10, 51)
        TextBox111Label.Name = "TextBox111Label"
        TextBox111Label.Size = New System.Drawing.Size(150, 15)
        TextBox111Label.Text = "SubCompanyName"
        '
        'TextBox111
        '
        Me.TextBox111.Location = New System.Drawing.Point(165, 48)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(135, 22)
        Me.TextBox111.TabIndex = 3
        '
        'TextBox112Label
        '
        TextBox112Label.AutoSize = True
        TextBox112Label.Location = New System.Drawing.Point(310, 51)
        TextBox112Label.Name = "TextBox112Label"
        TextBox112Label.Size = New System.Drawing.Size(150, 15)
        TextBox112Label.Text = "CompanyPhone"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New System.Drawing.Point(465, 48)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(135, 22)
        Me.TextBox112.TabIndex = 4
        '
        'TextBox115Label
        '
        TextBox115Label.AutoSize = True
        TextBox115Label.Location = New System.Drawing.Point(610, 51)
        TextBox115Label.Name = "TextBox115Label"
        TextBox115Label.Size = New System.Drawing.Size(150, 15)
        TextBox115Label.Text = "統一編號"
        '
        'TextBox115
        '
        Me.TextBox115.Location = New System.Drawing.Point(765, 48)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(135, 22)
        Me.TextBox115.TabIndex = 5
        '
        'TextBox116Label
        '
        TextBox116Label.AutoSize = True
        TextBox116Label.Location = New System.Drawing.Point(10, 79)
        TextBox116Label.Name = "TextBox116Label"
        TextBox116Label.Size = New System.Drawing.Size(150, 15)
        TextBox116Label.Text = "滿"
        '
        'TextBox116
        '
        Me.TextBox116.Location = New System.Drawing.Point(165, 76)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(135, 22)
        Me.TextBox116.TabIndex = 6
        '
        'TextBox117Label
        '
        TextBox117Label.AutoSize = True
        TextBox117Label.Location = New System.Drawing.Point(310, 79)
        TextBox117Label.Name = "TextBox117Label"
        TextBox117Label.Size = New System.Drawing.Size(150, 15)
        TextBox117Label.Text = "ParentIP"
        '
        'TextBox117
        '
        Me.TextBox117.Location = New System.Drawing.Point(465, 76)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(135, 22)
        Me.TextBox117.TabIndex = 7
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Text = "EnEInvoice"
        Me.CheckBox40.UseVisualStyleBackColor = True
        Me.CheckBox40.Location = New System.Drawing.Point(610, 76)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox40.TabIndex = 8
        '
        'TextBox166Label
        '
        TextBox166Label.AutoSize = True
        TextBox166Label.Location = New System.Drawing.Point(10, 107)
        TextBox166Label.Name = "TextBox166Label"
        TextBox166Label.Size = New System.Drawing.Size(150, 15)
        TextBox166Label.Text = "CompanyAddress"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New System.Drawing.Point(165, 104)
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New System.Drawing.Size(135, 22)
        Me.TextBox166.TabIndex = 9
        '
        'Check_EnDisMemberReCheck
        '
        Me.Check_EnDisMemberReCheck.AutoSize = True
        Me.Check_EnDisMemberReCheck.Text = "EnDisMemberReCheck"
        Me.Check_EnDisMemberReCheck.UseVisualStyleBackColor = True
        Me.Check_EnDisMemberReCheck.Location = New System.Drawing.Point(310, 104)
        Me.Check_EnDisMemberReCheck.Name = "Check_EnDisMemberReCheck"
        Me.Check_EnDisMemberReCheck.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnDisMemberReCheck.TabIndex = 10
        '
        'Button28
        '
        Me.Button28.Text = "儲存"
        Me.Button28.UseVisualStyleBackColor = True
        Me.Button28.Location = New System.Drawing.Point(10, 132)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(140, 26)
        Me.Button28.TabIndex = 11
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(TextBox114Label)
        Me.GroupBox12.Controls.Add(Me.TextBox114)
        Me.GroupBox12.Controls.Add(TextBox113Label)
        Me.GroupBox12.Controls.Add(Me.TextBox113)
        Me.GroupBox12.Controls.Add(TextBox110Label)
        Me.GroupBox12.Controls.Add(Me.TextBox110)
        Me.GroupBox12.Controls.Add(TextBox111Label)
        Me.GroupBox12.Controls.Add(Me.TextBox111)
        Me.GroupBox12.Controls.Add(TextBox112Label)
        Me.GroupBox12.Controls.Add(Me.TextBox112)
        Me.GroupBox12.Controls.Add(TextBox115Label)
        Me.GroupBox12.Controls.Add(Me.TextBox115)
        Me.GroupBox12.Controls.Add(TextBox116Label)
        Me.GroupBox12.Controls.Add(Me.TextBox116)
        Me.GroupBox12.Controls.Add(TextBox117Label)
        Me.GroupBox12.Controls.Add(Me.TextBox117)
        Me.GroupBox12.Controls.Add(Me.CheckBox40)
        Me.GroupBox12.Controls.Add(TextBox166Label)
        Me.GroupBox12.Controls.Add(Me.TextBox166)
        Me.GroupBox12.Controls.Add(Me.Check_EnDisMemberReCheck)
        Me.GroupBox12.Controls.Add(Me.Button28)
        Me.GroupBox12.Text = "電子發票相關參數"
        Me.GroupBox12.Location = New System.Drawing.Point(8, 156)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(920, 168)
        Me.GroupBox12.TabIndex = 1
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Text = "EnPlateBlurry"
        Me.CheckBox46.UseVisualStyleBackColor = True
        Me.CheckBox46.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox46.TabIndex = 0
        '
        'CheckBox_EnPlateMemberMode
        '
        Me.CheckBox_EnPlateMemberMode.AutoSize = True
        Me.CheckBox_EnPlateMemberMode.Text = "EnPlateMemberMode"
        Me.CheckBox_EnPlateMemberMode.UseVisualStyleBackColor = True
        Me.CheckBox_EnPlateMemberMode.Location = New System.Drawing.Point(310, 20)
        Me.CheckBox_EnPlateMemberMode.Name = "CheckBox_EnPlateMemberMode"
        Me.CheckBox_EnPlateMemberMode.Size = New System.Drawing.Size(290, 19)
        Me.CheckBox_EnPlateMemberMode.TabIndex = 1
        '
        'Check_PlateMemberNeedAllPass
        '
        Me.Check_PlateMemberNeedAllPass.AutoSize = True
        Me.Check_PlateMemberNeedAllPass.Text = "PlateMemberNeedAllPass"
        Me.Check_PlateMemberNeedAllPass.UseVisualStyleBackColor = True
        Me.Check_PlateMemberNeedAllPass.Location = New System.Drawing.Point(610, 20)
        Me.Check_PlateMemberNeedAllPass.Name = "Check_PlateMemberNeedAllPass"
        Me.Check_PlateMemberNeedAllPass.Size = New System.Drawing.Size(290, 19)
        Me.Check_PlateMemberNeedAllPass.TabIndex = 2
        '
        'Check_EnLimitMemberPlate
        '
        Me.Check_EnLimitMemberPlate.AutoSize = True
        Me.Check_EnLimitMemberPlate.Text = "EnLimitMemberPlate"
        Me.Check_EnLimitMemberPlate.UseVisualStyleBackColor = True
        Me.Check_EnLimitMemberPlate.Location = New System.Drawing.Point(10, 48)
        Me.Check_EnLimitMemberPlate.Name = "Check_EnLimitMemberPlate"
        Me.Check_EnLimitMemberPlate.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnLimitMemberPlate.TabIndex = 3
        '
        'Check_EnAnsyBehindPlate
        '
        Me.Check_EnAnsyBehindPlate.AutoSize = True
        Me.Check_EnAnsyBehindPlate.Text = "EnAnsyBehindPlate"
        Me.Check_EnAnsyBehindPlate.UseVisualStyleBackColor = True
        Me.Check_EnAnsyBehindPlate.Location = New System.Drawing.Point(310, 48)
        Me.Check_EnAnsyBehindPlate.Name = "Check_EnAnsyBehindPlate"
        Me.Check_EnAnsyBehindPlate.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnAnsyBehindPlate.TabIndex = 4
        '
        'Check_EnPlateInOnlyMember
        '
        Me.Check_EnPlateInOnlyMember.AutoSize = True
        Me.Check_EnPlateInOnlyMember.Text = "EnPlateInOnlyMember"
        Me.Check_EnPlateInOnlyMember.UseVisualStyleBackColor = True
        Me.Check_EnPlateInOnlyMember.Location = New System.Drawing.Point(610, 48)
        Me.Check_EnPlateInOnlyMember.Name = "Check_EnPlateInOnlyMember"
        Me.Check_EnPlateInOnlyMember.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnPlateInOnlyMember.TabIndex = 5
        '
        'Check_PlateMemberNeedAllPass_Out
        '
        Me.Check_PlateMemberNeedAllPass_Out.AutoSize = True
        Me.Check_PlateMemberNeedAllPass_Out.Text = "PlateMemberNeedAllPass_Out"
        Me.Check_PlateMemberNeedAllPass_Out.UseVisualStyleBackColor = True
        Me.Check_PlateMemberNeedAllPass_Out.Location = New System.Drawing.Point(10, 76)
        Me.Check_PlateMemberNeedAllPass_Out.Name = "Check_PlateMemberNeedAllPass_Out"
        Me.Check_PlateMemberNeedAllPass_Out.Size = New System.Drawing.Size(290, 19)
        Me.Check_PlateMemberNeedAllPass_Out.TabIndex = 6
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Location = New System.Drawing.Point(310, 79)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(150, 15)
        Me.Label226.Text = "PlateInCount"
        '
        'Combo_PlateInCount
        '
        Me.Combo_PlateInCount.FormattingEnabled = True
        Me.Combo_PlateInCount.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.Combo_PlateInCount.Location = New System.Drawing.Point(465, 76)
        Me.Combo_PlateInCount.Name = "Combo_PlateInCount"
        Me.Combo_PlateInCount.Size = New System.Drawing.Size(135, 22)
        Me.Combo_PlateInCount.TabIndex = 7
        '
        'Button30
        '
        Me.Button30.Text = "儲存"
        Me.Button30.UseVisualStyleBackColor = True
        Me.Button30.Location = New System.Drawing.Point(10, 104)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(140, 26)
        Me.Button30.TabIndex = 8
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.CheckBox46)
        Me.GroupBox25.Controls.Add(Me.CheckBox_EnPlateMemberMode)
        Me.GroupBox25.Controls.Add(Me.Check_PlateMemberNeedAllPass)
        Me.GroupBox25.Controls.Add(Me.Check_EnLimitMemberPlate)
        Me.GroupBox25.Controls.Add(Me.Check_EnAnsyBehindPlate)
        Me.GroupBox25.Controls.Add(Me.Check_EnPlateInOnlyMember)
        Me.GroupBox25.Controls.Add(Me.Check_PlateMemberNeedAllPass_Out)
        Me.GroupBox25.Controls.Add(Me.Label226)
        Me.GroupBox25.Controls.Add(Me.Combo_PlateInCount)
        Me.GroupBox25.Controls.Add(Me.Button30)
        Me.GroupBox25.Text = "車牌辨識相關參數"
        Me.GroupBox25.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(920, 140)
        Me.GroupBox25.TabIndex = 0
        '
        'Text_MC_ServerIPLabel
        '
        Text_MC_ServerIPLabel.AutoSize = True
        Text_MC_ServerIPLabel.Location = New System.Drawing.Point(10, 23)
        Text_MC_ServerIPLabel.Name = "Text_MC_ServerIPLabel"
        Text_MC_ServerIPLabel.Size = New System.Drawing.Size(150, 15)
        Text_MC_ServerIPLabel.Text = "MC_ServerIP"
        '
        'Text_MC_ServerIP
        '
        Me.Text_MC_ServerIP.Location = New System.Drawing.Point(165, 20)
        Me.Text_MC_ServerIP.Name = "Text_MC_ServerIP"
        Me.Text_MC_ServerIP.Size = New System.Drawing.Size(135, 22)
        Me.Text_MC_ServerIP.TabIndex = 0
        '
        'Text_MC_CountLabel
        '
        Text_MC_CountLabel.AutoSize = True
        Text_MC_CountLabel.Location = New System.Drawing.Point(310, 23)
        Text_MC_CountLabel.Name = "Text_MC_CountLabel"
        Text_MC_CountLabel.Size = New System.Drawing.Size(150, 15)
        Text_MC_CountLabel.Text = "MC_Count"
        '
        'Text_MC_Count
        '
        Me.Text_MC_Count.Location = New System.Drawing.Point(465, 20)
        Me.Text_MC_Count.Name = "Text_MC_Count"
        Me.Text_MC_Count.Size = New System.Drawing.Size(135, 22)
        Me.Text_MC_Count.TabIndex = 1
        '
        'Check_MC_32
        '
        Me.Check_MC_32.AutoSize = True
        Me.Check_MC_32.Text = "Check_MC_32"
        Me.Check_MC_32.UseVisualStyleBackColor = True
        Me.Check_MC_32.Location = New System.Drawing.Point(610, 20)
        Me.Check_MC_32.Name = "Check_MC_32"
        Me.Check_MC_32.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_32.TabIndex = 2
        '
        'Check_MC_31
        '
        Me.Check_MC_31.AutoSize = True
        Me.Check_MC_31.Text = "Check_MC_31"
        Me.Check_MC_31.UseVisualStyleBackColor = True
        Me.Check_MC_31.Location = New System.Drawing.Point(10, 48)
        Me.Check_MC_31.Name = "Check_MC_31"
        Me.Check_MC_31.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_31.TabIndex = 3
        '
        'Check_MC_30
        '
        Me.Check_MC_30.AutoSize = True
        Me.Check_MC_30.Text = "Check_MC_30"
        Me.Check_MC_30.UseVisualStyleBackColor = True
        Me.Check_MC_30.Location = New System.Drawing.Point(310, 48)
        Me.Check_MC_30.Name = "Check_MC_30"
        Me.Check_MC_30.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_30.TabIndex = 4
        '
        'Check_MC_29
        '
        Me.Check_MC_29.AutoSize = True
        Me.Check_MC_29.Text = "Check_MC_29"
        Me.Check_MC_29.UseVisualStyleBackColor = True
        Me.Check_MC_29.Location = New System.Drawing.Point(610, 48)
        Me.Check_MC_29.Name = "Check_MC_29"
        Me.Check_MC_29.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_29.TabIndex = 5
        '
        'Check_MC_28
        '
        Me.Check_MC_28.AutoSize = True
        Me.Check_MC_28.Text = "Check_MC_28"
        Me.Check_MC_28.UseVisualStyleBackColor = True
        Me.Check_MC_28.Location = New System.Drawing.Point(10, 76)
        Me.Check_MC_28.Name = "Check_MC_28"
        Me.Check_MC_28.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_28.TabIndex = 6
        '
        'Check_MC_27
        '
        Me.Check_MC_27.AutoSize = True
        Me.Check_MC_27.Text = "Check_MC_27"
        Me.Check_MC_27.UseVisualStyleBackColor = True
        Me.Check_MC_27.Location = New System.Drawing.Point(310, 76)
        Me.Check_MC_27.Name = "Check_MC_27"
        Me.Check_MC_27.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_27.TabIndex = 7
        '
        'Check_MC_26
        '
        Me.Check_MC_26.AutoSize = True
        Me.Check_MC_26.Text = "Check_MC_26"
        Me.Check_MC_26.UseVisualStyleBackColor = True
        Me.Check_MC_26.Location = New System.Drawing.Point(610, 76)
        Me.Check_MC_26.Name = "Check_MC_26"
        Me.Check_MC_26.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_26.TabIndex = 8
        '
        'Check_MC_25
        '
        Me.Check_MC_25.AutoSize = True
        Me.Check_MC_25.Text = "Check_MC_25"
        Me.Check_MC_25.UseVisualStyleBackColor = True
        Me.Check_MC_25.Location = New System.Drawing.Point(10, 104)
        Me.Check_MC_25.Name = "Check_MC_25"
        Me.Check_MC_25.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_25.TabIndex = 9
        '
        'Check_MC_24
        '
        Me.Check_MC_24.AutoSize = True
        Me.Check_MC_24.Text = "Check_MC_24"
        Me.Check_MC_24.UseVisualStyleBackColor = True
        Me.Check_MC_24.Location = New System.Drawing.Point(310, 104)
        Me.Check_MC_24.Name = "Check_MC_24"
        Me.Check_MC_24.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_24.TabIndex = 10
        '
        'Check_MC_23
        '
        Me.Check_MC_23.AutoSize = True
        Me.Check_MC_23.Text = "Check_MC_23"
        Me.Check_MC_23.UseVisualStyleBackColor = True
        Me.Check_MC_23.Location = New System.Drawing.Point(610, 104)
        Me.Check_MC_23.Name = "Check_MC_23"
        Me.Check_MC_23.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_23.TabIndex = 11
        '
        'Check_MC_22
        '
        Me.Check_MC_22.AutoSize = True
        Me.Check_MC_22.Text = "Check_MC_22"
        Me.Check_MC_22.UseVisualStyleBackColor = True
        Me.Check_MC_22.Location = New System.Drawing.Point(10, 132)
        Me.Check_MC_22.Name = "Check_MC_22"
        Me.Check_MC_22.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_22.TabIndex = 12
        '
        'Check_MC_21
        '
        Me.Check_MC_21.AutoSize = True
        Me.Check_MC_21.Text = "Check_MC_21"
        Me.Check_MC_21.UseVisualStyleBackColor = True
        Me.Check_MC_21.Location = New System.Drawing.Point(310, 132)
        Me.Check_MC_21.Name = "Check_MC_21"
        Me.Check_MC_21.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_21.TabIndex = 13
        '
        'Check_MC_20
        '
        Me.Check_MC_20.AutoSize = True
        Me.Check_MC_20.Text = "Check_MC_20"
        Me.Check_MC_20.UseVisualStyleBackColor = True
        Me.Check_MC_20.Location = New System.Drawing.Point(610, 132)
        Me.Check_MC_20.Name = "Check_MC_20"
        Me.Check_MC_20.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_20.TabIndex = 14
        '
        'Check_MC_19
        '
        Me.Check_MC_19.AutoSize = True
        Me.Check_MC_19.Text = "Check_MC_19"
        Me.Check_MC_19.UseVisualStyleBackColor = True
        Me.Check_MC_19.Location = New System.Drawing.Point(10, 160)
        Me.Check_MC_19.Name = "Check_MC_19"
        Me.Check_MC_19.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_19.TabIndex = 15
        '
        'Check_MC_18
        '
        Me.Check_MC_18.AutoSize = True
        Me.Check_MC_18.Text = "Check_MC_18"
        Me.Check_MC_18.UseVisualStyleBackColor = True
        Me.Check_MC_18.Location = New System.Drawing.Point(310, 160)
        Me.Check_MC_18.Name = "Check_MC_18"
        Me.Check_MC_18.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_18.TabIndex = 16
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Text_MC_ServerIPLabel)
        Me.GroupBox26.Controls.Add(Me.Text_MC_ServerIP)
        Me.GroupBox26.Controls.Add(Text_MC_CountLabel)
        Me.GroupBox26.Controls.Add(Me.Text_MC_Count)
        Me.GroupBox26.Controls.Add(Me.Check_MC_32)
        Me.GroupBox26.Controls.Add(Me.Check_MC_31)
        Me.GroupBox26.Controls.Add(Me.Check_MC_30)
        Me.GroupBox26.Controls.Add(Me.Check_MC_29)
        Me.GroupBox26.Controls.Add(Me.Check_MC_28)
        Me.GroupBox26.Controls.Add(Me.Check_MC_27)
        Me.GroupBox26.Controls.Add(Me.Check_MC_26)
        Me.GroupBox26.Controls.Add(Me.Check_MC_25)
        Me.GroupBox26.Controls.Add(Me.Check_MC_24)
        Me.GroupBox26.Controls.Add(Me.Check_MC_23)
        Me.GroupBox26.Controls.Add(Me.Check_MC_22)
        Me.GroupBox26.Controls.Add(Me.Check_MC_21)
        Me.GroupBox26.Controls.Add(Me.Check_MC_20)
        Me.GroupBox26.Controls.Add(Me.Check_MC_19)
        Me.GroupBox26.Controls.Add(Me.Check_MC_18)
        Me.GroupBox26.Text = "限制機構相關參數"
        Me.GroupBox26.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(920, 194)
        Me.GroupBox26.TabIndex = 0
        '
        'Check_MC_17
        '
        Me.Check_MC_17.AutoSize = True
        Me.Check_MC_17.Text = "Check_MC_17"
        Me.Check_MC_17.UseVisualStyleBackColor = True
        Me.Check_MC_17.Location = New System.Drawing.Point(10, 20)
        Me.Check_MC_17.Name = "Check_MC_17"
        Me.Check_MC_17.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_17.TabIndex = 0
        '
        'Check_MC_16
        '
        Me.Check_MC_16.AutoSize = True
        Me.Check_MC_16.Text = "Check_MC_16"
        Me.Check_MC_16.UseVisualStyleBackColor = True
        Me.Check_MC_16.Location = New System.Drawing.Point(310, 20)
        Me.Check_MC_16.Name = "Check_MC_16"
        Me.Check_MC_16.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_16.TabIndex = 1
        '
        'Check_MC_15
        '
        Me.Check_MC_15.AutoSize = True
        Me.Check_MC_15.Text = "Check_MC_15"
        Me.Check_MC_15.UseVisualStyleBackColor = True
        Me.Check_MC_15.Location = New System.Drawing.Point(610, 20)
        Me.Check_MC_15.Name = "Check_MC_15"
        Me.Check_MC_15.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_15.TabIndex = 2
        '
        'Check_MC_14
        '
        Me.Check_MC_14.AutoSize = True
        Me.Check_MC_14.Text = "Check_MC_14"
        Me.Check_MC_14.UseVisualStyleBackColor = True
        Me.Check_MC_14.Location = New System.Drawing.Point(10, 48)
        Me.Check_MC_14.Name = "Check_MC_14"
        Me.Check_MC_14.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_14.TabIndex = 3
        '
        'Check_MC_13
        '
        Me.Check_MC_13.AutoSize = True
        Me.Check_MC_13.Text = "Check_MC_13"
        Me.Check_MC_13.UseVisualStyleBackColor = True
        Me.Check_MC_13.Location = New System.Drawing.Point(310, 48)
        Me.Check_MC_13.Name = "Check_MC_13"
        Me.Check_MC_13.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_13.TabIndex = 4
        '
        'Check_MC_12
        '
        Me.Check_MC_12.AutoSize = True
        Me.Check_MC_12.Text = "Check_MC_12"
        Me.Check_MC_12.UseVisualStyleBackColor = True
        Me.Check_MC_12.Location = New System.Drawing.Point(610, 48)
        Me.Check_MC_12.Name = "Check_MC_12"
        Me.Check_MC_12.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_12.TabIndex = 5
        '
        'Check_MC_11
        '
        Me.Check_MC_11.AutoSize = True
        Me.Check_MC_11.Text = "Check_MC_11"
        Me.Check_MC_11.UseVisualStyleBackColor = True
        Me.Check_MC_11.Location = New System.Drawing.Point(10, 76)
        Me.Check_MC_11.Name = "Check_MC_11"
        Me.Check_MC_11.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_11.TabIndex = 6
        '
        'Check_MC_10
        '
        Me.Check_MC_10.AutoSize = True
        Me.Check_MC_10.Text = "Check_MC_10"
        Me.Check_MC_10.UseVisualStyleBackColor = True
        Me.Check_MC_10.Location = New System.Drawing.Point(310, 76)
        Me.Check_MC_10.Name = "Check_MC_10"
        Me.Check_MC_10.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_10.TabIndex = 7
        '
        'Check_MC_09
        '
        Me.Check_MC_09.AutoSize = True
        Me.Check_MC_09.Text = "Check_MC_09"
        Me.Check_MC_09.UseVisualStyleBackColor = True
        Me.Check_MC_09.Location = New System.Drawing.Point(610, 76)
        Me.Check_MC_09.Name = "Check_MC_09"
        Me.Check_MC_09.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_09.TabIndex = 8
        '
        'Check_MC_08
        '
        Me.Check_MC_08.AutoSize = True
        Me.Check_MC_08.Text = "Check_MC_08"
        Me.Check_MC_08.UseVisualStyleBackColor = True
        Me.Check_MC_08.Location = New System.Drawing.Point(10, 104)
        Me.Check_MC_08.Name = "Check_MC_08"
        Me.Check_MC_08.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_08.TabIndex = 9
        '
        'Check_MC_07
        '
        Me.Check_MC_07.AutoSize = True
        Me.Check_MC_07.Text = "Check_MC_07"
        Me.Check_MC_07.UseVisualStyleBackColor = True
        Me.Check_MC_07.Location = New System.Drawing.Point(310, 104)
        Me.Check_MC_07.Name = "Check_MC_07"
        Me.Check_MC_07.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_07.TabIndex = 10
        '
        'Check_MC_06
        '
        Me.Check_MC_06.AutoSize = True
        Me.Check_MC_06.Text = "Check_MC_06"
        Me.Check_MC_06.UseVisualStyleBackColor = True
        Me.Check_MC_06.Location = New System.Drawing.Point(610, 104)
        Me.Check_MC_06.Name = "Check_MC_06"
        Me.Check_MC_06.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_06.TabIndex = 11
        '
        'Check_MC_05
        '
        Me.Check_MC_05.AutoSize = True
        Me.Check_MC_05.Text = "Check_MC_05"
        Me.Check_MC_05.UseVisualStyleBackColor = True
        Me.Check_MC_05.Location = New System.Drawing.Point(10, 132)
        Me.Check_MC_05.Name = "Check_MC_05"
        Me.Check_MC_05.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_05.TabIndex = 12
        '
        'Check_MC_04
        '
        Me.Check_MC_04.AutoSize = True
        Me.Check_MC_04.Text = "Check_MC_04"
        Me.Check_MC_04.UseVisualStyleBackColor = True
        Me.Check_MC_04.Location = New System.Drawing.Point(310, 132)
        Me.Check_MC_04.Name = "Check_MC_04"
        Me.Check_MC_04.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_04.TabIndex = 13
        '
        'Check_MC_03
        '
        Me.Check_MC_03.AutoSize = True
        Me.Check_MC_03.Text = "Check_MC_03"
        Me.Check_MC_03.UseVisualStyleBackColor = True
        Me.Check_MC_03.Location = New System.Drawing.Point(610, 132)
        Me.Check_MC_03.Name = "Check_MC_03"
        Me.Check_MC_03.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_03.TabIndex = 14
        '
        'Check_MC_02
        '
        Me.Check_MC_02.AutoSize = True
        Me.Check_MC_02.Text = "Check_MC_02"
        Me.Check_MC_02.UseVisualStyleBackColor = True
        Me.Check_MC_02.Location = New System.Drawing.Point(10, 160)
        Me.Check_MC_02.Name = "Check_MC_02"
        Me.Check_MC_02.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_02.TabIndex = 15
        '
        'Check_MC_01
        '
        Me.Check_MC_01.AutoSize = True
        Me.Check_MC_01.Text = "Check_MC_01"
        Me.Check_MC_01.UseVisualStyleBackColor = True
        Me.Check_MC_01.Location = New System.Drawing.Point(310, 160)
        Me.Check_MC_01.Name = "Check_MC_01"
        Me.Check_MC_01.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_01.TabIndex = 16
        '
        'Check_EnMCWarning
        '
        Me.Check_EnMCWarning.AutoSize = True
        Me.Check_EnMCWarning.Text = "EnMCWarning"
        Me.Check_EnMCWarning.UseVisualStyleBackColor = True
        Me.Check_EnMCWarning.Location = New System.Drawing.Point(610, 160)
        Me.Check_EnMCWarning.Name = "Check_EnMCWarning"
        Me.Check_EnMCWarning.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnMCWarning.TabIndex = 17
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Check_MC_17)
        Me.GroupBox27.Controls.Add(Me.Check_MC_16)
        Me.GroupBox27.Controls.Add(Me.Check_MC_15)
        Me.GroupBox27.Controls.Add(Me.Check_MC_14)
        Me.GroupBox27.Controls.Add(Me.Check_MC_13)
        Me.GroupBox27.Controls.Add(Me.Check_MC_12)
        Me.GroupBox27.Controls.Add(Me.Check_MC_11)
        Me.GroupBox27.Controls.Add(Me.Check_MC_10)
        Me.GroupBox27.Controls.Add(Me.Check_MC_09)
        Me.GroupBox27.Controls.Add(Me.Check_MC_08)
        Me.GroupBox27.Controls.Add(Me.Check_MC_07)
        Me.GroupBox27.Controls.Add(Me.Check_MC_06)
        Me.GroupBox27.Controls.Add(Me.Check_MC_05)
        Me.GroupBox27.Controls.Add(Me.Check_MC_04)
        Me.GroupBox27.Controls.Add(Me.Check_MC_03)
        Me.GroupBox27.Controls.Add(Me.Check_MC_02)
        Me.GroupBox27.Controls.Add(Me.Check_MC_01)
        Me.GroupBox27.Controls.Add(Me.Check_EnMCWarning)
        Me.GroupBox27.Text = "限制機構相關參數"
        Me.GroupBox27.Location = New System.Drawing.Point(8, 210)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(920, 194)
        Me.GroupBox27.TabIndex = 1
        '
        'Check_MC_64
        '
        Me.Check_MC_64.AutoSize = True
        Me.Check_MC_64.Text = "Check_MC_64"
        Me.Check_MC_64.UseVisualStyleBackColor = True
        Me.Check_MC_64.Location = New System.Drawing.Point(10, 20)
        Me.Check_MC_64.Name = "Check_MC_64"
        Me.Check_MC_64.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_64.TabIndex = 0
        '
        'Check_MC_63
        '
        Me.Check_MC_63.AutoSize = True
        Me.Check_MC_63.Text = "Check_MC_63"
        Me.Check_MC_63.UseVisualStyleBackColor = True
        Me.Check_MC_63.Location = New System.Drawing.Point(310, 20)
        Me.Check_MC_63.Name = "Check_MC_63"
        Me.Check_MC_63.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_63.TabIndex = 1
        '
        'Check_MC_62
        '
        Me.Check_MC_62.AutoSize = True
        Me.Check_MC_62.Text = "Check_MC_62"
        Me.Check_MC_62.UseVisualStyleBackColor = True
        Me.Check_MC_62.Location = New System.Drawing.Point(610, 20)
        Me.Check_MC_62.Name = "Check_MC_62"
        Me.Check_MC_62.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_62.TabIndex = 2
        '
        'Check_MC_61
        '
        Me.Check_MC_61.AutoSize = True
        Me.Check_MC_61.Text = "Check_MC_61"
        Me.Check_MC_61.UseVisualStyleBackColor = True
        Me.Check_MC_61.Location = New System.Drawing.Point(10, 48)
        Me.Check_MC_61.Name = "Check_MC_61"
        Me.Check_MC_61.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_61.TabIndex = 3
        '
        'Check_MC_60
        '
        Me.Check_MC_60.AutoSize = True
        Me.Check_MC_60.Text = "Check_MC_60"
        Me.Check_MC_60.UseVisualStyleBackColor = True
        Me.Check_MC_60.Location = New System.Drawing.Point(310, 48)
        Me.Check_MC_60.Name = "Check_MC_60"
        Me.Check_MC_60.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_60.TabIndex = 4
        '
        'Check_MC_59
        '
        Me.Check_MC_59.AutoSize = True
        Me.Check_MC_59.Text = "Check_MC_59"
        Me.Check_MC_59.UseVisualStyleBackColor = True
        Me.Check_MC_59.Location = New System.Drawing.Point(610, 48)
        Me.Check_MC_59.Name = "Check_MC_59"
        Me.Check_MC_59.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_59.TabIndex = 5
        '
        'Check_MC_58
        '
        Me.Check_MC_58.AutoSize = True
        Me.Check_MC_58.Text = "Check_MC_58"
        Me.Check_MC_58.UseVisualStyleBackColor = True
        Me.Check_MC_58.Location = New System.Drawing.Point(10, 76)
        Me.Check_MC_58.Name = "Check_MC_58"
        Me.Check_MC_58.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_58.TabIndex = 6
        '
        'Check_MC_57
        '
        Me.Check_MC_57.AutoSize = True
        Me.Check_MC_57.Text = "Check_MC_57"
        Me.Check_MC_57.UseVisualStyleBackColor = True
        Me.Check_MC_57.Location = New System.Drawing.Point(310, 76)
        Me.Check_MC_57.Name = "Check_MC_57"
        Me.Check_MC_57.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_57.TabIndex = 7
        '
        'Check_MC_56
        '
        Me.Check_MC_56.AutoSize = True
        Me.Check_MC_56.Text = "Check_MC_56"
        Me.Check_MC_56.UseVisualStyleBackColor = True
        Me.Check_MC_56.Location = New System.Drawing.Point(610, 76)
        Me.Check_MC_56.Name = "Check_MC_56"
        Me.Check_MC_56.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_56.TabIndex = 8
        '
        'Check_MC_55
        '
        Me.Check_MC_55.AutoSize = True
        Me.Check_MC_55.Text = "Check_MC_55"
        Me.Check_MC_55.UseVisualStyleBackColor = True
        Me.Check_MC_55.Location = New System.Drawing.Point(10, 104)
        Me.Check_MC_55.Name = "Check_MC_55"
        Me.Check_MC_55.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_55.TabIndex = 9
        '
        'Check_MC_54
        '
        Me.Check_MC_54.AutoSize = True
        Me.Check_MC_54.Text = "Check_MC_54"
        Me.Check_MC_54.UseVisualStyleBackColor = True
        Me.Check_MC_54.Location = New System.Drawing.Point(310, 104)
        Me.Check_MC_54.Name = "Check_MC_54"
        Me.Check_MC_54.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_54.TabIndex = 10
        '
        'Check_MC_53
        '
        Me.Check_MC_53.AutoSize = True
        Me.Check_MC_53.Text = "Check_MC_53"
        Me.Check_MC_53.UseVisualStyleBackColor = True
        Me.Check_MC_53.Location = New System.Drawing.Point(610, 104)
        Me.Check_MC_53.Name = "Check_MC_53"
        Me.Check_MC_53.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_53.TabIndex = 11
        '
        'Check_MC_52
        '
        Me.Check_MC_52.AutoSize = True
        Me.Check_MC_52.Text = "Check_MC_52"
        Me.Check_MC_52.UseVisualStyleBackColor = True
        Me.Check_MC_52.Location = New System.Drawing.Point(10, 132)
        Me.Check_MC_52.Name = "Check_MC_52"
        Me.Check_MC_52.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_52.TabIndex = 12
        '
        'Check_MC_51
        '
        Me.Check_MC_51.AutoSize = True
        Me.Check_MC_51.Text = "Check_MC_51"
        Me.Check_MC_51.UseVisualStyleBackColor = True
        Me.Check_MC_51.Location = New System.Drawing.Point(310, 132)
        Me.Check_MC_51.Name = "Check_MC_51"
        Me.Check_MC_51.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_51.TabIndex = 13
        '
        'Check_MC_50
        '
        Me.Check_MC_50.AutoSize = True
        Me.Check_MC_50.Text = "Check_MC_50"
        Me.Check_MC_50.UseVisualStyleBackColor = True
        Me.Check_MC_50.Location = New System.Drawing.Point(610, 132)
        Me.Check_MC_50.Name = "Check_MC_50"
        Me.Check_MC_50.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_50.TabIndex = 14
        '
        'Check_MC_49
        '
        Me.Check_MC_49.AutoSize = True
        Me.Check_MC_49.Text = "Check_MC_49"
        Me.Check_MC_49.UseVisualStyleBackColor = True
        Me.Check_MC_49.Location = New System.Drawing.Point(10, 160)
        Me.Check_MC_49.Name = "Check_MC_49"
        Me.Check_MC_49.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_49.TabIndex = 15
        '
        'Check_MC_48
        '
        Me.Check_MC_48.AutoSize = True
        Me.Check_MC_48.Text = "Check_MC_48"
        Me.Check_MC_48.UseVisualStyleBackColor = True
        Me.Check_MC_48.Location = New System.Drawing.Point(310, 160)
        Me.Check_MC_48.Name = "Check_MC_48"
        Me.Check_MC_48.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_48.TabIndex = 16
        '
        'Check_MC_47
        '
        Me.Check_MC_47.AutoSize = True
        Me.Check_MC_47.Text = "Check_MC_47"
        Me.Check_MC_47.UseVisualStyleBackColor = True
        Me.Check_MC_47.Location = New System.Drawing.Point(610, 160)
        Me.Check_MC_47.Name = "Check_MC_47"
        Me.Check_MC_47.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_47.TabIndex = 17
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Check_MC_64)
        Me.GroupBox29.Controls.Add(Me.Check_MC_63)
        Me.GroupBox29.Controls.Add(Me.Check_MC_62)
        Me.GroupBox29.Controls.Add(Me.Check_MC_61)
        Me.GroupBox29.Controls.Add(Me.Check_MC_60)
        Me.GroupBox29.Controls.Add(Me.Check_MC_59)
        Me.GroupBox29.Controls.Add(Me.Check_MC_58)
        Me.GroupBox29.Controls.Add(Me.Check_MC_57)
        Me.GroupBox29.Controls.Add(Me.Check_MC_56)
        Me.GroupBox29.Controls.Add(Me.Check_MC_55)
        Me.GroupBox29.Controls.Add(Me.Check_MC_54)
        Me.GroupBox29.Controls.Add(Me.Check_MC_53)
        Me.GroupBox29.Controls.Add(Me.Check_MC_52)
        Me.GroupBox29.Controls.Add(Me.Check_MC_51)
        Me.GroupBox29.Controls.Add(Me.Check_MC_50)
        Me.GroupBox29.Controls.Add(Me.Check_MC_49)
        Me.GroupBox29.Controls.Add(Me.Check_MC_48)
        Me.GroupBox29.Controls.Add(Me.Check_MC_47)
        Me.GroupBox29.Text = "限制機構相關參數"
        Me.GroupBox29.Location = New System.Drawing.Point(8, 412)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(920, 194)
        Me.GroupBox29.TabIndex = 2
        '
        'Check_MC_46
        '
        Me.Check_MC_46.AutoSize = True
        Me.Check_MC_46.Text = "Check_MC_46"
        Me.Check_MC_46.UseVisualStyleBackColor = True
        Me.Check_MC_46.Location = New System.Drawing.Point(10, 20)
        Me.Check_MC_46.Name = "Check_MC_46"
        Me.Check_MC_46.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_46.TabIndex = 0
        '
        'Check_MC_45
        '
        Me.Check_MC_45.AutoSize = True
        Me.Check_MC_45.Text = "Check_MC_45"
        Me.Check_MC_45.UseVisualStyleBackColor = True
        Me.Check_MC_45.Location = New System.Drawing.Point(310, 20)
        Me.Check_MC_45.Name = "Check_MC_45"
        Me.Check_MC_45.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_45.TabIndex = 1
        '
        'Check_MC_44
        '
        Me.Check_MC_44.AutoSize = True
        Me.Check_MC_44.Text = "Check_MC_44"
        Me.Check_MC_44.UseVisualStyleBackColor = True
        Me.Check_MC_44.Location = New System.Drawing.Point(610, 20)
        Me.Check_MC_44.Name = "Check_MC_44"
        Me.Check_MC_44.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_44.TabIndex = 2
        '
        'Check_MC_43
        '
        Me.Check_MC_43.AutoSize = True
        Me.Check_MC_43.Text = "Check_MC_43"
        Me.Check_MC_43.UseVisualStyleBackColor = True
        Me.Check_MC_43.Location = New System.Drawing.Point(10, 48)
        Me.Check_MC_43.Name = "Check_MC_43"
        Me.Check_MC_43.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_43.TabIndex = 3
        '
        'Check_MC_42
        '
        Me.Check_MC_42.AutoSize = True
        Me.Check_MC_42.Text = "Check_MC_42"
        Me.Check_MC_42.UseVisualStyleBackColor = True
        Me.Check_MC_42.Location = New System.Drawing.Point(310, 48)
        Me.Check_MC_42.Name = "Check_MC_42"
        Me.Check_MC_42.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_42.TabIndex = 4
        '
        'Check_MC_41
        '
        Me.Check_MC_41.AutoSize = True
        Me.Check_MC_41.Text = "Check_MC_41"
        Me.Check_MC_41.UseVisualStyleBackColor = True
        Me.Check_MC_41.Location = New System.Drawing.Point(610, 48)
        Me.Check_MC_41.Name = "Check_MC_41"
        Me.Check_MC_41.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_41.TabIndex = 5
        '
        'Check_MC_40
        '
        Me.Check_MC_40.AutoSize = True
        Me.Check_MC_40.Text = "Check_MC_40"
        Me.Check_MC_40.UseVisualStyleBackColor = True
        Me.Check_MC_40.Location = New System.Drawing.Point(10, 76)
        Me.Check_MC_40.Name = "Check_MC_40"
        Me.Check_MC_40.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_40.TabIndex = 6
        '
        'Check_MC_39
        '
        Me.Check_MC_39.AutoSize = True
        Me.Check_MC_39.Text = "Check_MC_39"
        Me.Check_MC_39.UseVisualStyleBackColor = True
        Me.Check_MC_39.Location = New System.Drawing.Point(310, 76)
        Me.Check_MC_39.Name = "Check_MC_39"
        Me.Check_MC_39.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_39.TabIndex = 7
        '
        'Check_MC_38
        '
        Me.Check_MC_38.AutoSize = True
        Me.Check_MC_38.Text = "Check_MC_38"
        Me.Check_MC_38.UseVisualStyleBackColor = True
        Me.Check_MC_38.Location = New System.Drawing.Point(610, 76)
        Me.Check_MC_38.Name = "Check_MC_38"
        Me.Check_MC_38.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_38.TabIndex = 8
        '
        'Check_MC_37
        '
        Me.Check_MC_37.AutoSize = True
        Me.Check_MC_37.Text = "Check_MC_37"
        Me.Check_MC_37.UseVisualStyleBackColor = True
        Me.Check_MC_37.Location = New System.Drawing.Point(10, 104)
        Me.Check_MC_37.Name = "Check_MC_37"
        Me.Check_MC_37.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_37.TabIndex = 9
        '
        'Check_MC_36
        '
        Me.Check_MC_36.AutoSize = True
        Me.Check_MC_36.Text = "Check_MC_36"
        Me.Check_MC_36.UseVisualStyleBackColor = True
        Me.Check_MC_36.Location = New System.Drawing.Point(310, 104)
        Me.Check_MC_36.Name = "Check_MC_36"
        Me.Check_MC_36.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_36.TabIndex = 10
        '
        'Check_MC_35
        '
        Me.Check_MC_35.AutoSize = True
        Me.Check_MC_35.Text = "Check_MC_35"
        Me.Check_MC_35.UseVisualStyleBackColor = True
        Me.Check_MC_35.Location = New System.Drawing.Point(610, 104)
        Me.Check_MC_35.Name = "Check_MC_35"
        Me.Check_MC_35.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_35.TabIndex = 11
        '
        'Check_MC_34
        '
        Me.Check_MC_34.AutoSize = True
        Me.Check_MC_34.Text = "Check_MC_34"
        Me.Check_MC_34.UseVisualStyleBackColor = True
        Me.Check_MC_34.Location = New System.Drawing.Point(10, 132)
        Me.Check_MC_34.Name = "Check_MC_34"
        Me.Check_MC_34.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_34.TabIndex = 12
        '
        'Check_MC_33
        '
        Me.Check_MC_33.AutoSize = True
        Me.Check_MC_33.Text = "Check_MC_33"
        Me.Check_MC_33.UseVisualStyleBackColor = True
        Me.Check_MC_33.Location = New System.Drawing.Point(310, 132)
        Me.Check_MC_33.Name = "Check_MC_33"
        Me.Check_MC_33.Size = New System.Drawing.Size(290, 19)
        Me.Check_MC_33.TabIndex = 13
        '
        'Text_LedStrComLabel
        '
        Text_LedStrComLabel.AutoSize = True
        Text_LedStrComLabel.Location = New System.Drawing.Point(610, 135)
        Text_LedStrComLabel.Name = "Text_LedStrComLabel"
        Text_LedStrComLabel.Size = New System.Drawing.Size(150, 15)
        Text_LedStrComLabel.Text = "LedStrCom"
        '
        'Text_LedStrCom
        '
        Me.Text_LedStrCom.Location = New System.Drawing.Point(765, 132)
        Me.Text_LedStrCom.Name = "Text_LedStrCom"
        Me.Text_LedStrCom.Size = New System.Drawing.Size(135, 22)
        Me.Text_LedStrCom.TabIndex = 14
        '
        'Check_En_Show_OBO_Car_Space
        '
        Me.Check_En_Show_OBO_Car_Space.AutoSize = True
        Me.Check_En_Show_OBO_Car_Space.Text = "En_Show_OBO_Car_Space"
        Me.Check_En_Show_OBO_Car_Space.UseVisualStyleBackColor = True
        Me.Check_En_Show_OBO_Car_Space.Location = New System.Drawing.Point(10, 160)
        Me.Check_En_Show_OBO_Car_Space.Name = "Check_En_Show_OBO_Car_Space"
        Me.Check_En_Show_OBO_Car_Space.Size = New System.Drawing.Size(290, 19)
        Me.Check_En_Show_OBO_Car_Space.TabIndex = 15
        '
        'Check_EnShowNormalCarSpace
        '
        Me.Check_EnShowNormalCarSpace.AutoSize = True
        Me.Check_EnShowNormalCarSpace.Text = "EnShowNormalCarSpace"
        Me.Check_EnShowNormalCarSpace.UseVisualStyleBackColor = True
        Me.Check_EnShowNormalCarSpace.Location = New System.Drawing.Point(310, 160)
        Me.Check_EnShowNormalCarSpace.Name = "Check_EnShowNormalCarSpace"
        Me.Check_EnShowNormalCarSpace.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnShowNormalCarSpace.TabIndex = 16
        '
        'Text_CMC_Out_MinTimeLabel
        '
        Text_CMC_Out_MinTimeLabel.AutoSize = True
        Text_CMC_Out_MinTimeLabel.Location = New System.Drawing.Point(610, 163)
        Text_CMC_Out_MinTimeLabel.Name = "Text_CMC_Out_MinTimeLabel"
        Text_CMC_Out_MinTimeLabel.Size = New System.Drawing.Size(150, 15)
        Text_CMC_Out_MinTimeLabel.Text = "CMC_Out_MinTime"
        '
        'Text_CMC_Out_MinTime
        '
        Me.Text_CMC_Out_MinTime.Location = New System.Drawing.Point(765, 160)
        Me.Text_CMC_Out_MinTime.Name = "Text_CMC_Out_MinTime"
        Me.Text_CMC_Out_MinTime.Size = New System.Drawing.Size(135, 22)
        Me.Text_CMC_Out_MinTime.TabIndex = 17
        '
        'Button31
        '
        Me.Button31.Text = "儲存"
        Me.Button31.UseVisualStyleBackColor = True
        Me.Button31.Location = New System.Drawing.Point(10, 188)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(140, 26)
        Me.Button31.TabIndex = 18
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Check_MC_46)
        Me.GroupBox28.Controls.Add(Me.Check_MC_45)
        Me.GroupBox28.Controls.Add(Me.Check_MC_44)
        Me.GroupBox28.Controls.Add(Me.Check_MC_43)
        Me.GroupBox28.Controls.Add(Me.Check_MC_42)
        Me.GroupBox28.Controls.Add(Me.Check_MC_41)
        Me.GroupBox28.Controls.Add(Me.Check_MC_40)
        Me.GroupBox28.Controls.Add(Me.Check_MC_39)
        Me.GroupBox28.Controls.Add(Me.Check_MC_38)
        Me.GroupBox28.Controls.Add(Me.Check_MC_37)
        Me.GroupBox28.Controls.Add(Me.Check_MC_36)
        Me.GroupBox28.Controls.Add(Me.Check_MC_35)
        Me.GroupBox28.Controls.Add(Me.Check_MC_34)
        Me.GroupBox28.Controls.Add(Me.Check_MC_33)
        Me.GroupBox28.Controls.Add(Text_LedStrComLabel)
        Me.GroupBox28.Controls.Add(Me.Text_LedStrCom)
        Me.GroupBox28.Controls.Add(Me.Check_En_Show_OBO_Car_Space)
        Me.GroupBox28.Controls.Add(Me.Check_EnShowNormalCarSpace)
        Me.GroupBox28.Controls.Add(Text_CMC_Out_MinTimeLabel)
        Me.GroupBox28.Controls.Add(Me.Text_CMC_Out_MinTime)
        Me.GroupBox28.Controls.Add(Me.Button31)
        Me.GroupBox28.Text = "限制機構相關參數"
        Me.GroupBox28.Location = New System.Drawing.Point(8, 614)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(920, 224)
        Me.GroupBox28.TabIndex = 3
        '
        'TextBox161Label
        '
        TextBox161Label.AutoSize = True
        TextBox161Label.Location = New System.Drawing.Point(10, 23)
        TextBox161Label.Name = "TextBox161Label"
        TextBox161Label.Size = New System.Drawing.Size(150, 15)
        TextBox161Label.Text = "Second_InvoiceCount4"
        '
        'TextBox161
        '
        Me.TextBox161.Location = New System.Drawing.Point(165, 20)
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New System.Drawing.Size(135, 22)
        Me.TextBox161.TabIndex = 0
        '
        'TextBox162Label
        '
        TextBox162Label.AutoSize = True
        TextBox162Label.Location = New System.Drawing.Point(310, 23)
        TextBox162Label.Name = "TextBox162Label"
        TextBox162Label.Size = New System.Drawing.Size(150, 15)
        TextBox162Label.Text = "Second_InvoiceNum4"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New System.Drawing.Point(465, 20)
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New System.Drawing.Size(135, 22)
        Me.TextBox162.TabIndex = 1
        '
        'TextBox159Label
        '
        TextBox159Label.AutoSize = True
        TextBox159Label.Location = New System.Drawing.Point(610, 23)
        TextBox159Label.Name = "TextBox159Label"
        TextBox159Label.Size = New System.Drawing.Size(150, 15)
        TextBox159Label.Text = "Second_InvoiceCount3"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New System.Drawing.Point(765, 20)
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New System.Drawing.Size(135, 22)
        Me.TextBox159.TabIndex = 2
        '
        'TextBox160Label
        '
        TextBox160Label.AutoSize = True
        TextBox160Label.Location = New System.Drawing.Point(10, 51)
        TextBox160Label.Name = "TextBox160Label"
        TextBox160Label.Size = New System.Drawing.Size(150, 15)
        TextBox160Label.Text = "Second_InvoiceNum3"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New System.Drawing.Point(165, 48)
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New System.Drawing.Size(135, 22)
        Me.TextBox160.TabIndex = 3
        '
        'TextBox157Label
        '
        TextBox157Label.AutoSize = True
        TextBox157Label.Location = New System.Drawing.Point(310, 51)
        TextBox157Label.Name = "TextBox157Label"
        TextBox157Label.Size = New System.Drawing.Size(150, 15)
        TextBox157Label.Text = "Second_InvoiceCount2"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New System.Drawing.Point(465, 48)
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New System.Drawing.Size(135, 22)
        Me.TextBox157.TabIndex = 4
        '
        'TextBox158Label
        '
        TextBox158Label.AutoSize = True
        TextBox158Label.Location = New System.Drawing.Point(610, 51)
        TextBox158Label.Name = "TextBox158Label"
        TextBox158Label.Size = New System.Drawing.Size(150, 15)
        TextBox158Label.Text = "Second_InvoiceNum2"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New System.Drawing.Point(765, 48)
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New System.Drawing.Size(135, 22)
        Me.TextBox158.TabIndex = 5
        '
        'TextBox155Label
        '
        TextBox155Label.AutoSize = True
        TextBox155Label.Location = New System.Drawing.Point(10, 79)
        TextBox155Label.Name = "TextBox155Label"
        TextBox155Label.Size = New System.Drawing.Size(150, 15)
        TextBox155Label.Text = "Second_InvoiceCount1"
        '
        'TextBox155
        '
        Me.TextBox155.Location = New System.Drawing.Point(165, 76)
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New System.Drawing.Size(135, 22)
        Me.TextBox155.TabIndex = 6
        '
        'TextBox156Label
        '
        TextBox156Label.AutoSize = True
        TextBox156Label.Location = New System.Drawing.Point(310, 79)
        TextBox156Label.Name = "TextBox156Label"
        TextBox156Label.Size = New System.Drawing.Size(150, 15)
        TextBox156Label.Text = "Second_InvoiceNum1"
        '
        'TextBox156
        '
        Me.TextBox156.Location = New System.Drawing.Point(465, 76)
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New System.Drawing.Size(135, 22)
        Me.TextBox156.TabIndex = 7
        '
        'Button35
        '
        Me.Button35.Tag = "4"
        Me.Button35.Text = "第二發票號碼4 儲存"
        Me.Button35.UseVisualStyleBackColor = True
        Me.Button35.Location = New System.Drawing.Point(10, 104)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(140, 26)
        Me.Button35.TabIndex = 8
        '
        'Button34
        '
        Me.Button34.Tag = "3"
        Me.Button34.Text = "第二發票號碼3 儲存"
        Me.Button34.UseVisualStyleBackColor = True
        Me.Button34.Location = New System.Drawing.Point(160, 104)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(140, 26)
        Me.Button34.TabIndex = 9
        '
        'Button33
        '
        Me.Button33.Tag = "2"
        Me.Button33.Text = "第二發票號碼2 儲存"
        Me.Button33.UseVisualStyleBackColor = True
        Me.Button33.Location = New System.Drawing.Point(310, 104)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(140, 26)
        Me.Button33.TabIndex = 10
        '
        'Button32
        '
        Me.Button32.Tag = "1"
        Me.Button32.Text = "第二發票號碼1 儲存"
        Me.Button32.UseVisualStyleBackColor = True
        Me.Button32.Location = New System.Drawing.Point(460, 104)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(140, 26)
        Me.Button32.TabIndex = 11
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(TextBox161Label)
        Me.GroupBox31.Controls.Add(Me.TextBox161)
        Me.GroupBox31.Controls.Add(TextBox162Label)
        Me.GroupBox31.Controls.Add(Me.TextBox162)
        Me.GroupBox31.Controls.Add(TextBox159Label)
        Me.GroupBox31.Controls.Add(Me.TextBox159)
        Me.GroupBox31.Controls.Add(TextBox160Label)
        Me.GroupBox31.Controls.Add(Me.TextBox160)
        Me.GroupBox31.Controls.Add(TextBox157Label)
        Me.GroupBox31.Controls.Add(Me.TextBox157)
        Me.GroupBox31.Controls.Add(TextBox158Label)
        Me.GroupBox31.Controls.Add(Me.TextBox158)
        Me.GroupBox31.Controls.Add(TextBox155Label)
        Me.GroupBox31.Controls.Add(Me.TextBox155)
        Me.GroupBox31.Controls.Add(TextBox156Label)
        Me.GroupBox31.Controls.Add(Me.TextBox156)
        Me.GroupBox31.Controls.Add(Me.Button35)
        Me.GroupBox31.Controls.Add(Me.Button34)
        Me.GroupBox31.Controls.Add(Me.Button33)
        Me.GroupBox31.Controls.Add(Me.Button32)
        Me.GroupBox31.Text = "第二發票號碼"
        Me.GroupBox31.Location = New System.Drawing.Point(8, 846)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(920, 140)
        Me.GroupBox31.TabIndex = 4
        '
        'Text_EDisCount_MaxLabel
        '
        Text_EDisCount_MaxLabel.AutoSize = True
        Text_EDisCount_MaxLabel.Location = New System.Drawing.Point(10, 23)
        Text_EDisCount_MaxLabel.Name = "Text_EDisCount_MaxLabel"
        Text_EDisCount_MaxLabel.Size = New System.Drawing.Size(150, 15)
        Text_EDisCount_MaxLabel.Text = "EDisCount_Max_Unit"
        '
        'Text_EDisCount_Max
        '
        Me.Text_EDisCount_Max.Location = New System.Drawing.Point(165, 20)
        Me.Text_EDisCount_Max.Name = "Text_EDisCount_Max"
        Me.Text_EDisCount_Max.Size = New System.Drawing.Size(135, 22)
        Me.Text_EDisCount_Max.TabIndex = 0
        '
        'Text_EDisCount_TimeLabel
        '
        Text_EDisCount_TimeLabel.AutoSize = True
        Text_EDisCount_TimeLabel.Location = New System.Drawing.Point(310, 23)
        Text_EDisCount_TimeLabel.Name = "Text_EDisCount_TimeLabel"
        Text_EDisCount_TimeLabel.Size = New System.Drawing.Size(150, 15)
        Text_EDisCount_TimeLabel.Text = "EDisCount_Time_Unit"
        '
        'Text_EDisCount_Time
        '
        Me.Text_EDisCount_Time.Location = New System.Drawing.Point(465, 20)
        Me.Text_EDisCount_Time.Name = "Text_EDisCount_Time"
        Me.Text_EDisCount_Time.Size = New System.Drawing.Size(135, 22)
        Me.Text_EDisCount_Time.TabIndex = 1
        '
        'Text_EDisCount_MoneyLabel
        '
        Text_EDisCount_MoneyLabel.AutoSize = True
        Text_EDisCount_MoneyLabel.Location = New System.Drawing.Point(610, 23)
        Text_EDisCount_MoneyLabel.Name = "Text_EDisCount_MoneyLabel"
        Text_EDisCount_MoneyLabel.Size = New System.Drawing.Size(150, 15)
        Text_EDisCount_MoneyLabel.Text = "EDisCount_Money_Unit"
        '
        'Text_EDisCount_Money
        '
        Me.Text_EDisCount_Money.Location = New System.Drawing.Point(765, 20)
        Me.Text_EDisCount_Money.Name = "Text_EDisCount_Money"
        Me.Text_EDisCount_Money.Size = New System.Drawing.Size(135, 22)
        Me.Text_EDisCount_Money.TabIndex = 2
        '
        'Check_En_EDiscount
        '
        Me.Check_En_EDiscount.AutoSize = True
        Me.Check_En_EDiscount.Text = "En_EInvoice_DisCount"
        Me.Check_En_EDiscount.UseVisualStyleBackColor = True
        Me.Check_En_EDiscount.Location = New System.Drawing.Point(10, 48)
        Me.Check_En_EDiscount.Name = "Check_En_EDiscount"
        Me.Check_En_EDiscount.Size = New System.Drawing.Size(290, 19)
        Me.Check_En_EDiscount.TabIndex = 3
        '
        'Check_En_EDiscount_Mutile
        '
        Me.Check_En_EDiscount_Mutile.AutoSize = True
        Me.Check_En_EDiscount_Mutile.Text = "En_EInvoice_DisCount_Mutile"
        Me.Check_En_EDiscount_Mutile.UseVisualStyleBackColor = True
        Me.Check_En_EDiscount_Mutile.Location = New System.Drawing.Point(310, 48)
        Me.Check_En_EDiscount_Mutile.Name = "Check_En_EDiscount_Mutile"
        Me.Check_En_EDiscount_Mutile.Size = New System.Drawing.Size(290, 19)
        Me.Check_En_EDiscount_Mutile.TabIndex = 4
        '
        'Button36
        '
        Me.Button36.Text = "儲存"
        Me.Button36.UseVisualStyleBackColor = True
        Me.Button36.Location = New System.Drawing.Point(10, 76)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(140, 26)
        Me.Button36.TabIndex = 5
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Text_EDisCount_MaxLabel)
        Me.GroupBox30.Controls.Add(Me.Text_EDisCount_Max)
        Me.GroupBox30.Controls.Add(Text_EDisCount_TimeLabel)
        Me.GroupBox30.Controls.Add(Me.Text_EDisCount_Time)
        Me.GroupBox30.Controls.Add(Text_EDisCount_MoneyLabel)
        Me.GroupBox30.Controls.Add(Me.Text_EDisCount_Money)
        Me.GroupBox30.Controls.Add(Me.Check_En_EDiscount)
        Me.GroupBox30.Controls.Add(Me.Check_En_EDiscount_Mutile)
        Me.GroupBox30.Controls.Add(Me.Button36)
        Me.GroupBox30.Text = "電子發票特約折抵設定"
        Me.GroupBox30.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(920, 112)
        Me.GroupBox30.TabIndex = 0
        '
        'EIDiscount_StoreBindingNavigator
        '
        Me.EIDiscount_StoreBindingNavigator.BindingSource = Me.EIDiscount_StoreBindingSource
        Me.EIDiscount_StoreBindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.EIDiscount_StoreBindingNavigator.CountItem = Me.ToolStripLabel1
        Me.EIDiscount_StoreBindingNavigator.DeleteItem = Me.ToolStripButton2
        Me.EIDiscount_StoreBindingNavigator.MoveFirstItem = Me.ToolStripButton4
        Me.EIDiscount_StoreBindingNavigator.MoveLastItem = Me.ToolStripButton7
        Me.EIDiscount_StoreBindingNavigator.MoveNextItem = Me.ToolStripButton6
        Me.EIDiscount_StoreBindingNavigator.MovePreviousItem = Me.ToolStripButton5
        Me.EIDiscount_StoreBindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.EIDiscount_StoreBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton2, Me.EIDiscount_StoreBindingNavigatorSaveItem})
        Me.EIDiscount_StoreBindingNavigator.Location = New System.Drawing.Point(3, 18)
        Me.EIDiscount_StoreBindingNavigator.Name = "EIDiscount_StoreBindingNavigator"
        Me.EIDiscount_StoreBindingNavigator.Size = New System.Drawing.Size(600, 25)
        Me.EIDiscount_StoreBindingNavigator.TabIndex = 0
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Text = "|<"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Text = "<"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "/ {0}"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Text = ">"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Text = ">|"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Text = "新增"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Text = "刪除"
        '
        'EIDiscount_StoreBindingNavigatorSaveItem
        '
        Me.EIDiscount_StoreBindingNavigatorSaveItem.Name = "EIDiscount_StoreBindingNavigatorSaveItem"
        Me.EIDiscount_StoreBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.EIDiscount_StoreBindingNavigatorSaveItem.Text = "儲存"
        '
        'EIDiscount_StoreDataGridView
        '
        Me.EIDiscount_StoreDataGridView.AutoGenerateColumns = False
        Me.EIDiscount_StoreDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EIDiscount_StoreDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.EIDiscount_StoreDataGridView.DataSource = Me.EIDiscount_StoreBindingSource
        Me.EIDiscount_StoreDataGridView.AllowUserToAddRows = False
        Me.EIDiscount_StoreDataGridView.Location = New System.Drawing.Point(6, 46)
        Me.EIDiscount_StoreDataGridView.Name = "EIDiscount_StoreDataGridView"
        Me.EIDiscount_StoreDataGridView.RowTemplate.Height = 24
        Me.EIDiscount_StoreDataGridView.Size = New System.Drawing.Size(600, 200)
        Me.EIDiscount_StoreDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "LogSN"
        Me.DataGridViewTextBoxColumn1.HeaderText = "LogSN"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "StoreID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "StoreID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "StoreName"
        Me.DataGridViewTextBoxColumn3.HeaderText = "StoreName"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Telephone"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Telephone"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Description"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.EIDiscount_StoreBindingNavigator)
        Me.GroupBox33.Controls.Add(Me.EIDiscount_StoreDataGridView)
        Me.GroupBox33.Text = "電子發票特約商店"
        Me.GroupBox33.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(920, 262)
        Me.GroupBox33.TabIndex = 1
        '
        'ComboBox7Label
        '
        ComboBox7Label.AutoSize = True
        ComboBox7Label.Location = New System.Drawing.Point(10, 23)
        ComboBox7Label.Name = "ComboBox7Label"
        ComboBox7Label.Size = New System.Drawing.Size(150, 15)
        ComboBox7Label.Text = "限制機構編號"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64"})
        Me.ComboBox7.Location = New System.Drawing.Point(165, 20)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(135, 22)
        Me.ComboBox7.TabIndex = 0
        '
        'TextBox165Label
        '
        TextBox165Label.AutoSize = True
        TextBox165Label.Location = New System.Drawing.Point(310, 23)
        TextBox165Label.Name = "TextBox165Label"
        TextBox165Label.Size = New System.Drawing.Size(150, 15)
        TextBox165Label.Text = "安全密碼"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New System.Drawing.Point(465, 20)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New System.Drawing.Size(135, 22)
        Me.TextBox165.TabIndex = 1
        '
        'Text_CMC_ComLabel
        '
        Text_CMC_ComLabel.AutoSize = True
        Text_CMC_ComLabel.Location = New System.Drawing.Point(610, 23)
        Text_CMC_ComLabel.Name = "Text_CMC_ComLabel"
        Text_CMC_ComLabel.Size = New System.Drawing.Size(150, 15)
        Text_CMC_ComLabel.Text = "CMC_Com"
        '
        'Text_CMC_Com
        '
        Me.Text_CMC_Com.Location = New System.Drawing.Point(765, 20)
        Me.Text_CMC_Com.Name = "Text_CMC_Com"
        Me.Text_CMC_Com.Size = New System.Drawing.Size(135, 22)
        Me.Text_CMC_Com.TabIndex = 2
        '
        'Button37
        '
        Me.Button37.Text = "ForceDown"
        Me.Button37.UseVisualStyleBackColor = True
        Me.Button37.Location = New System.Drawing.Point(10, 48)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(140, 26)
        Me.Button37.TabIndex = 3
        '
        'Button38
        '
        Me.Button38.Text = "手動進場"
        Me.Button38.UseVisualStyleBackColor = True
        Me.Button38.Location = New System.Drawing.Point(160, 48)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(140, 26)
        Me.Button38.TabIndex = 4
        '
        'Button41
        '
        Me.Button41.Text = "ForceUp"
        Me.Button41.UseVisualStyleBackColor = True
        Me.Button41.Location = New System.Drawing.Point(310, 48)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(140, 26)
        Me.Button41.TabIndex = 5
        '
        'Button42
        '
        Me.Button42.Text = "PayDown"
        Me.Button42.UseVisualStyleBackColor = True
        Me.Button42.Location = New System.Drawing.Point(460, 48)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(140, 26)
        Me.Button42.TabIndex = 6
        '
        'Button43
        '
        Me.Button43.Text = "Normal"
        Me.Button43.UseVisualStyleBackColor = True
        Me.Button43.Location = New System.Drawing.Point(610, 48)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(140, 26)
        Me.Button43.TabIndex = 7
        '
        'Button45
        '
        Me.Button45.Text = "ForceControl"
        Me.Button45.UseVisualStyleBackColor = True
        Me.Button45.Location = New System.Drawing.Point(760, 48)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(140, 26)
        Me.Button45.TabIndex = 8
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(ComboBox7Label)
        Me.GroupBox34.Controls.Add(Me.ComboBox7)
        Me.GroupBox34.Controls.Add(TextBox165Label)
        Me.GroupBox34.Controls.Add(Me.TextBox165)
        Me.GroupBox34.Controls.Add(Text_CMC_ComLabel)
        Me.GroupBox34.Controls.Add(Me.Text_CMC_Com)
        Me.GroupBox34.Controls.Add(Me.Button37)
        Me.GroupBox34.Controls.Add(Me.Button38)
        Me.GroupBox34.Controls.Add(Me.Button41)
        Me.GroupBox34.Controls.Add(Me.Button42)
        Me.GroupBox34.Controls.Add(Me.Button43)
        Me.GroupBox34.Controls.Add(Me.Button45)
        Me.GroupBox34.Text = "限制機構"
        Me.GroupBox34.Location = New System.Drawing.Point(8, 398)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(920, 84)
        Me.GroupBox34.TabIndex = 2
        '
        'Check_IsLocalEInvoice
        '
        Me.Check_IsLocalEInvoice.AutoSize = True
        Me.Check_IsLocalEInvoice.Text = "IsLocalEInvoice"
        Me.Check_IsLocalEInvoice.UseVisualStyleBackColor = True
        Me.Check_IsLocalEInvoice.Location = New System.Drawing.Point(10, 20)
        Me.Check_IsLocalEInvoice.Name = "Check_IsLocalEInvoice"
        Me.Check_IsLocalEInvoice.Size = New System.Drawing.Size(290, 19)
        Me.Check_IsLocalEInvoice.TabIndex = 0
        '
        'Text_AutoFinalCheckLabel
        '
        Text_AutoFinalCheckLabel.AutoSize = True
        Text_AutoFinalCheckLabel.Location = New System.Drawing.Point(310, 23)
        Text_AutoFinalCheckLabel.Name = "Text_AutoFinalCheckLabel"
        Text_AutoFinalCheckLabel.Size = New System.Drawing.Size(150, 15)
        Text_AutoFinalCheckLabel.Text = "AutoFinalCheck"
        '
        'Text_AutoFinalCheck
        '
        Me.Text_AutoFinalCheck.Location = New System.Drawing.Point(465, 20)
        Me.Text_AutoFinalCheck.Name = "Text_AutoFinalCheck"
        Me.Text_AutoFinalCheck.Size = New System.Drawing.Size(135, 22)
        Me.Text_AutoFinalCheck.TabIndex = 1
        '
        'Check_EnNonMemberPayLog
        '
        Me.Check_EnNonMemberPayLog.AutoSize = True
        Me.Check_EnNonMemberPayLog.Text = "EnNonMemberPayLog"
        Me.Check_EnNonMemberPayLog.UseVisualStyleBackColor = True
        Me.Check_EnNonMemberPayLog.Location = New System.Drawing.Point(610, 20)
        Me.Check_EnNonMemberPayLog.Name = "Check_EnNonMemberPayLog"
        Me.Check_EnNonMemberPayLog.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnNonMemberPayLog.TabIndex = 2
        '
        'Button39
        '
        Me.Button39.Text = "儲存"
        Me.Button39.UseVisualStyleBackColor = True
        Me.Button39.Location = New System.Drawing.Point(10, 48)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(140, 26)
        Me.Button39.TabIndex = 3
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Check_IsLocalEInvoice)
        Me.GroupBox35.Controls.Add(Text_AutoFinalCheckLabel)
        Me.GroupBox35.Controls.Add(Me.Text_AutoFinalCheck)
        Me.GroupBox35.Controls.Add(Me.Check_EnNonMemberPayLog)
        Me.GroupBox35.Controls.Add(Me.Button39)
        Me.GroupBox35.Text = "本地端電子發票/帳務 服務相關參數"
        Me.GroupBox35.Location = New System.Drawing.Point(8, 490)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(920, 84)
        Me.GroupBox35.TabIndex = 3
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(10, 23)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(150, 15)
        Me.Label219.Text = "IgnoreSN5"
        '
        'Text_IgnoreSN5
        '
        Me.Text_IgnoreSN5.Location = New System.Drawing.Point(165, 20)
        Me.Text_IgnoreSN5.Name = "Text_IgnoreSN5"
        Me.Text_IgnoreSN5.Size = New System.Drawing.Size(135, 22)
        Me.Text_IgnoreSN5.TabIndex = 0
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(310, 23)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(150, 15)
        Me.Label220.Text = "IgnoreSN4"
        '
        'Text_IgnoreSN4
        '
        Me.Text_IgnoreSN4.Location = New System.Drawing.Point(465, 20)
        Me.Text_IgnoreSN4.Name = "Text_IgnoreSN4"
        Me.Text_IgnoreSN4.Size = New System.Drawing.Size(135, 22)
        Me.Text_IgnoreSN4.TabIndex = 1
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(610, 23)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(150, 15)
        Me.Label221.Text = "IgnoreSN3"
        '
        'Text_IgnoreSN3
        '
        Me.Text_IgnoreSN3.Location = New System.Drawing.Point(765, 20)
        Me.Text_IgnoreSN3.Name = "Text_IgnoreSN3"
        Me.Text_IgnoreSN3.Size = New System.Drawing.Size(135, 22)
        Me.Text_IgnoreSN3.TabIndex = 2
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(10, 51)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(150, 15)
        Me.Label222.Text = "IgnoreSN2"
        '
        'Text_IgnoreSN2
        '
        Me.Text_IgnoreSN2.Location = New System.Drawing.Point(165, 48)
        Me.Text_IgnoreSN2.Name = "Text_IgnoreSN2"
        Me.Text_IgnoreSN2.Size = New System.Drawing.Size(135, 22)
        Me.Text_IgnoreSN2.TabIndex = 3
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(310, 51)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(150, 15)
        Me.Label223.Text = "IgnoreSN1"
        '
        'Text_IgnoreSN1
        '
        Me.Text_IgnoreSN1.Location = New System.Drawing.Point(465, 48)
        Me.Text_IgnoreSN1.Name = "Text_IgnoreSN1"
        Me.Text_IgnoreSN1.Size = New System.Drawing.Size(135, 22)
        Me.Text_IgnoreSN1.TabIndex = 4
        '
        'Check_CanDiscountUp
        '
        Me.Check_CanDiscountUp.AutoSize = True
        Me.Check_CanDiscountUp.Text = "CanDiscountUp"
        Me.Check_CanDiscountUp.UseVisualStyleBackColor = True
        Me.Check_CanDiscountUp.Location = New System.Drawing.Point(610, 48)
        Me.Check_CanDiscountUp.Name = "Check_CanDiscountUp"
        Me.Check_CanDiscountUp.Size = New System.Drawing.Size(290, 19)
        Me.Check_CanDiscountUp.TabIndex = 5
        '
        'Button40
        '
        Me.Button40.Text = "儲存"
        Me.Button40.UseVisualStyleBackColor = True
        Me.Button40.Location = New System.Drawing.Point(10, 76)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(140, 26)
        Me.Button40.TabIndex = 6
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Label219)
        Me.GroupBox38.Controls.Add(Me.Text_IgnoreSN5)
        Me.GroupBox38.Controls.Add(Me.Label220)
        Me.GroupBox38.Controls.Add(Me.Text_IgnoreSN4)
        Me.GroupBox38.Controls.Add(Me.Label221)
        Me.GroupBox38.Controls.Add(Me.Text_IgnoreSN3)
        Me.GroupBox38.Controls.Add(Me.Label222)
        Me.GroupBox38.Controls.Add(Me.Text_IgnoreSN2)
        Me.GroupBox38.Controls.Add(Me.Label223)
        Me.GroupBox38.Controls.Add(Me.Text_IgnoreSN1)
        Me.GroupBox38.Controls.Add(Me.Check_CanDiscountUp)
        Me.GroupBox38.Controls.Add(Me.Button40)
        Me.GroupBox38.Text = "特約相關設定"
        Me.GroupBox38.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(920, 112)
        Me.GroupBox38.TabIndex = 0
        '
        'Check_EnEVC_CarSpace_Charge
        '
        Me.Check_EnEVC_CarSpace_Charge.AutoSize = True
        Me.Check_EnEVC_CarSpace_Charge.Text = "EnEVC_CarSpace_Charge"
        Me.Check_EnEVC_CarSpace_Charge.UseVisualStyleBackColor = True
        Me.Check_EnEVC_CarSpace_Charge.Location = New System.Drawing.Point(10, 20)
        Me.Check_EnEVC_CarSpace_Charge.Name = "Check_EnEVC_CarSpace_Charge"
        Me.Check_EnEVC_CarSpace_Charge.Size = New System.Drawing.Size(290, 19)
        Me.Check_EnEVC_CarSpace_Charge.TabIndex = 0
        '
        'Text_EVC_MoneyUnitLabel
        '
        Text_EVC_MoneyUnitLabel.AutoSize = True
        Text_EVC_MoneyUnitLabel.Location = New System.Drawing.Point(310, 23)
        Text_EVC_MoneyUnitLabel.Name = "Text_EVC_MoneyUnitLabel"
        Text_EVC_MoneyUnitLabel.Size = New System.Drawing.Size(150, 15)
        Text_EVC_MoneyUnitLabel.Text = "EVC_MoneyUnit"
        '
        'Text_EVC_MoneyUnit
        '
        Me.Text_EVC_MoneyUnit.Location = New System.Drawing.Point(465, 20)
        Me.Text_EVC_MoneyUnit.Name = "Text_EVC_MoneyUnit"
        Me.Text_EVC_MoneyUnit.Size = New System.Drawing.Size(135, 22)
        Me.Text_EVC_MoneyUnit.TabIndex = 1
        '
        'Text_EVC_TimeUnitLabel
        '
        Text_EVC_TimeUnitLabel.AutoSize = True
        Text_EVC_TimeUnitLabel.Location = New System.Drawing.Point(610, 23)
        Text_EVC_TimeUnitLabel.Name = "Text_EVC_TimeUnitLabel"
        Text_EVC_TimeUnitLabel.Size = New System.Drawing.Size(150, 15)
        Text_EVC_TimeUnitLabel.Text = "EVC_TimeUnit"
        '
        'Text_EVC_TimeUnit
        '
        Me.Text_EVC_TimeUnit.Location = New System.Drawing.Point(765, 20)
        Me.Text_EVC_TimeUnit.Name = "Text_EVC_TimeUnit"
        Me.Text_EVC_TimeUnit.Size = New System.Drawing.Size(135, 22)
        Me.Text_EVC_TimeUnit.TabIndex = 2
        '
        'Text_EVC_MinUseTimeLabel
        '
        Text_EVC_MinUseTimeLabel.AutoSize = True
        Text_EVC_MinUseTimeLabel.Location = New System.Drawing.Point(10, 51)
        Text_EVC_MinUseTimeLabel.Name = "Text_EVC_MinUseTimeLabel"
        Text_EVC_MinUseTimeLabel.Size = New System.Drawing.Size(150, 15)
        Text_EVC_MinUseTimeLabel.Text = "EVC_MinUseTime"
        '
        'Text_EVC_MinUseTime
        '
        Me.Text_EVC_MinUseTime.Location = New System.Drawing.Point(165, 48)
        Me.Text_EVC_MinUseTime.Name = "Text_EVC_MinUseTime"
        Me.Text_EVC_MinUseTime.Size = New System.Drawing.Size(135, 22)
        Me.Text_EVC_MinUseTime.TabIndex = 3
        '
        'Text_EVC_Hour_MoneyLabel
        '
        Text_EVC_Hour_MoneyLabel.AutoSize = True
        Text_EVC_Hour_MoneyLabel.Location = New System.Drawing.Point(310, 51)
        Text_EVC_Hour_MoneyLabel.Name = "Text_EVC_Hour_MoneyLabel"
        Text_EVC_Hour_MoneyLabel.Size = New System.Drawing.Size(150, 15)
        Text_EVC_Hour_MoneyLabel.Text = "EVC_Hour_Money"
        '
        'Text_EVC_Hour_Money
        '
        Me.Text_EVC_Hour_Money.Location = New System.Drawing.Point(465, 48)
        Me.Text_EVC_Hour_Money.Name = "Text_EVC_Hour_Money"
        Me.Text_EVC_Hour_Money.Size = New System.Drawing.Size(135, 22)
        Me.Text_EVC_Hour_Money.TabIndex = 4
        '
        'Button44
        '
        Me.Button44.Text = "儲存"
        Me.Button44.UseVisualStyleBackColor = True
        Me.Button44.Location = New System.Drawing.Point(10, 76)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(140, 26)
        Me.Button44.TabIndex = 5
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.Check_EnEVC_CarSpace_Charge)
        Me.GroupBox39.Controls.Add(Text_EVC_MoneyUnitLabel)
        Me.GroupBox39.Controls.Add(Me.Text_EVC_MoneyUnit)
        Me.GroupBox39.Controls.Add(Text_EVC_TimeUnitLabel)
        Me.GroupBox39.Controls.Add(Me.Text_EVC_TimeUnit)
        Me.GroupBox39.Controls.Add(Text_EVC_MinUseTimeLabel)
        Me.GroupBox39.Controls.Add(Me.Text_EVC_MinUseTime)
        Me.GroupBox39.Controls.Add(Text_EVC_Hour_MoneyLabel)
        Me.GroupBox39.Controls.Add(Me.Text_EVC_Hour_Money)
        Me.GroupBox39.Controls.Add(Me.Button44)
        Me.GroupBox39.Text = "充電樁相關設定"
        Me.GroupBox39.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(920, 112)
        Me.GroupBox39.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(952, 611)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "客戶端"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(952, 611)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "收費設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(952, 611)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "照片/顯示設定"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(952, 611)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "車位設定"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(952, 611)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "重要設定"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox17)
        Me.TabPage6.Controls.Add(Me.GroupBox20)
        Me.TabPage6.Controls.Add(Me.GroupBox19)
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(952, 611)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "允許遠端連線設定"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(952, 611)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "EnMonitorFTPClient"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox21)
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(952, 611)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "IPCam/車牌辨識設定"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox24)
        Me.TabPage9.Controls.Add(Me.GroupBox12)
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(952, 611)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "電子金流設定"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox25)
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(952, 611)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "車牌辨識相關參數"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox26)
        Me.TabPage11.Controls.Add(Me.GroupBox27)
        Me.TabPage11.Controls.Add(Me.GroupBox29)
        Me.TabPage11.Controls.Add(Me.GroupBox28)
        Me.TabPage11.Controls.Add(Me.GroupBox31)
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(952, 611)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "限制機構相關參數"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GroupBox30)
        Me.TabPage12.Controls.Add(Me.GroupBox33)
        Me.TabPage12.Controls.Add(Me.GroupBox34)
        Me.TabPage12.Controls.Add(Me.GroupBox35)
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(952, 611)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "電子發票特約折抵設定"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox38)
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(952, 611)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "特約相關設定"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox39)
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(952, 611)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "充電樁相關設定"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'frmParam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 640)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmParam"
        Me.Text = "系統參數設定"
        CType(Me.EIDiscount_StoreBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EIDiscount_StoreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EIDiscount_StoreDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarSpaceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.EIDiscount_StoreBindingNavigator.ResumeLayout(False)
        Me.EIDiscount_StoreBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As ZenveNo.DataSet1
    Friend WithEvents ClientDataTableAdapter As ZenveNo.DataSet1TableAdapters.ClientDataTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ClientPortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientIPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents UserTBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DefDepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CarSpaceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CarSpaceTableAdapter As ZenveNo.DataSet1TableAdapters.CarSpaceTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents HoldSpaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MemberUseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NormalUseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalSpaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents CheckBox27 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox24 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents ClientIPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientPortDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox33 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox34 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox32 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox35 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox36 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox37 As System.Windows.Forms.CheckBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Check_EnCloneUData As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Text_MC_ServerIP As System.Windows.Forms.TextBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Text_MC_Count As System.Windows.Forms.TextBox
    Friend WithEvents Check_MC_32 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_31 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_30 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_29 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_28 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_27 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_26 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_25 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_24 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_23 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_22 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_21 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_20 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_19 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_18 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_17 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_16 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_15 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_14 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_13 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_12 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_11 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_10 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_09 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_08 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_07 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_06 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_05 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_04 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_03 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_02 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_01 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents Text_HIK_PW As System.Windows.Forms.TextBox
    Friend WithEvents Text_HIK_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_EnPlateMemberMode As System.Windows.Forms.CheckBox
    Friend WithEvents Text_GateCom As System.Windows.Forms.TextBox
    Friend WithEvents Check_NoCarIn As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Text_MemberFastOut As System.Windows.Forms.TextBox
    Friend WithEvents Text_UserFastOut As System.Windows.Forms.TextBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Text_EDisCount_Max As System.Windows.Forms.TextBox
    Friend WithEvents Text_EDisCount_Time As System.Windows.Forms.TextBox
    Friend WithEvents Text_EDisCount_Money As System.Windows.Forms.TextBox
    Friend WithEvents Check_En_EDiscount As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_En_EDiscount_Mutile As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents EIDiscount_StoreDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EIDiscount_StoreBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EIDiscount_StoreBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EIDiscount_StoreBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents EIDiscount_StoreTableAdapter As ZenveNo.DataSet1TableAdapters.EIDiscount_StoreTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Desc_1 As System.Windows.Forms.TextBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Check_EnCheckMID As System.Windows.Forms.CheckBox
    Friend WithEvents Check_EnMCWarning As System.Windows.Forms.CheckBox
    Friend WithEvents Check_EnPrintWaWa As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Text_Dis_QRCode_Extra As System.Windows.Forms.TextBox
    Friend WithEvents Text_Discount_Max_Value As System.Windows.Forms.TextBox
    Friend WithEvents Text_VIP_DisCount_Value As System.Windows.Forms.TextBox
    Friend WithEvents Text_QRCode_ServerIP As System.Windows.Forms.TextBox
    Friend WithEvents Check_MC_64 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_63 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_62 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_61 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_60 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_59 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_58 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_57 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_56 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_55 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_54 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_53 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_52 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_51 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_50 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_49 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_48 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_47 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_46 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_45 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_44 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_43 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_42 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_41 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_40 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_39 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_38 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_37 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_36 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_35 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_34 As System.Windows.Forms.CheckBox
    Friend WithEvents Check_MC_33 As System.Windows.Forms.CheckBox
    Friend WithEvents Text_PlateCanOut_Temp_Minute As System.Windows.Forms.TextBox
    Friend WithEvents Check_EnSpaceInfo As System.Windows.Forms.CheckBox
    Friend WithEvents Check_PlateMemberNeedAllPass As System.Windows.Forms.CheckBox
    Friend WithEvents Text_EnKeepPlateData_Hour As System.Windows.Forms.TextBox
    Friend WithEvents Check_EnKeepPlateData As System.Windows.Forms.CheckBox
    Friend WithEvents Check_EnLimitMemberPlate As System.Windows.Forms.CheckBox
    Friend WithEvents Text_LedStrCom As System.Windows.Forms.TextBox
    Friend WithEvents Check_En_Show_OBO_Car_Space As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents Text_NoEntryTime As System.Windows.Forms.TextBox
    Friend WithEvents Check_EnCarOutNoEntry As System.Windows.Forms.CheckBox
    Friend WithEvents Check_EnAnsyBehindPlate As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents Check_IsLocalEInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents Check_EnBrarerix_RTSS As System.Windows.Forms.CheckBox
    Friend WithEvents Check_EnLockQRCodeOnce As System.Windows.Forms.CheckBox
    Friend WithEvents Text_ControlFastOutMinute As System.Windows.Forms.TextBox
    Friend WithEvents Check_EnPlateInOnlyMember As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents Check_MemberIngroCarSpace As System.Windows.Forms.CheckBox
    Friend WithEvents Check_EnShowNormalCarSpace As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents Text_MemLongStayHour As System.Windows.Forms.TextBox
    Friend WithEvents Check_EnMemLongStay As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents Text_PingTungCode As System.Windows.Forms.TextBox
    Friend WithEvents Text_PayCountOneDayMaxMoney_General As System.Windows.Forms.TextBox
    Friend WithEvents Text_PayCountOneDayMaxMoney_Holiday As System.Windows.Forms.TextBox
    Friend WithEvents Check_EnPayCountOneDayMax As System.Windows.Forms.CheckBox
    Friend WithEvents Check_AutoCloseMe As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Text_IgnoreSN5 As System.Windows.Forms.TextBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Text_IgnoreSN4 As System.Windows.Forms.TextBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Text_IgnoreSN3 As System.Windows.Forms.TextBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Text_IgnoreSN2 As System.Windows.Forms.TextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Text_IgnoreSN1 As System.Windows.Forms.TextBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Check_CanDiscountUp As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Text_AutoFinalCheck As System.Windows.Forms.TextBox
    Friend WithEvents Check_PlateMemberNeedAllPass_Out As System.Windows.Forms.CheckBox
    Friend WithEvents Check_EnNonMemberPayLog As System.Windows.Forms.CheckBox
    Friend WithEvents Combo_PlateInCount As System.Windows.Forms.ComboBox
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Check_EnDisMemberReCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Text_Telegram_gid As System.Windows.Forms.TextBox
    Friend WithEvents Text_CMC_Com As System.Windows.Forms.TextBox
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Check_EnEVC_CarSpace_Charge As System.Windows.Forms.CheckBox
    Friend WithEvents Text_EVC_MoneyUnit As System.Windows.Forms.TextBox
    Friend WithEvents Text_EVC_TimeUnit As System.Windows.Forms.TextBox
    Friend WithEvents Text_EVC_MinUseTime As System.Windows.Forms.TextBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Text_EVC_Hour_Money As System.Windows.Forms.TextBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Text_CMC_Out_MinTime As System.Windows.Forms.TextBox
End Class
