''' <summary>
''' A form for editing the DayMoney table: rows are loaded into DataSet1 when the form opens, edited
''' through BindingSource1, and written back by the navigator's save button, after which
''' frmMain.ReadParam runs. Button1 copies one value typed in TextBox1 into the twenty-four text
''' boxes H00 to H23 at once.
''' </summary>
Public Class frmMoney
    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub frmMoney_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fills DataSet1.DayMoney, which is the same table that the save handler passes to
        ' Update.
        Me.DayMoneyTableAdapter.Fill(Me.DataSet1.DayMoney)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UserTBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserTBindingNavigatorSaveItem.Click
        Try
            ' Validate and then EndEdit push any pending edit in the current control into its row.
            ' Without them, Update would miss the change that is still being typed.
            Me.Validate()
            Me.BindingSource1.EndEdit()
            Me.DayMoneyTableAdapter.Update(Me.DataSet1.DayMoney)
            ' A message appears only for the codes CHT, CHS or EN. With any other gLanguageMode, a
            ' successful save shows nothing.
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox("儲存成功!!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "訊息提示")
                Case "CHS"
                    MsgBox("保存成功!!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "信息提示")
                Case "EN"
                    MsgBox("Save Complete!!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Message")
            End Select
            ' ReadParam is reached only after Update returns without an exception.
            frmMain.ReadParam()
        Catch ex As System.Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try

    End Sub

    Private Sub H08Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BindingSource1_CurrentChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged

    End Sub

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val keeps only the leading number of the text, so "12abc" gives 12 and empty or
        ' non-numeric text gives 0. That number is written back as text to every hour box.
        H00TextBox.Text = Val(TextBox1.Text)
        H01TextBox.Text = Val(TextBox1.Text)
        H02TextBox.Text = Val(TextBox1.Text)
        H03TextBox.Text = Val(TextBox1.Text)
        H04TextBox.Text = Val(TextBox1.Text)
        H05TextBox.Text = Val(TextBox1.Text)
        H06TextBox.Text = Val(TextBox1.Text)
        H07TextBox.Text = Val(TextBox1.Text)
        H08TextBox.Text = Val(TextBox1.Text)
        H09TextBox.Text = Val(TextBox1.Text)
        H10TextBox.Text = Val(TextBox1.Text)
        H11TextBox.Text = Val(TextBox1.Text)
        H12TextBox.Text = Val(TextBox1.Text)
        H13TextBox.Text = Val(TextBox1.Text)
        H14TextBox.Text = Val(TextBox1.Text)
        H15TextBox.Text = Val(TextBox1.Text)
        H16TextBox.Text = Val(TextBox1.Text)
        H17TextBox.Text = Val(TextBox1.Text)
        H18TextBox.Text = Val(TextBox1.Text)
        H19TextBox.Text = Val(TextBox1.Text)
        H20TextBox.Text = Val(TextBox1.Text)
        H21TextBox.Text = Val(TextBox1.Text)
        H22TextBox.Text = Val(TextBox1.Text)
        H23TextBox.Text = Val(TextBox1.Text)
    End Sub
End Class
