<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCPLogAll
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCPLogAll))
        Me.CrystalReport_UserData_Photo1 = New ZenveNo.CrystalReport_UserData_Photo()
        Me.CrystalReport_TokenMoneyLog1 = New ZenveNo.CrystalReport_TokenMoneyLog()
        Me.CrystalReport_InsertCoinLog1 = New ZenveNo.CrystalReport_InsertCoinLog()
        Me.CrystalReport_InvoiceByMonth1 = New ZenveNo.CrystalReport_InvoiceByMonth()
        Me.CrystalReport_DisCountLog1 = New ZenveNo.CrystalReport_DisCountLog()
        Me.CrystalReport_RemoteLog1 = New ZenveNo.CrystalReport_RemoteLog()
        Me.CrystalReport_PaperMoneyLog1 = New ZenveNo.CrystalReport_PaperMoneyLog()
        Me.CrystalReport_UserInfo1 = New ZenveNo.CrystalReport_UserInfo()
        Me.CrystalReport_FinalDate_ByMonth1 = New ZenveNo.CrystalReport_FinalDate_ByMonth()
        Me.CrystalReport_ParkLogStatistics1 = New ZenveNo.CrystalReport_ParkLogStatistics()
        Me.CrystalReport_MemberLogSc1 = New ZenveNo.CrystalReport_MemberLogSc()
        Me.CrystalReport_MemberLog1 = New ZenveNo.CrystalReport_MemberLog()
        Me.CrystalReport_FinalDate_ByDay_ByMode1 = New ZenveNo.CrystalReport_FinalDate_ByDay_ByMode()
        Me.CrystalReport_FinalDate_ByMode_Total1 = New ZenveNo.CrystalReport_FinalDate_ByMode_Total()
        Me.CrystalReport_FinalDate_ByDay1 = New ZenveNo.CrystalReport_FinalDate_ByDay()
        Me.CrystalReport_Invoice1 = New ZenveNo.CrystalReport_Invoice()
        Me.CrystalReport_UnLegal1 = New ZenveNo.CrystalReport_UnLegal()
        Me.CrystalReport_CoinLog1 = New ZenveNo.CrystalReport_CoinLog()
        Me.CrystalReport_FinalData_UseTime_Cs1 = New ZenveNo.CrystalReport_FinalData_UseTime_Cs()
        Me.CrystalReport_FinalData_LogIn_Sc1 = New ZenveNo.CrystalReport_FinalData_LogIn_Sc()
        Me.CrystalReport_FinalCheck1 = New ZenveNo.CrystalReport_FinalCheck()
        Me.CrystalReport_ParkLogAll1 = New ZenveNo.CrystalReport_ParkLogAll()
        Me.CrystalReport_UserData1 = New ZenveNo.CrystalReport_UserData()
        Me.CrystalReport_InvoiceByDate1 = New ZenveNo.CrystalReport_InvoiceByDate()
        Me.CrystalReport_SupplyCoinLog1 = New ZenveNo.CrystalReport_SupplyCoinLog()
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.CrystalReport_CoinLog311 = New ZenveNo.CrystalReport_CoinLog31()
        Me.CrystalReport_InsertCoinLog31 = New ZenveNo.CrystalReport_InsertCoinLog3()
        Me.CrystalReport_DisCountLog_Net1 = New ZenveNo.CrystalReport_DisCountLog_Net()
        Me.CalCilling_Detail1 = New ZenveNo.CalCilling_Detail()
        Me.CrystalReport_EInvoiceInfo1 = New ZenveNo.CrystalReport_EInvoiceInfo()
        Me.CrystalReport_EInvoice_ErrLog1 = New ZenveNo.CrystalReport_EInvoice_ErrLog()
        Me.CrystalReport_EInvoiceByMonth1 = New ZenveNo.CrystalReport_EInvoiceByMonth()
        Me.CrystalReport_EInvoiceLog1 = New ZenveNo.CrystalReport_EInvoiceLog()
        Me.DataSet1 = New ZenveNo.DataSet1()
        Me.FinalDataTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalDataTableAdapter()
        Me.FinalDataScTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalDataScTableAdapter()
        Me.FinalCheckTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalCheckTableAdapter()
        Me.MemberLogTableAdapter = New ZenveNo.DataSet1TableAdapters.MemberLogTableAdapter()
        Me.MemberLogScTableAdapter = New ZenveNo.DataSet1TableAdapters.MemberLogScTableAdapter()
        Me.UserDataTableAdapter = New ZenveNo.DataSet1TableAdapters.UserDataTableAdapter()
        Me.UserInfoTableAdapter = New ZenveNo.DataSet1TableAdapters.UserInfoTableAdapter()
        Me.FinalData_ByDayTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalData_ByDayTableAdapter()
        Me.FinalData_ByDay_ByModeTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalData_ByDay_ByModeTableAdapter()
        Me.FinalData_ByModeTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalData_ByModeTableAdapter()
        Me.FinalData_ByMonthTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalData_ByMonthTableAdapter()
        Me.UserInfo1TableAdapter = New ZenveNo.DataSet1TableAdapters.UserInfo1TableAdapter()
        Me.FinalData_InTime_CsTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalData_InTime_CsTableAdapter()
        Me.FinalData_UseTime_CsTableAdapter = New ZenveNo.DataSet1TableAdapters.FinalData_UseTime_CsTableAdapter()
        Me.CoinLogTableAdapter = New ZenveNo.DataSet1TableAdapters.CoinLogTableAdapter()
        Me.UnLegalTableAdapter = New ZenveNo.DataSet1TableAdapters.UnLegalTableAdapter()
        Me.InvoiceDataTableAdapter1 = New ZenveNo.DataSet1TableAdapters.InvoiceDataTableAdapter()
        Me.InvoiceData1TableAdapter = New ZenveNo.DataSet1TableAdapters.InvoiceData1TableAdapter()
        Me.PaperMoneyLogTableAdapter = New ZenveNo.DataSet1TableAdapters.PaperMoneyLogTableAdapter()
        Me.RemoteLogTableAdapter = New ZenveNo.DataSet1TableAdapters.RemoteLogTableAdapter()
        Me.DisCountLogTableAdapter = New ZenveNo.DataSet1TableAdapters.DisCountLogTableAdapter()
        Me.Invoice_ByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_ByMonthTableAdapter = New ZenveNo.DataSet1TableAdapters.Invoice_ByMonthTableAdapter()
        Me.InsertCoinLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InsertCoinLogTableAdapter = New ZenveNo.DataSet1TableAdapters.InsertCoinLogTableAdapter()
        Me.SupplyCoinLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SupplyCoinLogTableAdapter = New ZenveNo.DataSet1TableAdapters.SupplyCoinLogTableAdapter()
        Me.TokenMoneyLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TokenMoneyLogTableAdapter = New ZenveNo.DataSet1TableAdapters.TokenMoneyLogTableAdapter()
        Me.EInvoiceLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EInvoiceLogTableAdapter = New ZenveNo.DataSet1TableAdapters.EInvoiceLogTableAdapter()
        Me.EInvoiceLog_ByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EInvoiceLog_ByMonthTableAdapter = New ZenveNo.DataSet1TableAdapters.EInvoiceLog_ByMonthTableAdapter()
        Me.EInvoice_ErrLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EInvoice_ErrLogTableAdapter = New ZenveNo.DataSet1TableAdapters.EInvoice_ErrLogTableAdapter()
        Me.EInvoiceInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EInvoiceInfoTableAdapter = New ZenveNo.DataSet1TableAdapters.EInvoiceInfoTableAdapter()
        Me.CalBillingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalBillingTableAdapter = New ZenveNo.DataSet1TableAdapters.CalBillingTableAdapter()
        Me.DisCountLog_NetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DisCountLog_NetTableAdapter = New ZenveNo.DataSet1TableAdapters.DisCountLog_NetTableAdapter()
        Me.InsertCoinLog31BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InsertCoinLog31TableAdapter = New ZenveNo.DataSet1TableAdapters.InsertCoinLog31TableAdapter()
        Me.CoinLog31BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CoinLog31TableAdapter = New ZenveNo.DataSet1TableAdapters.CoinLog31TableAdapter()
        Me.CrystalReport_PaperMoneyLog311 = New ZenveNo.CrystalReport_PaperMoneyLog31()
        Me.PaperMoneyLog3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PaperMoneyLog3TableAdapter = New ZenveNo.DataSet1TableAdapters.PaperMoneyLog3TableAdapter()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Invoice_ByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsertCoinLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplyCoinLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokenMoneyLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EInvoiceLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EInvoiceLog_ByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EInvoice_ErrLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EInvoiceInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalBillingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DisCountLog_NetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsertCoinLog31BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoinLog31BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PaperMoneyLog3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.CausesValidation = False
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReport_PaperMoneyLog311
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(1191, 1055)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FinalDataTableAdapter
        '
        Me.FinalDataTableAdapter.ClearBeforeFill = True
        '
        'FinalDataScTableAdapter
        '
        Me.FinalDataScTableAdapter.ClearBeforeFill = True
        '
        'FinalCheckTableAdapter
        '
        Me.FinalCheckTableAdapter.ClearBeforeFill = True
        '
        'MemberLogTableAdapter
        '
        Me.MemberLogTableAdapter.ClearBeforeFill = True
        '
        'MemberLogScTableAdapter
        '
        Me.MemberLogScTableAdapter.ClearBeforeFill = True
        '
        'UserDataTableAdapter
        '
        Me.UserDataTableAdapter.ClearBeforeFill = True
        '
        'UserInfoTableAdapter
        '
        Me.UserInfoTableAdapter.ClearBeforeFill = True
        '
        'FinalData_ByDayTableAdapter
        '
        Me.FinalData_ByDayTableAdapter.ClearBeforeFill = True
        '
        'FinalData_ByDay_ByModeTableAdapter
        '
        Me.FinalData_ByDay_ByModeTableAdapter.ClearBeforeFill = True
        '
        'FinalData_ByModeTableAdapter
        '
        Me.FinalData_ByModeTableAdapter.ClearBeforeFill = True
        '
        'FinalData_ByMonthTableAdapter
        '
        Me.FinalData_ByMonthTableAdapter.ClearBeforeFill = True
        '
        'UserInfo1TableAdapter
        '
        Me.UserInfo1TableAdapter.ClearBeforeFill = True
        '
        'FinalData_InTime_CsTableAdapter
        '
        Me.FinalData_InTime_CsTableAdapter.ClearBeforeFill = True
        '
        'FinalData_UseTime_CsTableAdapter
        '
        Me.FinalData_UseTime_CsTableAdapter.ClearBeforeFill = True
        '
        'CoinLogTableAdapter
        '
        Me.CoinLogTableAdapter.ClearBeforeFill = True
        '
        'UnLegalTableAdapter
        '
        Me.UnLegalTableAdapter.ClearBeforeFill = True
        '
        'InvoiceDataTableAdapter1
        '
        Me.InvoiceDataTableAdapter1.ClearBeforeFill = True
        '
        'InvoiceData1TableAdapter
        '
        Me.InvoiceData1TableAdapter.ClearBeforeFill = True
        '
        'PaperMoneyLogTableAdapter
        '
        Me.PaperMoneyLogTableAdapter.ClearBeforeFill = True
        '
        'RemoteLogTableAdapter
        '
        Me.RemoteLogTableAdapter.ClearBeforeFill = True
        '
        'DisCountLogTableAdapter
        '
        Me.DisCountLogTableAdapter.ClearBeforeFill = True
        '
        'Invoice_ByMonthBindingSource
        '
        Me.Invoice_ByMonthBindingSource.DataMember = "Invoice_ByMonth"
        Me.Invoice_ByMonthBindingSource.DataSource = Me.DataSet1
        '
        'Invoice_ByMonthTableAdapter
        '
        Me.Invoice_ByMonthTableAdapter.ClearBeforeFill = True
        '
        'InsertCoinLogBindingSource
        '
        Me.InsertCoinLogBindingSource.DataMember = "InsertCoinLog"
        Me.InsertCoinLogBindingSource.DataSource = Me.DataSet1
        '
        'InsertCoinLogTableAdapter
        '
        Me.InsertCoinLogTableAdapter.ClearBeforeFill = True
        '
        'SupplyCoinLogBindingSource
        '
        Me.SupplyCoinLogBindingSource.DataMember = "SupplyCoinLog"
        Me.SupplyCoinLogBindingSource.DataSource = Me.DataSet1
        '
        'SupplyCoinLogTableAdapter
        '
        Me.SupplyCoinLogTableAdapter.ClearBeforeFill = True
        '
        'TokenMoneyLogBindingSource
        '
        Me.TokenMoneyLogBindingSource.DataMember = "TokenMoneyLog"
        Me.TokenMoneyLogBindingSource.DataSource = Me.DataSet1
        '
        'TokenMoneyLogTableAdapter
        '
        Me.TokenMoneyLogTableAdapter.ClearBeforeFill = True
        '
        'EInvoiceLogBindingSource
        '
        Me.EInvoiceLogBindingSource.DataMember = "EInvoiceLog"
        Me.EInvoiceLogBindingSource.DataSource = Me.DataSet1
        '
        'EInvoiceLogTableAdapter
        '
        Me.EInvoiceLogTableAdapter.ClearBeforeFill = True
        '
        'EInvoiceLog_ByMonthBindingSource
        '
        Me.EInvoiceLog_ByMonthBindingSource.DataMember = "EInvoiceLog_ByMonth"
        Me.EInvoiceLog_ByMonthBindingSource.DataSource = Me.DataSet1
        '
        'EInvoiceLog_ByMonthTableAdapter
        '
        Me.EInvoiceLog_ByMonthTableAdapter.ClearBeforeFill = True
        '
        'EInvoice_ErrLogBindingSource
        '
        Me.EInvoice_ErrLogBindingSource.DataMember = "EInvoice_ErrLog"
        Me.EInvoice_ErrLogBindingSource.DataSource = Me.DataSet1
        '
        'EInvoice_ErrLogTableAdapter
        '
        Me.EInvoice_ErrLogTableAdapter.ClearBeforeFill = True
        '
        'EInvoiceInfoBindingSource
        '
        Me.EInvoiceInfoBindingSource.DataMember = "EInvoiceInfo"
        Me.EInvoiceInfoBindingSource.DataSource = Me.DataSet1
        '
        'EInvoiceInfoTableAdapter
        '
        Me.EInvoiceInfoTableAdapter.ClearBeforeFill = True
        '
        'CalBillingBindingSource
        '
        Me.CalBillingBindingSource.DataMember = "CalBilling"
        Me.CalBillingBindingSource.DataSource = Me.DataSet1
        '
        'CalBillingTableAdapter
        '
        Me.CalBillingTableAdapter.ClearBeforeFill = True
        '
        'DisCountLog_NetBindingSource
        '
        Me.DisCountLog_NetBindingSource.DataMember = "DisCountLog_Net"
        Me.DisCountLog_NetBindingSource.DataSource = Me.DataSet1
        '
        'DisCountLog_NetTableAdapter
        '
        Me.DisCountLog_NetTableAdapter.ClearBeforeFill = True
        '
        'InsertCoinLog31BindingSource
        '
        Me.InsertCoinLog31BindingSource.DataMember = "InsertCoinLog31"
        Me.InsertCoinLog31BindingSource.DataSource = Me.DataSet1
        '
        'InsertCoinLog31TableAdapter
        '
        Me.InsertCoinLog31TableAdapter.ClearBeforeFill = True
        '
        'CoinLog31BindingSource
        '
        Me.CoinLog31BindingSource.DataMember = "CoinLog31"
        Me.CoinLog31BindingSource.DataSource = Me.DataSet1
        '
        'CoinLog31TableAdapter
        '
        Me.CoinLog31TableAdapter.ClearBeforeFill = True
        '
        'PaperMoneyLog3BindingSource
        '
        Me.PaperMoneyLog3BindingSource.DataMember = "PaperMoneyLog3"
        Me.PaperMoneyLog3BindingSource.DataSource = Me.DataSet1
        '
        'PaperMoneyLog3TableAdapter
        '
        Me.PaperMoneyLog3TableAdapter.ClearBeforeFill = True
        '
        'frmCPLogAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1618, 1075)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCPLogAll"
        Me.Text = "報表查詢結果"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Invoice_ByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsertCoinLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplyCoinLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokenMoneyLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EInvoiceLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EInvoiceLog_ByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EInvoice_ErrLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EInvoiceInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalBillingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DisCountLog_NetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsertCoinLog31BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoinLog31BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PaperMoneyLog3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents DataSet1 As ZenveNo.DataSet1
    Friend WithEvents FinalDataTableAdapter As ZenveNo.DataSet1TableAdapters.FinalDataTableAdapter
    Friend WithEvents CrystalReport_ParkLogAll1 As ZenveNo.CrystalReport_ParkLogAll
    Friend WithEvents FinalDataScTableAdapter As ZenveNo.DataSet1TableAdapters.FinalDataScTableAdapter
    Friend WithEvents CrystalReport_ParkLogStatistics1 As ZenveNo.CrystalReport_ParkLogStatistics
    Friend WithEvents FinalCheckTableAdapter As ZenveNo.DataSet1TableAdapters.FinalCheckTableAdapter
    Friend WithEvents CrystalReport_FinalCheck1 As ZenveNo.CrystalReport_FinalCheck
    Friend WithEvents MemberLogTableAdapter As ZenveNo.DataSet1TableAdapters.MemberLogTableAdapter
    Friend WithEvents CrystalReport_MemberLog1 As ZenveNo.CrystalReport_MemberLog
    Friend WithEvents MemberLogScTableAdapter As ZenveNo.DataSet1TableAdapters.MemberLogScTableAdapter
    Friend WithEvents CrystalReport_MemberLogSc1 As ZenveNo.CrystalReport_MemberLogSc
    Friend WithEvents UserDataTableAdapter As ZenveNo.DataSet1TableAdapters.UserDataTableAdapter
    Friend WithEvents CrystalReport_UserData1 As ZenveNo.CrystalReport_UserData
    Friend WithEvents UserInfoTableAdapter As ZenveNo.DataSet1TableAdapters.UserInfoTableAdapter
    Friend WithEvents CrystalReport_UserInfo1 As ZenveNo.CrystalReport_UserInfo
    Friend WithEvents FinalData_ByDayTableAdapter As ZenveNo.DataSet1TableAdapters.FinalData_ByDayTableAdapter
    Friend WithEvents CrystalReport_FinalDate_ByDay1 As ZenveNo.CrystalReport_FinalDate_ByDay
    Friend WithEvents FinalData_ByDay_ByModeTableAdapter As ZenveNo.DataSet1TableAdapters.FinalData_ByDay_ByModeTableAdapter
    Friend WithEvents CrystalReport_FinalDate_ByDay_ByMode1 As ZenveNo.CrystalReport_FinalDate_ByDay_ByMode
    Friend WithEvents FinalData_ByModeTableAdapter As ZenveNo.DataSet1TableAdapters.FinalData_ByModeTableAdapter
    Friend WithEvents CrystalReport_FinalDate_ByMode_Total1 As ZenveNo.CrystalReport_FinalDate_ByMode_Total
    Friend WithEvents FinalData_ByMonthTableAdapter As ZenveNo.DataSet1TableAdapters.FinalData_ByMonthTableAdapter
    Friend WithEvents CrystalReport_FinalDate_ByMonth1 As ZenveNo.CrystalReport_FinalDate_ByMonth
    Friend WithEvents UserInfo1TableAdapter As ZenveNo.DataSet1TableAdapters.UserInfo1TableAdapter
    Friend WithEvents FinalData_InTime_CsTableAdapter As ZenveNo.DataSet1TableAdapters.FinalData_InTime_CsTableAdapter
    Friend WithEvents CrystalReport_FinalData_LogIn_Sc1 As ZenveNo.CrystalReport_FinalData_LogIn_Sc
    Friend WithEvents FinalData_UseTime_CsTableAdapter As ZenveNo.DataSet1TableAdapters.FinalData_UseTime_CsTableAdapter
    Friend WithEvents CrystalReport_FinalData_UseTime_Cs1 As ZenveNo.CrystalReport_FinalData_UseTime_Cs
    Friend WithEvents CoinLogTableAdapter As ZenveNo.DataSet1TableAdapters.CoinLogTableAdapter
    Friend WithEvents CrystalReport_CoinLog1 As ZenveNo.CrystalReport_CoinLog
    Friend WithEvents UnLegalTableAdapter As ZenveNo.DataSet1TableAdapters.UnLegalTableAdapter
    Friend WithEvents CrystalReport_UnLegal1 As ZenveNo.CrystalReport_UnLegal
    Friend WithEvents CrystalReport_Invoice1 As ZenveNo.CrystalReport_Invoice
    Friend WithEvents InvoiceDataTableAdapter1 As ZenveNo.DataSet1TableAdapters.InvoiceDataTableAdapter
    Friend WithEvents InvoiceData1TableAdapter As ZenveNo.DataSet1TableAdapters.InvoiceData1TableAdapter
    Friend WithEvents CrystalReport_InvoiceByDate1 As ZenveNo.CrystalReport_InvoiceByDate
    Friend WithEvents CrystalReport_PaperMoneyLog1 As ZenveNo.CrystalReport_PaperMoneyLog
    Friend WithEvents PaperMoneyLogTableAdapter As ZenveNo.DataSet1TableAdapters.PaperMoneyLogTableAdapter
    Friend WithEvents CrystalReport_RemoteLog1 As ZenveNo.CrystalReport_RemoteLog
    Friend WithEvents RemoteLogTableAdapter As ZenveNo.DataSet1TableAdapters.RemoteLogTableAdapter
    Friend WithEvents DisCountLogTableAdapter As ZenveNo.DataSet1TableAdapters.DisCountLogTableAdapter
    Friend WithEvents CrystalReport_DisCountLog1 As ZenveNo.CrystalReport_DisCountLog
    Friend WithEvents Invoice_ByMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_ByMonthTableAdapter As ZenveNo.DataSet1TableAdapters.Invoice_ByMonthTableAdapter
    Friend WithEvents CrystalReport_InvoiceByMonth1 As ZenveNo.CrystalReport_InvoiceByMonth
    Friend WithEvents CrystalReport_InsertCoinLog1 As ZenveNo.CrystalReport_InsertCoinLog
    Friend WithEvents InsertCoinLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InsertCoinLogTableAdapter As ZenveNo.DataSet1TableAdapters.InsertCoinLogTableAdapter
    Friend WithEvents CrystalReport_SupplyCoinLog1 As ZenveNo.CrystalReport_SupplyCoinLog
    Friend WithEvents SupplyCoinLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplyCoinLogTableAdapter As ZenveNo.DataSet1TableAdapters.SupplyCoinLogTableAdapter
    Friend WithEvents TokenMoneyLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TokenMoneyLogTableAdapter As ZenveNo.DataSet1TableAdapters.TokenMoneyLogTableAdapter
    Friend WithEvents CrystalReport_TokenMoneyLog1 As ZenveNo.CrystalReport_TokenMoneyLog
    Friend WithEvents CrystalReport_UserData_Photo1 As ZenveNo.CrystalReport_UserData_Photo
    Friend WithEvents CrystalReport_EInvoiceLog1 As ZenveNo.CrystalReport_EInvoiceLog
    Friend WithEvents EInvoiceLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EInvoiceLogTableAdapter As ZenveNo.DataSet1TableAdapters.EInvoiceLogTableAdapter
    Friend WithEvents EInvoiceLog_ByMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EInvoiceLog_ByMonthTableAdapter As ZenveNo.DataSet1TableAdapters.EInvoiceLog_ByMonthTableAdapter
    Friend WithEvents CrystalReport_EInvoiceByMonth1 As ZenveNo.CrystalReport_EInvoiceByMonth
    Friend WithEvents CrystalReport_EInvoice_ErrLog1 As ZenveNo.CrystalReport_EInvoice_ErrLog
    Friend WithEvents EInvoice_ErrLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EInvoice_ErrLogTableAdapter As ZenveNo.DataSet1TableAdapters.EInvoice_ErrLogTableAdapter
    Friend WithEvents EInvoiceInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EInvoiceInfoTableAdapter As ZenveNo.DataSet1TableAdapters.EInvoiceInfoTableAdapter
    Friend WithEvents CrystalReport_EInvoiceInfo1 As ZenveNo.CrystalReport_EInvoiceInfo
    Friend WithEvents CalCilling_Detail1 As ZenveNo.CalCilling_Detail
    Friend WithEvents CalBillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CalBillingTableAdapter As ZenveNo.DataSet1TableAdapters.CalBillingTableAdapter
    Friend WithEvents DisCountLog_NetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DisCountLog_NetTableAdapter As ZenveNo.DataSet1TableAdapters.DisCountLog_NetTableAdapter
    Friend WithEvents CrystalReport_DisCountLog_Net1 As ZenveNo.CrystalReport_DisCountLog_Net
    Friend WithEvents CrystalReport_InsertCoinLog31 As ZenveNo.CrystalReport_InsertCoinLog3
    Friend WithEvents InsertCoinLog31BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InsertCoinLog31TableAdapter As ZenveNo.DataSet1TableAdapters.InsertCoinLog31TableAdapter
    Friend WithEvents CrystalReport_CoinLog311 As ZenveNo.CrystalReport_CoinLog31
    Friend WithEvents CoinLog31BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CoinLog31TableAdapter As ZenveNo.DataSet1TableAdapters.CoinLog31TableAdapter
    Friend WithEvents CrystalReport_PaperMoneyLog311 As ZenveNo.CrystalReport_PaperMoneyLog31
    Friend WithEvents PaperMoneyLog3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaperMoneyLog3TableAdapter As ZenveNo.DataSet1TableAdapters.PaperMoneyLog3TableAdapter
End Class
