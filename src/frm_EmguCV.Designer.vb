<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_EmguCV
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
        Dim ClientIPLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_EmguCV))
        Me.ImageBox1 = New Emgu.CV.UI.ImageBox()
        Me.TextBox_Url = New System.Windows.Forms.TextBox()
        Me.captureButton = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox_Url_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Url_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Url_4 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Timer1_2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1_3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1_4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2_2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2_3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2_4 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageBox2 = New Emgu.CV.UI.ImageBox()
        Me.ImageBox3 = New Emgu.CV.UI.ImageBox()
        Me.ImageBox4 = New Emgu.CV.UI.ImageBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer_HIK = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_HIK_Re = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox_Url_6 = New System.Windows.Forms.TextBox()
        Me.ImageBox6 = New Emgu.CV.UI.ImageBox()
        Me.TextBox_Url_5 = New System.Windows.Forms.TextBox()
        Me.ImageBox5 = New Emgu.CV.UI.ImageBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Timer1_5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1_6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2_5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2_6 = New System.Windows.Forms.Timer(Me.components)
        ClientIPLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.ImageBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClientIPLabel
        '
        ClientIPLabel.AutoSize = True
        ClientIPLabel.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        ClientIPLabel.Location = New System.Drawing.Point(775, 76)
        ClientIPLabel.Name = "ClientIPLabel"
        ClientIPLabel.Size = New System.Drawing.Size(102, 19)
        ClientIPLabel.TabIndex = 36
        ClientIPLabel.Text = "入場即時照相:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Label1.Location = New System.Drawing.Point(775, 290)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(102, 19)
        Label1.TabIndex = 37
        Label1.Text = "離場即時照相:"
        '
        'ImageBox1
        '
        Me.ImageBox1.Location = New System.Drawing.Point(12, 97)
        Me.ImageBox1.Name = "ImageBox1"
        Me.ImageBox1.Size = New System.Drawing.Size(320, 180)
        Me.ImageBox1.TabIndex = 3
        Me.ImageBox1.TabStop = False
        '
        'TextBox_Url
        '
        Me.TextBox_Url.Location = New System.Drawing.Point(12, 69)
        Me.TextBox_Url.Name = "TextBox_Url"
        Me.TextBox_Url.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Url.TabIndex = 5
        '
        'captureButton
        '
        Me.captureButton.Location = New System.Drawing.Point(900, 12)
        Me.captureButton.Name = "captureButton"
        Me.captureButton.Size = New System.Drawing.Size(75, 23)
        Me.captureButton.TabIndex = 6
        Me.captureButton.Text = "captureButton"
        Me.captureButton.UseVisualStyleBackColor = True
        Me.captureButton.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "測試照相-入1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'TextBox_Url_2
        '
        Me.TextBox_Url_2.Location = New System.Drawing.Point(12, 283)
        Me.TextBox_Url_2.Name = "TextBox_Url_2"
        Me.TextBox_Url_2.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Url_2.TabIndex = 10
        '
        'TextBox_Url_3
        '
        Me.TextBox_Url_3.Location = New System.Drawing.Point(12, 497)
        Me.TextBox_Url_3.Name = "TextBox_Url_3"
        Me.TextBox_Url_3.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Url_3.TabIndex = 13
        '
        'TextBox_Url_4
        '
        Me.TextBox_Url_4.Location = New System.Drawing.Point(338, 69)
        Me.TextBox_Url_4.Name = "TextBox_Url_4"
        Me.TextBox_Url_4.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Url_4.TabIndex = 16
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(113, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 23)
        Me.Button2.TabIndex = 17
        Me.Button2.Text = "測試照相-入2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(214, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 23)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "測試照相-入3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(654, 12)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "測試照相4"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Timer1_2
        '
        Me.Timer1_2.Interval = 1000
        '
        'Timer1_3
        '
        Me.Timer1_3.Interval = 1000
        '
        'Timer1_4
        '
        Me.Timer1_4.Interval = 1000
        '
        'Timer2_2
        '
        Me.Timer2_2.Interval = 5000
        '
        'Timer2_3
        '
        Me.Timer2_3.Interval = 5000
        '
        'Timer2_4
        '
        Me.Timer2_4.Interval = 5000
        '
        'ImageBox2
        '
        Me.ImageBox2.Location = New System.Drawing.Point(12, 311)
        Me.ImageBox2.Name = "ImageBox2"
        Me.ImageBox2.Size = New System.Drawing.Size(320, 180)
        Me.ImageBox2.TabIndex = 20
        Me.ImageBox2.TabStop = False
        '
        'ImageBox3
        '
        Me.ImageBox3.Location = New System.Drawing.Point(12, 525)
        Me.ImageBox3.Name = "ImageBox3"
        Me.ImageBox3.Size = New System.Drawing.Size(320, 180)
        Me.ImageBox3.TabIndex = 21
        Me.ImageBox3.TabStop = False
        '
        'ImageBox4
        '
        Me.ImageBox4.Location = New System.Drawing.Point(338, 98)
        Me.ImageBox4.Name = "ImageBox4"
        Me.ImageBox4.Size = New System.Drawing.Size(320, 179)
        Me.ImageBox4.TabIndex = 22
        Me.ImageBox4.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(1043, -5)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(85, 36)
        Me.ListBox1.TabIndex = 23
        Me.ListBox1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(664, 97)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(320, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'Timer_HIK
        '
        Me.Timer_HIK.Interval = 250
        '
        'Timer_HIK_Re
        '
        Me.Timer_HIK_Re.Interval = 60000
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(13, 41)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 23)
        Me.Button5.TabIndex = 25
        Me.Button5.Text = "重連Cam-入1"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(113, 41)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 23)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "重連Cam-入2"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(214, 41)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(95, 23)
        Me.Button7.TabIndex = 27
        Me.Button7.Text = "重連Cam-入3"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TextBox_Url_6
        '
        Me.TextBox_Url_6.Location = New System.Drawing.Point(338, 497)
        Me.TextBox_Url_6.Name = "TextBox_Url_6"
        Me.TextBox_Url_6.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Url_6.TabIndex = 32
        '
        'ImageBox6
        '
        Me.ImageBox6.Location = New System.Drawing.Point(338, 525)
        Me.ImageBox6.Name = "ImageBox6"
        Me.ImageBox6.Size = New System.Drawing.Size(320, 180)
        Me.ImageBox6.TabIndex = 33
        Me.ImageBox6.TabStop = False
        '
        'TextBox_Url_5
        '
        Me.TextBox_Url_5.Location = New System.Drawing.Point(338, 283)
        Me.TextBox_Url_5.Name = "TextBox_Url_5"
        Me.TextBox_Url_5.Size = New System.Drawing.Size(320, 23)
        Me.TextBox_Url_5.TabIndex = 31
        '
        'ImageBox5
        '
        Me.ImageBox5.Location = New System.Drawing.Point(338, 311)
        Me.ImageBox5.Name = "ImageBox5"
        Me.ImageBox5.Size = New System.Drawing.Size(320, 180)
        Me.ImageBox5.TabIndex = 29
        Me.ImageBox5.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(664, 311)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(320, 180)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(338, 12)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(95, 23)
        Me.Button9.TabIndex = 38
        Me.Button9.Text = "測試照相-出1"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(439, 12)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(95, 23)
        Me.Button10.TabIndex = 39
        Me.Button10.Text = "測試照相-出2"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(540, 12)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(95, 23)
        Me.Button11.TabIndex = 40
        Me.Button11.Text = "測試照相-出3"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(338, 41)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(95, 23)
        Me.Button12.TabIndex = 41
        Me.Button12.Text = "重連Cam-出1"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(439, 41)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(95, 23)
        Me.Button13.TabIndex = 42
        Me.Button13.Text = "重連Cam-出2"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(540, 41)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(95, 23)
        Me.Button14.TabIndex = 43
        Me.Button14.Text = "重連Cam-出3"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Timer1_5
        '
        Me.Timer1_5.Interval = 1000
        '
        'Timer1_6
        '
        Me.Timer1_6.Interval = 1000
        '
        'Timer2_5
        '
        Me.Timer2_5.Interval = 5000
        '
        'Timer2_6
        '
        Me.Timer2_6.Interval = 5000
        '
        'frm_EmguCV
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(991, 715)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Label1)
        Me.Controls.Add(ClientIPLabel)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TextBox_Url_6)
        Me.Controls.Add(Me.ImageBox6)
        Me.Controls.Add(Me.TextBox_Url_5)
        Me.Controls.Add(Me.ImageBox5)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ImageBox4)
        Me.Controls.Add(Me.TextBox_Url_4)
        Me.Controls.Add(Me.ImageBox3)
        Me.Controls.Add(Me.TextBox_Url_3)
        Me.Controls.Add(Me.ImageBox2)
        Me.Controls.Add(Me.TextBox_Url_2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.captureButton)
        Me.Controls.Add(Me.TextBox_Url)
        Me.Controls.Add(Me.ImageBox1)
        Me.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_EmguCV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IP Cam即時影線 & 車牌辨識"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.ImageBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageBox1 As Emgu.CV.UI.ImageBox
    Friend WithEvents TextBox_Url As TextBox
    Friend WithEvents captureButton As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents Timer3 As Timer
    Friend WithEvents TextBox_Url_2 As TextBox
    Friend WithEvents TextBox_Url_3 As TextBox
    Friend WithEvents TextBox_Url_4 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Timer1_2 As Timer
    Friend WithEvents Timer1_3 As Timer
    Friend WithEvents Timer1_4 As Timer
    Friend WithEvents Timer2_2 As Timer
    Friend WithEvents Timer2_3 As Timer
    Friend WithEvents Timer2_4 As Timer
    Friend WithEvents ImageBox2 As Emgu.CV.UI.ImageBox
    Friend WithEvents ImageBox3 As Emgu.CV.UI.ImageBox
    Friend WithEvents ImageBox4 As Emgu.CV.UI.ImageBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer_HIK As Timer
    Friend WithEvents Timer_HIK_Re As Timer
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents TextBox_Url_6 As TextBox
    Friend WithEvents ImageBox6 As Emgu.CV.UI.ImageBox
    Friend WithEvents TextBox_Url_5 As TextBox
    Friend WithEvents ImageBox5 As Emgu.CV.UI.ImageBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Timer1_5 As Timer
    Friend WithEvents Timer1_6 As Timer
    Friend WithEvents Timer2_5 As Timer
    Friend WithEvents Timer2_6 As Timer
End Class
