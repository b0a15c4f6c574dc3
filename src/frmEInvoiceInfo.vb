''' <summary>
''' Shows DataSet1's EInvoiceInfo1 table in a bound grid. The load handler fills it, and the save
''' button writes edits back through the table adapter. Clicking add-new sets a flag so the next row
''' entered gets default values.
''' </summary>
Public Class frmEInvoiceInfo
    Private Sub EInvoiceInfo1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EInvoiceInfo1BindingNavigatorSaveItem.Click
        Me.Validate()
        ' Validate and EndEdit must come before Update so the cell edit still in progress reaches
        ' the table and is saved.
        Me.EInvoiceInfo1BindingSource.EndEdit()
        Me.EInvoiceInfo1TableAdapter.Update(Me.DataSet1.EInvoiceInfo1)
        MsgBox("字軌資料已儲存成功!", vbInformation, "儲存成功")
    End Sub

    Private Sub frmEInvoiceInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EInvoiceInfo1TableAdapter.Fill(Me.DataSet1.EInvoiceInfo1)

    End Sub
    Private newRowNeeded As Boolean
    Private Sub EInvoiceInfo1DataGridView_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles EInvoiceInfo1DataGridView.RowEnter

        Try
            ' The flag is cleared straight away, so only the first row entered after an add-new
            ' click gets column 0 set to gParkID, column 6 set to 0, and columns 7 and 8 set to
            ' empty strings.
            If Me.newRowNeeded Then
                Me.newRowNeeded = False

                With Me.EInvoiceInfo1DataGridView.Rows(e.RowIndex)
                    .Cells(0).Value = gParkID
                    .Cells(6).Value = 0
                    .Cells(7).Value = ""
                    .Cells(8).Value = ""

                End With
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.newRowNeeded = True
    End Sub

End Class
