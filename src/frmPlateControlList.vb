Public Class frmPlateControlList
    Private Sub PlateControlListBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PlateControlListBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending grid or field edit into the DataTable first, so
        ' Update also writes the row still being edited.
        Me.Validate()
        Me.PlateControlListBindingSource.EndEdit()
        Me.PlateControlListTableAdapter.Update(Me.DataSet1.PlateControlList)

    End Sub

    Private Sub frmPlateControlList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Loading fills the shared dataset table that the save handler later writes back.
        Me.PlateControlListTableAdapter.Fill(Me.DataSet1.PlateControlList)

    End Sub
End Class
