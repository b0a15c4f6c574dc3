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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OpsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestGetBlurryPlateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartDlBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpsToolStripMenuItem, Me.TestToolStripMenuItem2, Me.TestGetBlurryPlateToolStripMenuItem, Me.TestToolStripMenuItem3, Me.StartDlBLToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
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
End Class
