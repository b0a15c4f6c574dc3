''' <summary>
''' Collects the choices for parking-log, invoice and transaction reports and hands them to one
''' shared report window. Each button handler writes caption lines into gLogAllText, filter values
''' into gLogAllParam and a numeric report selector into gReportKing. Only after that does it open
''' frmCPLogAll as a maximized child of frmMain. If that window is already open, it is disposed
''' first so a fresh instance is built while the globals hold the new query. The three globals are
''' shared by every handler and are only partly overwritten per report, so any slot a handler leaves
''' alone keeps the previous query's value. Button30 does not open the window; it passes a date
''' range to frmMain.CreateBilling_TXT.
''' </summary>
Public Class frmSelectLog
    ''' <summary>
    ''' Puts the form into a known starting state. Each seeded picker starts at the current date and
    ''' time, each combo starts on its first entry, and the minimum-amount box starts at "0". The
    ''' handlers below treat the first combo entry as the "all" choice, so a fresh form queries
    ''' without a mode filter.
    ''' </summary>
    Private Sub frmSelectLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DateTimePicker1.Value = Now
            DateTimePicker2.Value = Now
            DateTimePicker3.Value = Now
            DateTimePicker4.Value = Now
            DateTimePicker5.Value = Now
            DateTimePicker6.Value = Now
            DateTimePicker7.Value = Now
            DateTimePicker8.Value = Now
            DateTimePicker9.Value = Now
            DateTimePicker11.Value = Now
            DateTimePicker12.Value = Now
            DateTimePicker13.Value = Now
            DateTimePicker14.Value = Now
            ' Setting SelectedIndex to 0 throws if a combo has no items. The exception jumps to
            ' the Catch, so the remaining combos and TextBox4 are left as they are.
            ComboBox1.SelectedIndex = 0
            ComboBox2.SelectedIndex = 0
            ComboBox3.SelectedIndex = 0
            ComboBox4.SelectedIndex = 0
            ComboBox5.SelectedIndex = 0
            ComboBox6.SelectedIndex = 0
            TextBox4.Text = "0"

        Catch ex As Exception
            ' The error text is shown with a title matching the language code. For a gLanguageMode
            ' other than "CHT", "CHS" or "EN", no case matches and the exception is dropped
            ' without a message.
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Detail report, selector 1. It reads the range from pickers 1 and 2, the parking mode from
    ''' ComboBox1, a minimum amount from TextBox4 and a flag pair from CheckBox1 and CheckBox2. It
    ''' fills parameter slots 0 to 5 and caption slots 0 to 3, the widest set of any handler here.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        '02 ·      停車紀錄查詢
        '2-1 ·   停車紀錄明細報表(明細報表隱藏)(日報表隱藏)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢停車紀錄明細日報表"
                ' .Date drops the time of day, so a picker showing 14:35 on 5 March gives midnight
                ' of 5 March. Both ends of every range taken this way are midnight values.
                gLogAllParam(0) = DateTimePicker1.Value.Date
                gLogAllParam(1) = DateTimePicker2.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker1.Value.Date & " ~ " & DateTimePicker2.Value.Date
                ' Index 0 is sent as "%" with the "全部" caption. Any other entry is sent as its
                ' displayed text, without the "%" prefix that the ComboBox4 to ComboBox6 handlers
                ' add.
                If ComboBox1.SelectedIndex = 0 Then
                    gLogAllParam(2) = "%"
                    gLogAllText(2) = "停車模式：全部"
                Else
                    gLogAllParam(2) = ComboBox1.Text
                    gLogAllText(2) = "停車模式：" & ComboBox1.Text
                End If

                ' A blank or whitespace-only box gives 0. Otherwise Val reads only the leading
                ' numeric part: "150" gives 150, "12abc" gives 12 and "abc" gives 0, so typing
                ' cannot raise an exception here. The caption shows the parsed number, not the raw
                ' text.
                If Trim(TextBox4.Text) = "" Then
                    gLogAllParam(3) = 0
                    gLogAllText(3) = "繳費金額大於：0"
                Else
                    gLogAllParam(3) = Val(Trim(TextBox4.Text))
                    gLogAllText(3) = "繳費金額大於：" & Val(Trim(TextBox4.Text))
                End If

                ' This gives three possible outcomes. With CheckBox1 on, slots 4 and 5 are ("忽略",
                ' "%"). With only CheckBox2 on, they are ("忽略", "遞補資料"). With neither on, they are
                ' ("遞補資料", "%"). CheckBox1 is tested first, but the CheckedChanged handlers below
                ' keep both boxes from being checked at the same time. Slots 4 and 5 get no
                ' caption line.
                If CheckBox1.Checked = True Then
                    gLogAllParam(4) = "忽略"
                    gLogAllParam(5) = "%"
                Else
                    If CheckBox2.Checked = True Then
                        gLogAllParam(4) = "忽略"
                        gLogAllParam(5) = "遞補資料"
                    Else
                        gLogAllParam(4) = "遞補資料"
                        gLogAllParam(5) = "%"
                    End If
                End If

                ' The selector is set last in the CHT branch, together with the slots above. Every
                ' other handler follows the same order.
                gReportKing = 1
            ' Only the CHT branch writes anything. Under "CHS" or "EN", the globals and
            ' gReportKing keep what the last CHT query left, and the report window below still
            ' opens.
            Case "CHS"

            Case "EN"

        End Select

        ' m_frmCPLogAll is the backing field of the My.Forms default instance and stays Nothing
        ' until frmCPLogAll is first touched. On the first run, the reference on the next line
        ' creates the form. Later, the open form is disposed, and the next reference makes the
        ' default-instance property build a new one. The window is therefore rebuilt from the
        ' globals just written rather than left showing the previous report, which is why the
        ' globals must be set before this block.
        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            ' MdiParent is set before Show so the window opens inside frmMain. Maximizing after
            ' Show makes it fill the parent's client area.
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Summary report, selector 2. It uses the same pickers 1 and 2 as Button1 but writes only
    ''' parameter and caption slots 0 and 1. Slots 2 onward keep whatever an earlier query stored.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        '2-2 ·   停車紀錄綜合統計報表(統計數字)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢停車紀錄綜合統計報表"
                gLogAllParam(0) = DateTimePicker1.Value.Date
                gLogAllParam(1) = DateTimePicker2.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker1.Value.Date & " ~ " & DateTimePicker2.Value.Date

                gReportKing = 2
            Case "CHS"

            Case "EN"

        End Select

        ' This open-or-rebuild sequence is the same as in Button1_Click. Each handler repeats it
        ' after writing its globals.
        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Closing-record report, selector 3, over the range from pickers 3 and 4. ComboBox2 follows
    ''' the Button1 rule: the first entry is sent as "%", and any other entry is sent as its
    ''' displayed text with no prefix.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '2-8 ·   關帳紀錄
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢關帳紀錄"
                gLogAllParam(0) = DateTimePicker3.Value.Date
                gLogAllParam(1) = DateTimePicker4.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker3.Value.Date & " ~ " & DateTimePicker4.Value.Date

                If ComboBox2.SelectedIndex = 0 Then
                    gLogAllParam(2) = "%"
                    gLogAllText(2) = "關帳模式：全部"
                Else
                    gLogAllParam(2) = ComboBox2.Text
                    gLogAllText(2) = "關帳模式：" & ComboBox2.Text
                End If
                gReportKing = 3
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Member detail report, selector 4, over the range from pickers 11 and 12. ComboBox3 positions
    ''' are turned into fixed codes, and the member code is read from TextBox2. Slots 0 to 3 are all
    ''' written.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        '2-3 ·   會員停車紀錄明細報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢會員停車紀錄明細報表"
                gLogAllParam(0) = DateTimePicker11.Value.Date
                gLogAllParam(1) = DateTimePicker12.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker11.Value.Date & " ~ " & DateTimePicker12.Value.Date
                If ComboBox3.SelectedIndex = 0 Then
                    gLogAllParam(2) = "%"
                    gLogAllText(2) = "進離模式：全部"
                Else
                    ' Index 1 sends "LogIn" and any other non-zero index sends "LogOut", while the
                    ' caption keeps the combo's displayed text. The second and third entries must
                    ' therefore stay in that order, and a fourth entry would also be sent as
                    ' "LogOut".
                    If ComboBox3.SelectedIndex = 1 Then
                        gLogAllParam(2) = "LogIn"
                    Else
                        gLogAllParam(2) = "LogOut"
                    End If
                    gLogAllText(2) = "進離模式：" & ComboBox3.Text
                End If
                If Trim(TextBox2.Text) = "" Then
                    gLogAllParam(3) = "%"
                    gLogAllText(3) = "會員代碼：全部"
                Else
                    ' The trimmed code gets a leading "%", so " M001 " becomes "%M001". A blank
                    ' box sends "%" alone with the "全部" caption.
                    gLogAllParam(3) = "%" & Trim(TextBox2.Text)
                    gLogAllText(3) = "會員代碼：" & Trim(TextBox2.Text)
                End If

                gReportKing = 4
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Member count report, selector 5. It shares pickers 11 and 12 with Button14 but writes only
    ''' slots 0 and 1, so the mode and code left by Button14 remain in slots 2 and 3.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        '2-9 ·   會員停車次數報表(統計數字)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢會員停車次數報表"
                gLogAllParam(0) = DateTimePicker11.Value.Date
                gLogAllParam(1) = DateTimePicker12.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker11.Value.Date & " ~ " & DateTimePicker12.Value.Date

                gReportKing = 5
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' In-lot user report, selector 6. It has no date range and no user input: parameter slot 0 is
    ''' fixed at "%", and only caption slot 0 is rewritten.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        '2-10 ·   停車場內使用者報表(日報表隱藏)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢停車場內使用者報表"
                gLogAllParam(0) = "%"

                gReportKing = 6
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Member data report, selector 7. It has the same shape as Button16, with only slot 0 set to
    ''' "%".
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        '2-11 ·   會員資料報表(日報表隱藏)

        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢會員資料報表"
                gLogAllParam(0) = "%"

                gReportKing = 7
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Daily total report, selector 8. Button18 to Button21 all read pickers 13 and 14 as a
    ''' date-only range and differ only in title and selector (8 to 11). The same pickers also feed
    ''' Button10, Button11, Button23 and Button31.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        '2-12 ·   每日交易總金額報表(統計數字)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢每日交易總金額報表"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date

                gReportKing = 8
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Daily per-mode total report, selector 9. Its inputs are the same as Button18's.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        '2-13 ·   每日各模式交易總金額報表(統計數字)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢每日各模式交易總金額報表"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date

                gReportKing = 9
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Cumulative per-mode total report, selector 10. Its inputs are the same as Button18's.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        '2-14 ·   各模式累積交易總金額報表(統計數字)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢各模式累積交易總金額報表"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date

                gReportKing = 10
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Monthly total report, selector 11. It still passes whole dates from pickers 13 and 14, not a
    ''' month value.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        '2-15 ·   每月交易總金額報表(統計數字)
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢每月交易總金額報表"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date

                gReportKing = 11
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Entry-time analysis report, selector 12, over the range from pickers 5 and 6. Button8 reads
    ''' the same inputs and differs only in title and selector 13.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        '2-4 ·   進場時間統計分析報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢進場時間統計分析報表"
                gLogAllParam(0) = DateTimePicker5.Value.Date
                gLogAllParam(1) = DateTimePicker6.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker5.Value.Date & " ~ " & DateTimePicker6.Value.Date

                ' A non-first ComboBox4 entry is sent with a leading "%", so entry "X" becomes
                ' "%X". The first entry sends "%" alone.
                If ComboBox4.SelectedIndex = 0 Then
                    gLogAllParam(2) = "%"
                    gLogAllText(2) = "停車模式：全部"
                Else
                    gLogAllParam(2) = "%" & ComboBox4.Text
                    gLogAllText(2) = "停車模式：" & ComboBox4.Text
                End If

                gReportKing = 12
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Usage-time analysis report, selector 13. Its inputs and "%" handling are the same as
    ''' Button7's.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        '2-5 ·   使用時間統計分析報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢使用時間統計分析報表"
                gLogAllParam(0) = DateTimePicker5.Value.Date
                gLogAllParam(1) = DateTimePicker6.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker5.Value.Date & " ~ " & DateTimePicker6.Value.Date

                If ComboBox4.SelectedIndex = 0 Then
                    gLogAllParam(2) = "%"
                    gLogAllText(2) = "停車模式：全部"
                Else
                    gLogAllParam(2) = "%" & ComboBox4.Text
                    gLogAllText(2) = "停車模式：" & ComboBox4.Text
                End If

                gReportKing = 13
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Refund detail report. CheckBox3 chooses between selector 414 and selector 14. Both branches
    ''' fill the same parameters from pickers 7 and 8, ComboBox5 and TextBox1, and differ only in
    ''' the title. The same checkbox switches Button13 between 416 and 16 and Button32 between 413
    ''' and 113, each time adding 400 to the plain selector.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        '2-6 ·   退幣紀錄明細報表
        Select Case gLanguageMode
            Case "CHT"
                If CheckBox3.Checked = True Then
                    gLogAllText(0) = gParkName & "-查詢會員退幣紀錄明細報表"
                    gLogAllParam(0) = DateTimePicker7.Value.Date
                    gLogAllParam(1) = DateTimePicker8.Value.Date
                    gLogAllText(1) = "日期區間：" & DateTimePicker7.Value.Date & " ~ " & DateTimePicker8.Value.Date
                    ' The first ComboBox5 entry sends "%". Any other entry sends "%" plus its
                    ' text, for example "%Lee".
                    If ComboBox5.SelectedIndex = 0 Then
                        gLogAllParam(2) = "%"
                        gLogAllText(2) = "退幣人員：全部"
                    Else
                        gLogAllParam(2) = "%" & ComboBox5.Text
                        gLogAllText(2) = "退幣人員：" & ComboBox5.Text
                    End If

                    ' TextBox1 is shared with Button13 and Button32, so the code typed here also
                    ' filters those reports. It is trimmed and prefixed with "%", and a blank box
                    ' sends "%".
                    If Trim(TextBox1.Text) = "" Then
                        gLogAllParam(3) = "%"
                        gLogAllText(3) = "退幣使用者代碼：全部"
                    Else
                        gLogAllParam(3) = "%" & Trim(TextBox1.Text)
                        gLogAllText(3) = "退幣使用者代碼：" & Trim(TextBox1.Text)
                    End If

                    gReportKing = 414
                Else
                    gLogAllText(0) = gParkName & "-查詢退幣紀錄明細報表"
                    gLogAllParam(0) = DateTimePicker7.Value.Date
                    gLogAllParam(1) = DateTimePicker8.Value.Date
                    gLogAllText(1) = "日期區間：" & DateTimePicker7.Value.Date & " ~ " & DateTimePicker8.Value.Date
                    If ComboBox5.SelectedIndex = 0 Then
                        gLogAllParam(2) = "%"
                        gLogAllText(2) = "退幣人員：全部"
                    Else
                        gLogAllParam(2) = "%" & ComboBox5.Text
                        gLogAllText(2) = "退幣人員：" & ComboBox5.Text
                    End If

                    If Trim(TextBox1.Text) = "" Then
                        gLogAllParam(3) = "%"
                        gLogAllText(3) = "退幣使用者代碼：全部"
                    Else
                        gLogAllParam(3) = "%" & Trim(TextBox1.Text)
                        gLogAllText(3) = "退幣使用者代碼：" & Trim(TextBox1.Text)
                    End If

                    gReportKing = 14
                End If

            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' Illegal-account detail report, selector 15. It reads pickers 1 and 2, the same range used by
    ''' Button1 and Button2, and writes only slots 0 and 1.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        '2-7 ·   非法帳號記錄明細報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢非法帳號記錄明細報表"
                gLogAllParam(0) = DateTimePicker1.Value.Date
                gLogAllParam(1) = DateTimePicker2.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker1.Value.Date & " ~ " & DateTimePicker2.Value.Date

                gReportKing = 15
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Invoice record report by serial range, selector 111. TextBox3 and TextBox5 are sent raw,
    ''' without trimming or checking, so blank boxes send empty strings and the caption shows the
    ''' text exactly as typed.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        '03 ·      發票紀錄查詢
        '3-1  發票紀錄查詢
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢發票紀錄"
                gLogAllParam(0) = TextBox3.Text
                gLogAllParam(1) = TextBox5.Text
                gLogAllText(1) = "發票序號區間：" & TextBox3.Text & " ~ " & TextBox5.Text
                ' The report shows a third caption too: none of an earlier report's.
                gLogAllText(2) = ""
                gReportKing = 111
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        '3-2  發票日結紀錄
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢發票日結紀錄"
                ' Unlike the Date values used elsewhere, both ends are sent as text. In a custom
                ' format the "/" is replaced by the current culture's date separator, so a culture
                ' using "-" gives "2024-03-05" instead of "2024/03/05".
                gLogAllParam(0) = DateTimePicker9.Value.ToString("yyyy/MM/dd")
                gLogAllParam(1) = DateTimePicker10.Value.ToString("yyyy/MM/dd")
                gLogAllText(1) = "發票日期：" & DateTimePicker9.Value.ToString("yyyy/MM/dd") & " ~ " & DateTimePicker10.Value.ToString("yyyy/MM/dd")
                gReportKing = 112
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Banknote report, selector 113, over pickers 13 and 14. Slot 2 is fixed at "%" with no user
    ''' filter. Button32 can also send selector 113, but it uses pickers 7 and 8 and a code from
    ''' TextBox1.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        '3-3  紙鈔交易報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢紙鈔交易報表"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                gLogAllParam(2) = "%"
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date
                gLogAllText(2) = "查詢代碼：全部"
                gReportKing = 113
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Keeps CheckBox1 and CheckBox2 from both being on. Checking one clears the other. Clearing
    ''' fires the other box's handler, whose test is then false, so the two handlers do not call
    ''' each other in a loop.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True And CheckBox2.Checked = True Then
            CheckBox2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This is the mirror of the CheckBox1 handler: checking CheckBox2 clears CheckBox1.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox1.Checked = True And CheckBox2.Checked = True Then
            CheckBox1.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Discount-hours report, selector 115. Its fixed "%" in slot 2 and pickers 13 and 14 are the
    ''' same as Button10's.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        '3-5  折扣時數交易報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢折扣時數交易報表"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                gLogAllParam(2) = "%"
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date
                gLogAllText(2) = "查詢代碼：全部"
                gReportKing = 115
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Monthly invoice closing report, selector 116. It reads the same pickers 9 and 10 and the
    ''' same culture-dependent "yyyy/MM/dd" text as Button9.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        '3-4  發票月結紀錄
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢發票月結紀錄"
                gLogAllParam(0) = DateTimePicker9.Value.ToString("yyyy/MM/dd")
                gLogAllParam(1) = DateTimePicker10.Value.ToString("yyyy/MM/dd")
                gLogAllText(1) = "發票區間：" & DateTimePicker9.Value.ToString("yyyy/MM/dd") & " ~ " & DateTimePicker10.Value.ToString("yyyy/MM/dd")
                gReportKing = 116
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Coin-in detail report. CheckBox3 chooses selector 416 or 16, and both branches fill the same
    ''' values from pickers 7 and 8, ComboBox6 and TextBox1. A non-first ComboBox6 entry is sent as
    ''' "%" plus its text, and the trimmed user code also gets a leading "%".
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        '3-6  進幣紀錄明細報表
        '3-7  會員進幣紀錄明細報表
        Select Case gLanguageMode
            Case "CHT"
                If CheckBox3.Checked = True Then
                    gLogAllText(0) = gParkName & "-查詢會員進幣紀錄明細報表"
                    gLogAllParam(0) = DateTimePicker7.Value.Date
                    gLogAllParam(1) = DateTimePicker8.Value.Date
                    gLogAllText(1) = "日期區間：" & DateTimePicker7.Value.Date & " ~ " & DateTimePicker8.Value.Date
                    If ComboBox6.SelectedIndex = 0 Then
                        gLogAllParam(2) = "%"
                        gLogAllText(2) = "進幣模式：全部"
                    Else
                        gLogAllParam(2) = "%" & ComboBox6.Text
                        gLogAllText(2) = "進幣模式：" & ComboBox6.Text
                    End If

                    If Trim(TextBox1.Text) = "" Then
                        gLogAllParam(3) = "%"
                        gLogAllText(3) = "進幣使用者代碼：全部"
                    Else
                        gLogAllParam(3) = "%" & Trim(TextBox1.Text)
                        gLogAllText(3) = "進幣使用者代碼：" & Trim(TextBox1.Text)
                    End If

                    gReportKing = 416
                Else
                    gLogAllText(0) = gParkName & "-查詢進幣紀錄明細報表"
                    gLogAllParam(0) = DateTimePicker7.Value.Date
                    gLogAllParam(1) = DateTimePicker8.Value.Date
                    gLogAllText(1) = "日期區間：" & DateTimePicker7.Value.Date & " ~ " & DateTimePicker8.Value.Date
                    If ComboBox6.SelectedIndex = 0 Then
                        gLogAllParam(2) = "%"
                        gLogAllText(2) = "進幣模式：全部"
                    Else
                        gLogAllParam(2) = "%" & ComboBox6.Text
                        gLogAllText(2) = "進幣模式：" & ComboBox6.Text
                    End If

                    If Trim(TextBox1.Text) = "" Then
                        gLogAllParam(3) = "%"
                        gLogAllText(3) = "進幣使用者代碼：全部"
                    Else
                        gLogAllParam(3) = "%" & Trim(TextBox1.Text)
                        gLogAllText(3) = "進幣使用者代碼：" & Trim(TextBox1.Text)
                    End If

                    gReportKing = 16
                End If

            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Coin top-up detail report, selector 17. It uses pickers 7 and 8 and the same ComboBox6 rule
    ''' as Button13, but does not write slot 3, so any user code from an earlier query remains
    ''' there.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        '3-8  補幣紀錄明細報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢補幣紀錄明細報表"
                gLogAllParam(0) = DateTimePicker7.Value.Date
                gLogAllParam(1) = DateTimePicker8.Value.Date
                gLogAllText(1) = "日期區間：" & DateTimePicker7.Value.Date & " ~ " & DateTimePicker8.Value.Date
                If ComboBox6.SelectedIndex = 0 Then
                    gLogAllParam(2) = "%"
                    gLogAllText(2) = "補幣模式：全部"
                Else
                    gLogAllParam(2) = "%" & ComboBox6.Text
                    gLogAllText(2) = "補幣模式：" & ComboBox6.Text
                End If

                gReportKing = 17
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub


    ''' <summary>
    ''' Discount-amount report, selector 117. It has the same fixed "%" filter and pickers 13 and 14
    ''' as Button10 and Button11.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        '3-10    折扣金額交易報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢折扣金額交易報表"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                gLogAllParam(2) = "%"
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date
                gLogAllText(2) = "查詢代碼：全部"
                gReportKing = 117
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Photo variant of the in-lot user report. It writes the same single "%" parameter as Button16
    ''' but uses selector 206.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢停車場內使用者報表(照片模式)"
                gLogAllParam(0) = "%"

                gReportKing = 206
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' E-invoice daily closing report, selector 301. Pickers 15 and 16 are sent as
    ''' culture-dependent "yyyy/MM/dd" text, as in Button9.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢電子發票日結紀錄"
                gLogAllParam(0) = DateTimePicker15.Value.ToString("yyyy/MM/dd")
                gLogAllParam(1) = DateTimePicker16.Value.ToString("yyyy/MM/dd")
                gLogAllText(1) = "發票日期：" & DateTimePicker15.Value.ToString("yyyy/MM/dd") & " ~ " & DateTimePicker16.Value.ToString("yyyy/MM/dd")
                gReportKing = 301
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' E-invoice monthly closing report, selector 302. Its inputs and text format are the same as
    ''' Button26's.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click

        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢電子發票月結紀錄"
                gLogAllParam(0) = DateTimePicker15.Value.ToString("yyyy/MM/dd")
                gLogAllParam(1) = DateTimePicker16.Value.ToString("yyyy/MM/dd")
                gLogAllText(1) = "發票區間：" & DateTimePicker15.Value.ToString("yyyy/MM/dd") & " ~ " & DateTimePicker16.Value.ToString("yyyy/MM/dd")
                gReportKing = 302
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' E-invoice error detail report, selector 303. Its inputs and text format are the same as
    ''' Button26's.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click

        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢錯誤電子發票明細紀錄"
                gLogAllParam(0) = DateTimePicker15.Value.ToString("yyyy/MM/dd")
                gLogAllParam(1) = DateTimePicker16.Value.ToString("yyyy/MM/dd")
                gLogAllText(1) = "發票區間：" & DateTimePicker15.Value.ToString("yyyy/MM/dd") & " ~ " & DateTimePicker16.Value.ToString("yyyy/MM/dd")
                gReportKing = 303
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Status report for the current period, selector 304. The period code comes from the system
    ''' clock, not from any picker.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click

        Dim curMonth As Integer
        Dim curPeriod As String

        curMonth = Microsoft.VisualBasic.Month(Now)
        ' An even month is kept and an odd month is moved up to the next month, then padded to two
        ' digits with Right("0" & m, 2). For example, March 2024 gives 2024 − 1911 = 113, and odd
        ' month 3 becomes 4, giving "11304". October gives "11310", and November gives "11312".
        ' The largest odd month is 11, so adding 1 never goes past 12.
        If curMonth Mod 2 = 0 Then
            curPeriod = (Microsoft.VisualBasic.Year(Now) - 1911).ToString & Strings.Right("0" & Microsoft.VisualBasic.Month(Now).ToString, 2)
        Else
            curPeriod = (Microsoft.VisualBasic.Year(Now) - 1911).ToString & Strings.Right("0" & (Microsoft.VisualBasic.Month(Now) + 1).ToString, 2)
        End If

        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢現階段字軌狀態報表"
                ' The period is sent as text in slot 0, and caption slot 1 shows the same code.
                gLogAllParam(0) = curPeriod
                gLogAllText(1) = "發票期別：" & curPeriod
                gReportKing = 304
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Selector 901 is set on its own, with no language check and no parameters. The report opens
    ''' with whatever gLogAllParam and gLogAllText still hold.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click

        gReportKing = 901

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' Does not touch the report globals or the window. It passes two strings built from the date
    ''' parts of pickers 1 and 2, each followed by " 00:00:00". For example, 5 March 2024 gives
    ''' "2024/03/05 00:00:00", with the "/" following the culture's date separator. Both bounds are
    ''' midnight, so the end bound is the start of the end day.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click

        frmMain.CreateBilling_TXT(DateTimePicker1.Value.Date.ToString("yyyy/MM/dd") & " 00:00:00", DateTimePicker2.Value.Date.ToString("yyyy/MM/dd") & " 00:00:00")

    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click

        '3-5  折扣時數交易報表
        Select Case gLanguageMode
            Case "CHT"
                gLogAllText(0) = gParkName & "-查詢折扣時數交易報表(網路型)"
                gLogAllParam(0) = DateTimePicker13.Value.Date
                gLogAllParam(1) = DateTimePicker14.Value.Date
                ' A "%" is appended after the text rather than put in front of it, so "AB" becomes
                ' "AB%" and an empty box sends "%". The text is not trimmed, so a box holding only
                ' spaces is not empty and sends "  %". IIf evaluates both branches and returns
                ' Object, which is stored without conversion.
                gLogAllParam(2) = IIf(TextBox6.Text = "", "%", TextBox6.Text & "%")
                gLogAllText(1) = "日期區間：" & DateTimePicker13.Value.Date & " ~ " & DateTimePicker14.Value.Date
                gLogAllText(2) = IIf(TextBox6.Text = "", "第二條件：全部", "第二條件：" & TextBox6.Text)

                gReportKing = 307
            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If

    End Sub


    ''' <summary>
    ''' Banknote report by user code. CheckBox3 chooses selector 413 or 113, with the range from
    ''' pickers 7 and 8. Unlike Button4 and Button13, the trimmed, "%"-prefixed TextBox1 code goes
    ''' into slot 2, and slot 3 keeps any earlier value.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        '3-3  紙鈔交易報表
        Select Case gLanguageMode
            Case "CHT"
                If CheckBox3.Checked = True Then
                    gLogAllText(0) = gParkName & "-查詢會員紙鈔交易報表"
                    gLogAllParam(0) = DateTimePicker7.Value.Date
                    gLogAllParam(1) = DateTimePicker8.Value.Date
                    '2.紙鈔使用者代碼
                    gLogAllText(1) = "日期區間：" & DateTimePicker7.Value.Date & " ~ " & DateTimePicker8.Value.Date

                    If Trim(TextBox1.Text) = "" Then
                        gLogAllParam(2) = "%"
                        gLogAllText(2) = "紙鈔使用者代碼：全部"
                    Else
                        gLogAllParam(2) = "%" & Trim(TextBox1.Text)
                        gLogAllText(2) = "紙鈔使用者代碼：" & Trim(TextBox1.Text)
                    End If

                    gReportKing = 413
                Else
                    gLogAllText(0) = gParkName & "-查詢紙鈔交易報表"
                    gLogAllParam(0) = DateTimePicker7.Value.Date
                    gLogAllParam(1) = DateTimePicker8.Value.Date

                    gLogAllText(1) = "日期區間：" & DateTimePicker7.Value.Date & " ~ " & DateTimePicker8.Value.Date

                    If Trim(TextBox1.Text) = "" Then
                        gLogAllParam(2) = "%"
                        gLogAllText(2) = "紙鈔使用者代碼：全部"
                    Else
                        gLogAllParam(2) = "%" & Trim(TextBox1.Text)
                        gLogAllText(2) = "紙鈔使用者代碼：" & Trim(TextBox1.Text)
                    End If

                    gReportKing = 113
                End If

            Case "CHS"

            Case "EN"

        End Select

        If My.Forms.m_frmCPLogAll Is Nothing = True Then
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        Else
            frmCPLogAll.Dispose()
            frmCPLogAll.MdiParent = frmMain
            frmCPLogAll.Show()
            frmCPLogAll.WindowState = FormWindowState.Maximized
        End If
    End Sub
End Class
