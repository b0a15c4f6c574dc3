<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LLRPSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoneyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllowKeySNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParkInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlateControlListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EInvoiceInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CameraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmguCVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebCamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPCamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestGetBlurryPlateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartDlBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem, Me.SelectLogToolStripMenuItem, Me.CameraToolStripMenuItem, Me.OpsToolStripMenuItem, Me.TestToolStripMenuItem2, Me.TestGetBlurryPlateToolStripMenuItem, Me.TestToolStripMenuItem3, Me.StartDlBLToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'DataToolStripMenuItem
        '
        Me.DataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoneyToolStripMenuItem, Me.StoreToolStripMenuItem, Me.AllowKeySNToolStripMenuItem, Me.SpecialDayToolStripMenuItem, Me.ParkInfoToolStripMenuItem, Me.PlateControlListToolStripMenuItem, Me.EInvoiceInfoToolStripMenuItem, Me.VIPToolStripMenuItem, Me.ParamToolStripMenuItem, Me.LLRPSetupToolStripMenuItem})
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.Text = "資料維護"
        '
        'MoneyToolStripMenuItem
        '
        Me.MoneyToolStripMenuItem.Name = "MoneyToolStripMenuItem"
        Me.MoneyToolStripMenuItem.Text = "費率設定"
        '
        'StoreToolStripMenuItem
        '
        Me.StoreToolStripMenuItem.Name = "StoreToolStripMenuItem"
        Me.StoreToolStripMenuItem.Text = "特約商店"
        '
        'AllowKeySNToolStripMenuItem
        '
        Me.AllowKeySNToolStripMenuItem.Name = "AllowKeySNToolStripMenuItem"
        Me.AllowKeySNToolStripMenuItem.Text = "特約商店權限"
        '
        'SpecialDayToolStripMenuItem
        '
        Me.SpecialDayToolStripMenuItem.Name = "SpecialDayToolStripMenuItem"
        Me.SpecialDayToolStripMenuItem.Text = "特殊假日"
        '
        'ParkInfoToolStripMenuItem
        '
        Me.ParkInfoToolStripMenuItem.Name = "ParkInfoToolStripMenuItem"
        Me.ParkInfoToolStripMenuItem.Text = "停車場資訊"
        '
        'PlateControlListToolStripMenuItem
        '
        Me.PlateControlListToolStripMenuItem.Name = "PlateControlListToolStripMenuItem"
        Me.PlateControlListToolStripMenuItem.Text = "車牌管制名單"
        '
        'EInvoiceInfoToolStripMenuItem
        '
        Me.EInvoiceInfoToolStripMenuItem.Name = "EInvoiceInfoToolStripMenuItem"
        Me.EInvoiceInfoToolStripMenuItem.Text = "電子發票字軌"
        '
        'VIPToolStripMenuItem
        '
        Me.VIPToolStripMenuItem.Name = "VIPToolStripMenuItem"
        Me.VIPToolStripMenuItem.Text = "會員資料"
        '
        'ParamToolStripMenuItem
        '
        Me.ParamToolStripMenuItem.Name = "ParamToolStripMenuItem"
        Me.ParamToolStripMenuItem.Text = "系統參數設定"
        '
        'LLRPSetupToolStripMenuItem
        '
        Me.LLRPSetupToolStripMenuItem.Name = "LLRPSetupToolStripMenuItem"
        Me.LLRPSetupToolStripMenuItem.Text = "遠距離Tag參數設定"
        '
        'SelectLogToolStripMenuItem
        '
        Me.SelectLogToolStripMenuItem.Name = "SelectLogToolStripMenuItem"
        Me.SelectLogToolStripMenuItem.Text = "報表查詢"
        '
        'CameraToolStripMenuItem
        '
        Me.CameraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmguCVToolStripMenuItem, Me.WebCamToolStripMenuItem, Me.IPCamToolStripMenuItem})
        Me.CameraToolStripMenuItem.Name = "CameraToolStripMenuItem"
        Me.CameraToolStripMenuItem.Text = "攝影機"
        '
        'EmguCVToolStripMenuItem
        '
        Me.EmguCVToolStripMenuItem.Name = "EmguCVToolStripMenuItem"
        Me.EmguCVToolStripMenuItem.Text = "串流攝影機"
        '
        'WebCamToolStripMenuItem
        '
        Me.WebCamToolStripMenuItem.Name = "WebCamToolStripMenuItem"
        Me.WebCamToolStripMenuItem.Text = "網路攝影機"
        '
        'IPCamToolStripMenuItem
        '
        Me.IPCamToolStripMenuItem.Name = "IPCamToolStripMenuItem"
        Me.IPCamToolStripMenuItem.Text = "IP攝影機"
        '
        'OpsToolStripMenuItem
        '
        Me.OpsToolStripMenuItem.Name = "OpsToolStripMenuItem"
        Me.OpsToolStripMenuItem.Text = "維護"
        Me.OpsToolStripMenuItem.Visible = False
        '
        'TestToolStripMenuItem2
        '
        Me.TestToolStripMenuItem2.Name = "TestToolStripMenuItem2"
        Me.TestToolStripMenuItem2.Text = "測試2"
        Me.TestToolStripMenuItem2.Visible = False
        '
        'TestGetBlurryPlateToolStripMenuItem
        '
        Me.TestGetBlurryPlateToolStripMenuItem.Name = "TestGetBlurryPlateToolStripMenuItem"
        Me.TestGetBlurryPlateToolStripMenuItem.Text = "模糊車牌測試"
        Me.TestGetBlurryPlateToolStripMenuItem.Visible = False
        '
        'TestToolStripMenuItem3
        '
        Me.TestToolStripMenuItem3.Name = "TestToolStripMenuItem3"
        Me.TestToolStripMenuItem3.Text = "測試3"
        Me.TestToolStripMenuItem3.Visible = False
        '
        'StartDlBLToolStripMenuItem
        '
        Me.StartDlBLToolStripMenuItem.Name = "StartDlBLToolStripMenuItem"
        Me.StartDlBLToolStripMenuItem.Text = "下載黑名單"
        Me.StartDlBLToolStripMenuItem.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "停車場管理系統"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestGetBlurryPlateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartDlBLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoneyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllowKeySNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialDayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParkInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlateControlListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EInvoiceInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VIPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LLRPSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CameraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmguCVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebCamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IPCamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
