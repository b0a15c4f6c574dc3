''' <summary>
''' Edits the AllowKeySN rows via a binding source, saving them through the table adapter, then has
''' frmMain reload its store data.
''' </summary>
Public Class frmStore
    Private Sub AllowKeySNBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllowKeySNBindingNavigatorSaveItem.Click
        Try
            ' Validate and EndEdit commit the pending edit into the DataSet first, or Update would
            ' skip it.
            Me.Validate()
            Me.AllowKeySNBindingSource.EndEdit()
            Me.AllowKeySNTableAdapter.Update(Me.DataSet1.AllowKeySN)
            ' Any exception above skips this reload and the success message.
            frmMain.ReLoadStore()
            MsgBox("儲存成功!!", MsgBoxStyle.Information, "訊息提示")
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub

    Private Sub frmStore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AllowKeySNTableAdapter.Fill(Me.DataSet1.AllowKeySN)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            ' Reloads frmMain without saving this form's edits first.
            frmMain.ReLoadStore()
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try
    End Sub
End Class
