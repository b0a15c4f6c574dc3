''' <summary>
''' Lets the user view, edit and save a SpecialDay table of dates with text, and move it to and from
''' delimited text files. Load fills the bound DataSet table through the table adapter, and Save
''' pushes grid edits back through the same adapter. Import bypasses the adapter: it sends one
''' INSERT per file line over frmMain's shared SqlConnection1, then reloads the table. Export
''' reloads from the database first and writes the grid's first two columns. Every message box picks
''' its text from gLanguageMode, so a mode other than CHT, CHS or EN shows nothing.
''' </summary>
Public Class frmSpecialDay
    Private Sub SpecialDayBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpecialDayBindingNavigatorSaveItem.Click
        Try
            ' The order matters: Validate commits a pending cell edit, EndEdit pushes the current
            ' row into the DataTable, and only then can Update send the DataTable's inserts,
            ' updates and deletes to the database.
            Me.Validate()
            Me.SpecialDayBindingSource.EndEdit()
            Me.SpecialDayTableAdapter.Update(Me.DataSet1.SpecialDay)
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox("儲存成功!!", MsgBoxStyle.Information, "訊息提示")
                Case "CHS"
                    MsgBox("保存成功!!", MsgBoxStyle.Information, "信息提示")
                Case "EN"
                    MsgBox("Save Complete!!", MsgBoxStyle.Information, "Message")
            End Select
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    Private Sub frmSpecialDay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid starts with the database contents; until Save, edits exist only in this
        ' DataSet.
        Me.SpecialDayTableAdapter.Fill(Me.DataSet1.SpecialDay)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim SqlString As String
        Dim Sqlcmd As SqlClient.SqlCommand
        Dim iReturnValue As Integer
        Dim FileLine As Long = 1
        Dim strLine As String
        ' iAnswer holds the last MsgBox result: 6 is Yes, 7 is No, 2 is Cancel. It starts at 6 so
        ' the first failing line prompts the user.
        Dim iAnswer As Integer = 6
        Dim SpdChar As String
        Select Case gLanguageMode
            Case "CHT"
                OpenFileDialog1.Filter = "txt(，號分隔)|*.txt|txt(Tab分隔)|*.txt|xls(Tab分隔))|*.xls|All Files(Tab分隔)|*.*"
            Case "CHS"
                OpenFileDialog1.Filter = "txt(，号分隔)|*.txt|txt(Tab分隔)|*.txt|xls(Tab分隔))|*.xls|All Files(Tab分隔)|*.*"
            Case "EN"
                OpenFileDialog1.Filter = "txt(,)|*.txt|txt(Tab)|*.txt|xls(Tab))|*.xls|All Files(*.*)|*.*"
        End Select

        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' FilterIndex is 1-based, so only the first filter entry means comma. The xls and All
            ' Files entries are read as Tab-separated, like the second.
            Select Case OpenFileDialog1.FilterIndex
                Case 1 '逗號分隔
                    SpdChar = ","
                Case Else 'Tab分隔
                    SpdChar = vbTab
            End Select

            Dim fs As IO.StreamReader = Nothing
            Try
                fs = New IO.StreamReader(OpenFileDialog1.FileName)
            Catch ex As Exception
                Select Case gLanguageMode
                    Case "CHT"
                        MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "訊息提示")
                    Case "CHS"
                        MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "信息提示")
                    Case "EN"
                        MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "Message")
                End Select
                Exit Sub
            End Try
            ' Each line gets its own Try, so one bad line does not stop the rest of the file
            ' unless the user chooses Cancel.
            Do While fs.EndOfStream = False
                Try
                    strLine = fs.ReadLine
                    ' Blank lines are skipped, but FileLine still advances below, so reported
                    ' numbers match the file's line numbers.
                    If strLine <> "" Then
                        SqlString = "INSERT SpecialDay VALUES (@SpDate, @SpTxt)"
                        ' frmMain.SqlConnection1 must already be open; otherwise ExecuteNonQuery
                        ' throws on every line and each line is reported as an error.
                        Sqlcmd = New SqlClient.SqlCommand(SqlString, frmMain.SqlConnection1)
                        ' The first field is parsed with CDate, which follows the current culture,
                        ' and is sent as a formatted string. With Tab chosen, a comma-separated
                        ' line does not split, so index (1) below throws and that line is
                        ' reported. Fields after the second are ignored.
                        Sqlcmd.Parameters.AddWithValue("@SpDate", CDate(strLine.Split(SpdChar)(0)).ToString("yyyy/MM/dd HH:mm:ss"))
                        Sqlcmd.Parameters.AddWithValue("@SpTxt", strLine.Split(SpdChar)(1))
                        iReturnValue = Sqlcmd.ExecuteNonQuery
                    End If
                Catch ex As Exception
                    ' Once the user answers No (7), iAnswer stays 7, so later errors are passed
                    ' over silently and the import runs to the end.
                    If iAnswer = 6 Then
                        Select Case gLanguageMode
                            Case "CHT"
                                iAnswer = MsgBox("行:" & FileLine & " 錯誤" & vbCrLf & "錯誤提示:" & ex.Message.ToString() & vbCrLf & vbCrLf &
                                              "繼續作業並顯示錯誤訊息請按 是" & vbCrLf &
                                              "繼續作業但不顯示錯誤訊息請按 否" & vbCrLf &
                                              "中斷匯入作業請按 取消", vbExclamation + MsgBoxStyle.YesNoCancel, "訊息提示")
                            Case "CHS"
                                iAnswer = MsgBox("行:" & FileLine & " 错误" & vbCrLf & "错误提示:" & ex.Message.ToString() & vbCrLf & vbCrLf &
                                               "继续作业并显示错误讯息请按 是" & vbCrLf &
                                               "继续作业并但不显示错误讯息请按 否" & vbCrLf &
                                               "中断汇入作业请按 取消", vbExclamation + MsgBoxStyle.YesNoCancel, "信息提示")
                            Case "EN"
                                iAnswer = MsgBox("Line:" & FileLine & " Error" & vbCrLf & "Error message:" & ex.Message.ToString() & vbCrLf & vbCrLf &
                                              "Continue and show error message click Yes" & vbCrLf &
                                              "Continue but not show error message click No" & vbCrLf &
                                              "Abort this job click cancel", vbExclamation + MsgBoxStyle.YesNoCancel, "Message")
                        End Select
                    End If
                    ' Cancel stops the import. Rows already inserted stay in the database because
                    ' the inserts run one at a time with no transaction.
                    If iAnswer = 2 Then
                        fs.Close()
                        Select Case gLanguageMode
                            Case "CHT"
                                MsgBox("資料作業已中斷", MsgBoxStyle.Exclamation, "訊息提示")
                            Case "CHS"
                                MsgBox("资料作业已中断", MsgBoxStyle.Exclamation, "信息提示")
                            Case "EN"
                                MsgBox("import abort", MsgBoxStyle.Exclamation, "Message")
                        End Select
                        Exit Sub

                    End If
                End Try
                ' The counter sits outside the Try, so it also counts lines that failed.
                FileLine = FileLine + 1
            Loop
            fs.Close()
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox("資料匯入完成", MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox("资料导入完成", MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox("User data import success", MsgBoxStyle.Exclamation, "Message")
            End Select
            ' Clearing first means the table holds only what Fill reads back, and the inserted
            ' rows appear in the grid.
            Me.DataSet1.SpecialDay.Clear()
            Me.SpecialDayTableAdapter.Fill(Me.DataSet1.SpecialDay)
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim SpdChar As String
        Try
            ' Reloading discards any unsaved grid edits, so the file reflects the database rather
            ' than the screen.
            Me.DataSet1.SpecialDay.Clear()
            Me.SpecialDayTableAdapter.Fill(Me.DataSet1.SpecialDay)

            Select Case gLanguageMode
                Case "CHT"
                    SaveFileDialog1.Filter = "txt(，號分隔)|*.txt|txt(Tab分隔)|*.txt|xls(Tab分隔))|*.xls|All Files(Tab分隔)|*.*"
                Case "CHS"
                    SaveFileDialog1.Filter = "txt(，号分隔)|*.txt|txt(Tab分隔)|*.txt|xls(Tab分隔))|*.xls|All Files(Tab分隔)|*.*"
                Case "EN"
                    SaveFileDialog1.Filter = "txt(,)|*.txt|txt(Tab)|*.txt|xls(Tab))|*.xls|All Files(*.*)|*.*"
            End Select

            If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' This uses the same index rule as the import, so a file saved with a given filter
                ' reads back with that same filter.
                Select Case SaveFileDialog1.FilterIndex
                    Case 1 '逗號分隔
                        SpdChar = ","
                    Case Else 'Tab分隔
                        SpdChar = vbTab
                End Select

                Dim fs As IO.StreamWriter = Nothing
                Try
                    If My.Computer.FileSystem.FileExists(SaveFileDialog1.FileName) Then
                        My.Computer.FileSystem.DeleteFile(SaveFileDialog1.FileName)
                    End If

                    ' Passing False opens the file for overwrite, not append.
                    fs = New IO.StreamWriter(SaveFileDialog1.FileName, False)
                    ' The grid has no new-row placeholder (AllowUserToAddRows is off), so every
                    ' row is a day. For an empty table RowCount is 0, so the loop writes nothing.
                    For i As Integer = 0 To SpecialDayDataGridView.RowCount - 1
                        ' Column 0 is written first and column 1 second, matching the import's
                        ' date-then-text order. The date cell's ToString uses the current culture,
                        ' which CDate on import reads back under the same culture. In comma mode,
                        ' a comma inside the text splits it, so import keeps only the part before
                        ' that comma. A Nothing cell throws here and is reported by the Catch
                        ' below.
                        fs.WriteLine(SpecialDayDataGridView.Rows(i).Cells(0).Value.ToString() & SpdChar &
                                     SpecialDayDataGridView.Rows(i).Cells(1).Value.ToString())
                    Next
                    fs.Close()

                Catch ex As Exception
                    Select Case gLanguageMode
                        Case "CHT"
                            MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "訊息提示")
                        Case "CHS"
                            MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "信息提示")
                        Case "EN"
                            MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "Message")
                    End Select
                    Exit Sub
                Finally
                    ' The Finally still runs after the Exit Sub in the Catch, so the writer is
                    ' disposed on failure as well as after the normal Close.
                    If fs IsNot Nothing Then fs.Dispose()
                End Try
                ' Reached only when writing succeeded, because the Catch exits before this point.
                Select Case gLanguageMode
                    Case "CHT"
                        MsgBox("資料匯出完成", MsgBoxStyle.Exclamation, "訊息提示")
                    Case "CHS"
                        MsgBox("资料导出完成", MsgBoxStyle.Exclamation, "信息提示")
                    Case "EN"
                        MsgBox("User data export success", MsgBoxStyle.Exclamation, "Message")
                End Select
            End If
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString(), MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub


End Class
