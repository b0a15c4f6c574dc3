''' <summary>
''' A form that fills DataSet1's ParkInfo table when it loads; on save, it validates and ends
''' pending edits before the table adapter writes changes back, then shows a success message.
''' </summary>
Public Class frmParkInfo

    Private Sub ParkInfoBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ParkInfoBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ParkInfoBindingSource.EndEdit()
        Me.ParkInfoTableAdapter.Update(Me.DataSet1.ParkInfo)
        MsgBox("資料已成功儲存", MsgBoxStyle.Information, "成功")
    End Sub

    Private Sub frmParkInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ParkInfoTableAdapter.Fill(Me.DataSet1.ParkInfo)

    End Sub
End Class
