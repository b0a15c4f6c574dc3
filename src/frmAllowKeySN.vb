''' <summary>
''' Fills the AllowKeySN table of DataSet1 when the form loads, and saves edited rows back through
''' the table adapter on save.
''' </summary>
Public Class frmAllowKeySN

    Private Sub AllowKeySNBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles AllowKeySNBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited so that Update sees it.
        Me.AllowKeySNBindingSource.EndEdit()
        Me.AllowKeySNTableAdapter.Update(Me.DataSet1.AllowKeySN)

    End Sub

    Private Sub frmAllowKeySN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AllowKeySNTableAdapter.Fill(Me.DataSet1.AllowKeySN)

    End Sub
End Class
